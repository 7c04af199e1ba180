' Game action message with a Double targetId, unsigned loss and permanentDamages, and a signed
' elementId; GameActionFightLifeAndShieldPointsLostMessage extends it.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class GameActionFightLifePointsLostMessage
    Inherits AbstractGameActionMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public targetId As Double
    Public loss As UInteger
    Public permanentDamages As UInteger
    Public elementId As Integer
End Class
