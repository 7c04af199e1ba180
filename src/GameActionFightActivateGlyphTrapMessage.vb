' Game action message adding a signed markId and a Boolean active flag to the fields of
' AbstractGameActionMessage, exposed to Lua via MoonSharp.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class GameActionFightActivateGlyphTrapMessage
    Inherits AbstractGameActionMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public markId As Integer
    Public active As Boolean
End Class
