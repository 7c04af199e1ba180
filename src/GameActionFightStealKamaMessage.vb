' Reports an amount taken from a target. actionId and sourceId pass to AbstractGameActionMessage,
' and targetId and amount are stored here.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameActionFightStealKamaMessage
    Inherits AbstractGameActionMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_actionId As Integer, ByVal arg_sourceId As Double, ByVal arg_targetId As Double, ByVal arg_amount As Double)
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
    ''' Double, so the amount can hold fractional values and values far past the Integer range,
    ''' stored unchanged.
    ''' </summary>
    Public amount As Double
End Class
