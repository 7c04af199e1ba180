' Adds an allianceInfos reference to the fields of its character-member base; it stays Nothing
' until something assigns it.
Imports MoonSharp.Interpreter

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FightTeamMemberWithAllianceCharacterInformations
    Inherits FightTeamMemberCharacterInformations

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Public allianceInfos As BasicAllianceInformations
End Class
