' Carries the inherited signed delta plus a signed weaponTypeId, exposed to Lua via MoonSharp.
Imports MoonSharp.Interpreter

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FightTemporaryBoostWeaponDamagesEffect
    Inherits FightTemporaryBoostEffect

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Public weaponTypeId As Integer
End Class
