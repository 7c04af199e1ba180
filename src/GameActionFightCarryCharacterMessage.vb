' Game action message adding a Double targetId and a signed cellId; the drop and
' invisible-detected messages carry the same pair.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class GameActionFightCarryCharacterMessage
    Inherits AbstractGameActionMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public targetId As Double
    Public cellId As Integer
End Class
