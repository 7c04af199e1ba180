' Removes several elements at once. It holds their ids in one list set by the full constructor;
' GameContextRemoveMultipleElementsWithEventsMessage reuses this constructor.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameContextRemoveMultipleElementsMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_elementsIds As List(Of Double))
        MyBase.New()
        elementsIds = arg_elementsIds
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    ''' <summary>
    ''' Stored by reference; an empty list is accepted.
    ''' </summary>
    Public elementsIds As List(Of Double)
End Class
