' Game action message whose only field of its own is a Double targetId; GameActionFightKillMessage
' has the same layout.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class GameActionFightDeathMessage
    Inherits AbstractGameActionMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public targetId As Double
End Class
