' Inherits targetId and verboseCast and adds an unsigned spellId; its private _ProtocolID and
' _isInitialized are separate from the base's same-named private fields.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class GameActionFightDispellSpellMessage
    Inherits GameActionFightDispellMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public spellId As UInteger
End Class
