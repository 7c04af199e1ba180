' Carries the inherited signed delta plus an unsigned boostedSpellId, exposed to Lua via
' MoonSharp.
Imports MoonSharp.Interpreter

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FightTemporarySpellBoostEffect
    Inherits FightTemporaryBoostEffect

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Public boostedSpellId As UInteger
End Class
