' Carries an account id and name as a network type visible to MoonSharp scripts.
Imports System
Imports Snowbot.ExtensionMethods

<MoonSharp.Interpreter.MoonSharpUserData()> _
Public Class AbstractContactInformations
    Inherits NetworkType

    Public Property ProtocolID() As Integer

    Public accountId As System.UInt32 = Nothing
    Public accountName As System.String = Nothing
End Class
