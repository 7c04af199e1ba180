' Moves several entities in one message. It holds a list of EntityMovementInformations entries,
' one per moving element, set by the full constructor.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameContextMoveMultipleElementsMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_movements As List(Of EntityMovementInformations))
        MyBase.New()
        movements = arg_movements
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    ''' <summary>
    ''' Stored by reference, not copied; an empty list is accepted and Nothing is the default.
    ''' </summary>
    Public movements As List(Of EntityMovementInformations)
End Class
