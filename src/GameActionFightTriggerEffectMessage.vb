' Reuses GameActionFightDispellEffectMessage unchanged. The full constructor forwards all four
' arguments, boostUID included, to that base, and declares no fields of its own, so the type and
' ProtocolID alone set it apart.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameActionFightTriggerEffectMessage
    Inherits GameActionFightDispellEffectMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_actionId As Integer, ByVal arg_sourceId As Double, ByVal arg_targetId As Double, ByVal arg_boostUID As Integer)
        ' All data lives in the base class; nothing is stored here.
        MyBase.New(arg_actionId, arg_sourceId, arg_targetId, arg_boostUID)
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

End Class
