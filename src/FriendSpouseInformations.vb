' Network type with nine fields; spouseName, spouseEntityLook and guildInfo are references left
' Nothing until assigned, and sex is an Integer here, unlike the Boolean sex in
' FriendOnlineInformations.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FriendSpouseInformations
    Inherits NetworkType

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Public spouseAccountId As UInteger
    Public spouseId As Double
    Public spouseName As String
    Public spouseLevel As UInteger
    Public breed As Integer
    Public sex As Integer
    Public spouseEntityLook As EntityLook
    Public guildInfo As GuildInformations
    Public alignmentSide As Integer
End Class
