' Extends the game-action message with an acknowledgement id and inherits actionId and sourceId
' from its base.
Imports System
Imports Snowbot.ExtensionMethods

<MoonSharp.Interpreter.MoonSharpUserData()> _
Public Class AbstractGameActionWithAckMessage
    Inherits AbstractGameActionMessage

    Public Overloads Property ProtocolID() As Integer

    Private _isInitialized As Boolean

    Public waitAckId As Integer = Nothing
End Class
