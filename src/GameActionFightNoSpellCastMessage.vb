' Carries one unsigned spellLevelId and derives straight from NetworkMessage rather than from
' AbstractGameActionMessage.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class GameActionFightNoSpellCastMessage
    Inherits NetworkMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public spellLevelId As UInteger
End Class
