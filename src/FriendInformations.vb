' Adds two unsigned and three signed Integer fields to the contact-information base;
' FriendOnlineInformations extends this type, and FriendsListMessage keeps a list of it.
Imports MoonSharp.Interpreter

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FriendInformations
    Inherits AbstractContactInformations

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Public playerState As UInteger
    Public lastConnection As UInteger
    Public achievementPoints As Integer
    Public leagueId As Integer
    Public ladderPosition As Integer
End Class
