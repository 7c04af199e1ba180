' Adds a creature generic id to a light fighter entry. The base is called with no arguments, so
' the inherited id and flags stay at defaults.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameFightFighterMonsterLightInformations
    Inherits GameFightFighterLightInformations

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_creatureGenericId As UInteger)
        MyBase.New()
        creatureGenericId = arg_creatureGenericId
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    ''' <summary>
    ''' UInteger; 0 by default.
    ''' </summary>
    Public creatureGenericId As UInteger
End Class
