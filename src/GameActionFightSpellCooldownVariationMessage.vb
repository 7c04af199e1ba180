' Reports a cooldown change for one spell on one target. actionId and sourceId go to
' AbstractGameActionMessage, and targetId, spellId and the change value are held here.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameActionFightSpellCooldownVariationMessage
    Inherits AbstractGameActionMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_actionId As Integer, ByVal arg_sourceId As Double, ByVal arg_targetId As Double, ByVal arg_spellId As UInteger, ByVal arg_value As Integer)
        MyBase.New(arg_actionId, arg_sourceId)
        targetId = arg_targetId
        spellId = arg_spellId
        value = arg_value
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    Public targetId As Double
    Public spellId As UInteger
    ''' <summary>
    ''' Signed Integer, so a shortened cooldown can be negative: a value of -1 is stored as -1.
    ''' </summary>
    Public value As Integer
End Class
