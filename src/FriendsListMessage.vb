' Carries a List of FriendInformations, which can also hold FriendOnlineInformations instances
' because that type derives from it; the list is Nothing until assigned.
Imports MoonSharp.Interpreter
Imports System
Imports System.Collections.Generic

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FriendsListMessage
    Inherits NetworkMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public friendsList As List(Of FriendInformations)
End Class
