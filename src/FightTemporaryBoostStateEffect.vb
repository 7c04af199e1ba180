' Carries the inherited signed delta plus a signed stateId, exposed to Lua via MoonSharp.
Imports MoonSharp.Interpreter

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FightTemporaryBoostStateEffect
    Inherits FightTemporaryBoostEffect

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Public stateId As Integer
End Class
