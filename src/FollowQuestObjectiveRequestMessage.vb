' Carries an unsigned questId with a signed objectiveId; only objectiveId can hold a negative
' value.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FollowQuestObjectiveRequestMessage
    Inherits NetworkMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public questId As UInteger
    Public objectiveId As Integer
End Class
