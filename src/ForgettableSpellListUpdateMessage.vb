' Pairs an unsigned action with a List of ForgettableSpellItem; each item carries its SpellItem
' fields plus the available flag, and the list is Nothing until assigned.
Imports MoonSharp.Interpreter
Imports System
Imports System.Collections.Generic

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class ForgettableSpellListUpdateMessage
    Inherits NetworkMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public action As UInteger
    Public spells As List(Of ForgettableSpellItem)
End Class
