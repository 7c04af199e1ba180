' Adds a power level to a named fighter. The base is called with no arguments, so inherited fields
' keep their defaults.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameFightMutantInformations
    Inherits GameFightFighterNamedInformations

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_powerLevel As UInteger)
        MyBase.New()
        powerLevel = arg_powerLevel
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    ''' <summary>
    ''' UInteger, so it is zero or more.
    ''' </summary>
    Public powerLevel As UInteger
End Class
