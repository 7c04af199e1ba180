' Adds per-element event ids to multi-element removal. elementsIds goes to
' GameContextRemoveMultipleElementsMessage, which stores it, and elementEventIds is kept here.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameContextRemoveMultipleElementsWithEventsMessage
    Inherits GameContextRemoveMultipleElementsMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_elementsIds As List(Of Double), ByVal arg_elementEventIds As List(Of UInteger))
        MyBase.New(arg_elementsIds)
        ' Nothing here requires this list to match elementsIds in length or order.
        elementEventIds = arg_elementEventIds
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    Public elementEventIds As List(Of UInteger)
End Class
