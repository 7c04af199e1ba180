' Describes a fighter backed by an entity model, with its level and master id. The full
' constructor calls GameFightFighterInformations with no arguments, so spawnInfo, stats and
' previousPositions stay Nothing.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameFightEntityInformation
    Inherits GameFightFighterInformations

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_entityModelId As UInteger, ByVal arg_level As UInteger, ByVal arg_masterId As Double)
        MyBase.New()
        entityModelId = arg_entityModelId
        level = arg_level
        masterId = arg_masterId
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    Public entityModelId As UInteger
    Public level As UInteger
    ''' <summary>
    ''' Double id of the master; 0 by default.
    ''' </summary>
    Public masterId As Double
End Class
