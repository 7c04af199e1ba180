Imports MoonSharp.Interpreter

''' <summary>
''' Names are carried as two UInteger ids rather than text.
''' </summary>
<MoonSharpUserData>
Public Class GameFightFighterTaxCollectorLightInformations
    Inherits GameFightFighterLightInformations

    ''' <summary>
    ''' Both ids stay 0 until they are assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' As UInteger values, the ids range from 0 to 4294967295 and cannot be negative; no lookup or
    ''' validation happens here.
    ''' </summary>
    Public Sub New(ByVal arg_firstNameId As UInteger, ByVal arg_lastNameId As UInteger)
        MyBase.New()
        firstNameId = arg_firstNameId
        lastNameId = arg_lastNameId
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    ''' <summary>
    ''' Public fields, so scripts can read or set the ids directly.
    ''' </summary>
    Public firstNameId As UInteger
    Public lastNameId As UInteger
End Class
