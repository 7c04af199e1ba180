' Request message pairing an unsigned spellId with a Double targetId; it derives straight from
' NetworkMessage, not from AbstractGameActionMessage.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class GameActionFightCastOnTargetRequestMessage
    Inherits NetworkMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public spellId As UInteger
    Public targetId As Double
End Class
