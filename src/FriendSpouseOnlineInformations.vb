' Extends FriendSpouseInformations with a Double mapId, an unsigned subAreaId and two Boolean
' flags, on top of the nine inherited fields.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FriendSpouseOnlineInformations
    Inherits FriendSpouseInformations

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Public mapId As Double
    Public subAreaId As UInteger
    Public inFight As Boolean
    Public followSpouse As Boolean
End Class
