' Base network type with one Double id, which the entity, monster and tax-collector member classes
' extend; it is exposed to Lua via MoonSharp.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FightTeamMemberInformations
    Inherits NetworkType

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Public id As Double
End Class
