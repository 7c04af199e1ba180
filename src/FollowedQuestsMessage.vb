' Carries a List of QuestActiveDetailedInformations, Nothing until assigned; as a list of that
' type it can also hold instances of any subclass.
Imports MoonSharp.Interpreter
Imports System
Imports System.Collections.Generic

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FollowedQuestsMessage
    Inherits NetworkMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public quests As List(Of QuestActiveDetailedInformations)
End Class
