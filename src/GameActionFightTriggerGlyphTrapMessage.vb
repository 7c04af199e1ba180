' Reports a mark on the map firing. actionId and sourceId go to AbstractGameActionMessage. The
' mark id, impact cell, triggering character and triggered spell are stored here.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameActionFightTriggerGlyphTrapMessage
    Inherits AbstractGameActionMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_actionId As Integer, ByVal arg_sourceId As Double, ByVal arg_markId As Integer, ByVal arg_markImpactCell As UInteger, ByVal arg_triggeringCharacterId As Double, ByVal arg_triggeredSpellId As UInteger)
        MyBase.New(arg_actionId, arg_sourceId)
        markId = arg_markId
        markImpactCell = arg_markImpactCell
        ' triggeringCharacterId is kept apart from sourceId, so the character stepping on the mark
        ' and the action's source can differ.
        triggeringCharacterId = arg_triggeringCharacterId
        triggeredSpellId = arg_triggeredSpellId
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    Public markId As Integer
    ''' <summary>
    ''' UInteger, so the impact cell is zero or more.
    ''' </summary>
    Public markImpactCell As UInteger
    Public triggeringCharacterId As Double
    Public triggeredSpellId As UInteger
End Class
