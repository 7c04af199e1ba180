' Adds firstNameId, lastNameId, level and guildId as UInteger, and uid as a Double like the
' inherited id; nothing here sets or checks them.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FightTeamMemberTaxCollectorInformations
    Inherits FightTeamMemberInformations

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Public firstNameId As UInteger
    Public lastNameId As UInteger
    Public level As UInteger
    Public guildId As UInteger
    Public uid As Double
End Class
