' Summarizes a finished fight. It carries the duration, reward rate, loot share malus, per-fighter
' results and named team outcomes, all copied in by the full constructor.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameFightEndMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_duration As UInteger, ByVal arg_rewardRate As Integer, ByVal arg_lootShareLimitMalus As Integer, ByVal arg_results As List(Of FightResultListEntry), ByVal arg_namedPartyTeamsOutcomes As List(Of NamedPartyTeamWithOutcome))
        MyBase.New()
        ' duration is unsigned, while rewardRate and lootShareLimitMalus are signed Integers, so
        ' only those two can be negative.
        duration = arg_duration
        rewardRate = arg_rewardRate
        lootShareLimitMalus = arg_lootShareLimitMalus
        results = arg_results
        namedPartyTeamsOutcomes = arg_namedPartyTeamsOutcomes
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    Public duration As UInteger
    Public rewardRate As Integer
    Public lootShareLimitMalus As Integer
    Public results As List(Of FightResultListEntry)
    ''' <summary>
    ''' Both lists are stored by reference, and nothing ties their lengths together.
    ''' </summary>
    Public namedPartyTeamsOutcomes As List(Of NamedPartyTeamWithOutcome)
End Class
