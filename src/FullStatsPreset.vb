' Preset holding a List of CharacterCharacteristicForPreset, which is Nothing until assigned,
' exposed to Lua via MoonSharp.
Imports MoonSharp.Interpreter
Imports System.Collections.Generic

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FullStatsPreset
    Inherits Preset

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Public stats As List(Of CharacterCharacteristicForPreset)
End Class
