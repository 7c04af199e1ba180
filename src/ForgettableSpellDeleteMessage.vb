' Pairs one unsigned reason with a List of UInteger spell values; the list starts as Nothing
' rather than empty.
Imports MoonSharp.Interpreter
Imports System
Imports System.Collections.Generic

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class ForgettableSpellDeleteMessage
    Inherits NetworkMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public reason As UInteger
    Public spells As List(Of UInteger)
End Class
