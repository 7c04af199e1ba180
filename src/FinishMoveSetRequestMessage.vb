' Carries the same two fields as FinishMoveInformations, an unsigned id and a Boolean state,
' directly on the message rather than as a nested type.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FinishMoveSetRequestMessage
    Inherits NetworkMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public finishMoveId As UInteger
    Public finishMoveState As Boolean
End Class
