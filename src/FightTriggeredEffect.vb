' Adds three generic Integer parameters and an Integer delay to the dispellable-effect base; this
' class does not fix what each parameter means.
Imports MoonSharp.Interpreter

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FightTriggeredEffect
    Inherits AbstractFightDispellableEffect

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Public param1 As Integer
    Public param2 As Integer
    Public param3 As Integer
    Public delay As Integer
End Class
