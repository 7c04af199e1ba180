' Same shape as the cast-on-target request, but with a signed cellId in place of targetId; it also
' derives straight from NetworkMessage.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class GameActionFightCastRequestMessage
    Inherits NetworkMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public spellId As UInteger
    Public cellId As Integer
End Class
