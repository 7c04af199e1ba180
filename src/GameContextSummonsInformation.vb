' Describes a summon with its spawn data, wave, look and stats, plus nested summons. The
' constructor copies all five arguments after the NetworkType base runs.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameContextSummonsInformation
    Inherits NetworkType

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_spawnInformation As Object, ByVal arg_wave As UInteger, ByVal arg_look As EntityLook, ByVal arg_stats As Object, ByVal arg_summons As List(Of GameContextBasicSpawnInformation))
        MyBase.New()
        ' spawnInformation and stats are typed Object, so any value is accepted unchecked.
        spawnInformation = arg_spawnInformation
        wave = arg_wave
        look = arg_look
        stats = arg_stats
        summons = arg_summons
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    Public spawnInformation As Object
    Public wave As UInteger
    Public look As EntityLook
    Public stats As Object
    ''' <summary>
    ''' Elements are GameContextBasicSpawnInformation entries, and each one can carry its own
    ''' untyped informations payload.
    ''' </summary>
    Public summons As List(Of GameContextBasicSpawnInformation)
End Class
