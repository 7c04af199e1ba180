' Adds a signed Integer monsterId and an unsigned grade to the inherited id, and exposes them to
' Lua through MoonSharp.
Imports MoonSharp.Interpreter

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FightTeamMemberMonsterInformations
    Inherits FightTeamMemberInformations

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Public monsterId As Integer
    Public grade As UInteger
End Class
