' Carries a numeric character id as a network type that MoonSharp scripts can use.
Imports System
Imports Snowbot.ExtensionMethods

<MoonSharp.Interpreter.MoonSharpUserData()> _
Public Class AbstractCharacterInformation
    Inherits NetworkType

    Public Property ProtocolID() As Integer

    Public id As Double = Nothing
End Class
