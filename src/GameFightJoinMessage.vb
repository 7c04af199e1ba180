' Describes joining a fight. It carries four flags, the longest wait before the fight starts, and
' the fight type, all copied in by the full constructor.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameFightJoinMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' The four Booleans are positional and are not checked against each other; isFightStarted True
    ''' together with isTeamPhase True is stored as given.
    ''' </summary>
    Public Sub New(ByVal arg_isTeamPhase As Boolean, ByVal arg_canBeCancelled As Boolean, ByVal arg_canSayReady As Boolean, ByVal arg_isFightStarted As Boolean, ByVal arg_timeMaxBeforeFightStart As UInteger, ByVal arg_fightType As UInteger)
        MyBase.New()
        isTeamPhase = arg_isTeamPhase
        canBeCancelled = arg_canBeCancelled
        canSayReady = arg_canSayReady
        isFightStarted = arg_isFightStarted
        timeMaxBeforeFightStart = arg_timeMaxBeforeFightStart
        fightType = arg_fightType
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    Public isTeamPhase As Boolean
    Public canBeCancelled As Boolean
    Public canSayReady As Boolean
    Public isFightStarted As Boolean
    ''' <summary>
    ''' UInteger, so the wait is zero or more; a value of 0 is accepted.
    ''' </summary>
    Public timeMaxBeforeFightStart As UInteger
    ''' <summary>
    ''' UInteger fight type with no range check.
    ''' </summary>
    Public fightType As UInteger
End Class
