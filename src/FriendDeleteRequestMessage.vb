' Carries one unsigned accountId for Lua scripts via MoonSharp; zero is its value until something
' sets it.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FriendDeleteRequestMessage
    Inherits NetworkMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public accountId As UInteger
End Class
