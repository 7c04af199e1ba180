' Extends GameActionFightLifePointsLostMessage with an unsigned shieldLoss, so one instance
' carries targetId, loss, permanentDamages, elementId and shieldLoss.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class GameActionFightLifeAndShieldPointsLostMessage
    Inherits GameActionFightLifePointsLostMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public shieldLoss As UInteger
End Class
