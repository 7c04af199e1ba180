' Reports a damage reduction on one target. actionId and sourceId go to AbstractGameActionMessage,
' while targetId and the reduced amount stay here for Lua scripts through MoonSharpUserData.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameActionFightReduceDamagesMessage
    Inherits AbstractGameActionMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_actionId As Integer, ByVal arg_sourceId As Double, ByVal arg_targetId As Double, ByVal arg_amount As UInteger)
        MyBase.New(arg_actionId, arg_sourceId)
        targetId = arg_targetId
        amount = arg_amount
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
    ''' UInteger, so the amount is zero or more; a reduction of 0 is accepted and stored like any
    ''' other value.
    ''' </summary>
    Public amount As UInteger
End Class
