Imports MoonSharp.Interpreter

''' <summary>
''' Full fighter description. It adds spawn info, wave, stats and previous positions to an actor.
''' The full constructor calls GameContextActorInformations with no arguments, so contextualId stays
''' 0 and disposition and look stay Nothing.
''' </summary>
<MoonSharpUserData>
Public Class GameFightFighterInformations
    Inherits GameContextActorInformations

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_spawnInfo As GameContextBasicSpawnInformation, ByVal arg_wave As UInteger, ByVal arg_stats As Object, ByVal arg_previousPositions As List(Of UInteger))
        MyBase.New()
        spawnInfo = arg_spawnInfo
        wave = arg_wave
        stats = arg_stats
        previousPositions = arg_previousPositions
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    Public spawnInfo As GameContextBasicSpawnInformation
    Public wave As UInteger
    ''' <summary>
    ''' Object, so any stats value is accepted; subclasses of GameFightMinimalStats fit here without
    ''' a cast.
    ''' </summary>
    Public stats As Object
    ''' <summary>
    ''' List of UInteger cell ids, stored by reference.
    ''' </summary>
    Public previousPositions As List(Of UInteger)
End Class
