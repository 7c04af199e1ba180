' Carries two unsigned fields, spellId and action, exposed to Lua through MoonSharp.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class ForgettableSpellClientActionMessage
    Inherits NetworkMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public spellId As UInteger
    Public action As UInteger
End Class
