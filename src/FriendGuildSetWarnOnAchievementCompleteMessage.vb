Imports MoonSharp.Interpreter
Imports System

''' <summary>
''' Marks the class as MoonSharp user data so that Lua scripts run by the interpreter can reach it.
''' </summary>
<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FriendGuildSetWarnOnAchievementCompleteMessage
    Inherits NetworkMessage

    ''' <summary>
    ''' Hidden from debugger variable windows.
    ''' </summary>
    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    ''' <summary>
    ''' Same single enable flag as FriendGuildWarnOnAchievementCompleteStateMessage.
    ''' </summary>
    Public enable As Boolean
End Class
