' Adds a display name to a light fighter entry. The base runs with no arguments, so the inherited
' fields remain defaults.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameFightFighterNamedLightInformations
    Inherits GameFightFighterLightInformations

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_name As String)
        MyBase.New()
        name = arg_name
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    ''' <summary>
    ''' Nothing unless set.
    ''' </summary>
    Public name As String
End Class
