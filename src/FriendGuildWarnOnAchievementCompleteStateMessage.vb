' Carries a single Boolean enable flag, defaulting to False, exposed to Lua via MoonSharp.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FriendGuildWarnOnAchievementCompleteStateMessage
    Inherits NetworkMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public enable As Boolean
End Class
