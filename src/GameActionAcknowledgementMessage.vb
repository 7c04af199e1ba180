' Pairs a Boolean valid with a signed actionId; both keep their defaults of False and zero until
' set.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class GameActionAcknowledgementMessage
    Inherits NetworkMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public valid As Boolean
    Public actionId As Integer
End Class
