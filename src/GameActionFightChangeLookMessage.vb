' Game action message pairing a Double targetId with an EntityLook reference that stays Nothing
' until assigned.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class GameActionFightChangeLookMessage
    Inherits AbstractGameActionMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public targetId As Double
    Public entityLook As EntityLook
End Class
