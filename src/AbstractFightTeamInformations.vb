' Describes a fight team by id, leader, side, team type and wave count, as a network type that
' MoonSharp scripts can use.
Imports System
Imports Snowbot.ExtensionMethods

<MoonSharp.Interpreter.MoonSharpUserData()> _
Public Class AbstractFightTeamInformations
    Inherits NetworkType

    Public Property ProtocolID() As Integer

    Public teamId As System.UInt32 = Nothing
    Public leaderId As Double = Nothing
    Public teamSide As Integer = Nothing
    Public teamTypeId As System.UInt32 = Nothing
    Public nbWaves As System.UInt32 = Nothing
End Class
