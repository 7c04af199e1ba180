''' <summary>
''' Extends FightTeamMemberInformations, adding no members but carrying its own userdata attribute.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class FightTeamMemberCharacterInformations
    Inherits FightTeamMemberInformations
End Class
