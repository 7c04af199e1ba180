' Extends SpellItem with one Boolean available flag, which defaults to False.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class ForgettableSpellItem
    Inherits SpellItem

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Public available As Boolean
End Class
