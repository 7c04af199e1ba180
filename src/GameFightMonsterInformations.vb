' Adds a creature's generic id, grade and level to an AI fighter. The full constructor calls
' GameFightAIInformations with no arguments, so all inherited fighter and actor fields start at
' defaults.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameFightMonsterInformations
    Inherits GameFightAIInformations

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_creatureGenericId As UInteger, ByVal arg_creatureGrade As UInteger, ByVal arg_creatureLevel As UInteger)
        MyBase.New()
        creatureGenericId = arg_creatureGenericId
        creatureGrade = arg_creatureGrade
        creatureLevel = arg_creatureLevel
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    Public creatureGenericId As UInteger
    Public creatureGrade As UInteger
    ''' <summary>
    ''' The three ids are stored independently, with no check between grade and level.
    ''' </summary>
    Public creatureLevel As UInteger
End Class
