' Light fighter entry for a model-backed entity. The constructor calls the base with no arguments,
' so id, wave, level, breed, sex and alive keep their defaults.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameFightFighterEntityLightInformation
    Inherits GameFightFighterLightInformations

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_entityModelId As UInteger, ByVal arg_masterId As Double)
        MyBase.New()
        entityModelId = arg_entityModelId
        masterId = arg_masterId
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    Public entityModelId As UInteger
    ''' <summary>
    ''' Stored as given; not checked against any fighter id.
    ''' </summary>
    Public masterId As Double
End Class
