' Preset combining one SpellsPreset reference with a List of SpellForPreset; both start as
' Nothing, so a new instance holds neither.
Imports MoonSharp.Interpreter
Imports System.Collections.Generic

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class ForgettableSpellsPreset
    Inherits Preset

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Public baseSpellsPreset As SpellsPreset
    Public forgettableSpells As List(Of SpellForPreset)
End Class
