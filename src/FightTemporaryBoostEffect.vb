' Adds a signed Integer delta, which can hold negative values, to the dispellable-effect base; the
' state, weapon and spell boost classes derive from it.
Imports MoonSharp.Interpreter

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FightTemporaryBoostEffect
    Inherits AbstractFightDispellableEffect

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Public delta As Integer
End Class
