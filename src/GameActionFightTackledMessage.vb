' Names the fighters that tackled the action's source. actionId and sourceId go to
' AbstractGameActionMessage, and only the tackler id list is added; there is no separate target
' field.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameActionFightTackledMessage
    Inherits AbstractGameActionMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_actionId As Integer, ByVal arg_sourceId As Double, ByVal arg_tacklersIds As List(Of Double))
        MyBase.New(arg_actionId, arg_sourceId)
        tacklersIds = arg_tacklersIds
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    ''' <summary>
    ''' An empty list is accepted, and the parameterless constructor leaves this field Nothing.
    ''' </summary>
    Public tacklersIds As List(Of Double)
End Class
