' Extends FriendInformations with ten fields while keeping its five numeric ones; playerName,
' guildInfo and status start as Nothing, and status, typed Object, can hold any value.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FriendOnlineInformations
    Inherits FriendInformations

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Public playerId As Double
    Public playerName As String
    Public level As UInteger
    Public alignmentSide As Integer
    Public breed As Integer
    Public sex As Boolean
    Public guildInfo As GuildInformations
    Public moodSmileyId As UInteger
    Public status As Object
    Public havenBagShared As Boolean
End Class
