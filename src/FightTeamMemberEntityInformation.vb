' Adds entityModelId, level and masterId to the inherited Double id; the MoonSharp attribute lets
' Lua scripts reach these fields as userdata.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FightTeamMemberEntityInformation
    Inherits FightTeamMemberInformations

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Public entityModelId As UInteger
    Public level As UInteger
    Public masterId As Double
End Class
