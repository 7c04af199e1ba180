' Adds a signed immuneSpellId straight to the dispellable-effect base, not through the boost
' class, so it has no delta field.
Imports MoonSharp.Interpreter

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FightTemporarySpellImmunityEffect
    Inherits AbstractFightDispellableEffect

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Public immuneSpellId As Integer
End Class
