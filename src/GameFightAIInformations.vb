' Adds no fields to GameFightFighterInformations and has only a parameterless constructor, so
' every inherited field starts at its default.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameFightAIInformations
    Inherits GameFightFighterInformations

    Public Sub New()
        MyBase.New()
    End Sub
   
    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


End Class
