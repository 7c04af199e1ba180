' Extends ExchangeReadyMessage with an unsigned focusActionId, so a script reads both the
' inherited fields and this one.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FocusedExchangeReadyMessage
    Inherits ExchangeReadyMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public focusActionId As UInteger
End Class
