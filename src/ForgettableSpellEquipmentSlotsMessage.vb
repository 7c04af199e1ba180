' Carries a single signed Integer quantity, exposed to Lua via MoonSharp; it is zero until set.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class ForgettableSpellEquipmentSlotsMessage
    Inherits NetworkMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public quantity As Integer
End Class
