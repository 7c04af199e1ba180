' Game action message with a Double targetId and a Boolean verboseCast;
' GameActionFightDispellSpellMessage extends it with a spellId.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class GameActionFightDispellMessage
    Inherits AbstractGameActionMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public targetId As Double
    Public verboseCast As Boolean
End Class
