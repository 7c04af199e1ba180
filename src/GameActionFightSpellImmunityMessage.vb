' Records that a target was immune to a given spell. The constructor forwards actionId and
' sourceId to the base message and stores targetId and spellId.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameActionFightSpellImmunityMessage
    Inherits AbstractGameActionMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_actionId As Integer, ByVal arg_sourceId As Double, ByVal arg_targetId As Double, ByVal arg_spellId As UInteger)
        MyBase.New(arg_actionId, arg_sourceId)
        targetId = arg_targetId
        spellId = arg_spellId
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    Public targetId As Double
    ''' <summary>
    ''' UInteger, so spell ids are zero or more.
    ''' </summary>
    Public spellId As UInteger
End Class
