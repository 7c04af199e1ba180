' Describes one spell cast. The full constructor passes six values (actionId, sourceId, targetId,
' destinationCellId, critical, silentCast) to AbstractGameActionFightTargetedAbilityMessage. It
' then keeps the spell id, the spell level and the portal id list here.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameActionFightSpellCastMessage
    Inherits AbstractGameActionFightTargetedAbilityMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_actionId As Integer, ByVal arg_sourceId As Double, ByVal arg_targetId As Double, ByVal arg_destinationCellId As Integer, ByVal arg_critical As SByte, ByVal arg_silentCast As Boolean, ByVal arg_spellId As UInteger, ByVal arg_spellLevel As Integer, ByVal arg_portalsIds As List(Of Integer))
        ' Argument order must match the base constructor, because targetId and destinationCellId
        ' are not stored by this class.
        MyBase.New(arg_actionId, arg_sourceId, arg_targetId, arg_destinationCellId, arg_critical, arg_silentCast)
        spellId = arg_spellId
        spellLevel = arg_spellLevel
        ' The list reference is kept as passed, not copied, so later edits by the caller show
        ' through; Nothing stays Nothing.
        portalsIds = arg_portalsIds
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    Public spellId As UInteger
    Public spellLevel As Integer
    Public portalsIds As List(Of Integer)
End Class
