' Extends single-element removal with an event id. The constructor passes id to
' GameContextRemoveElementMessage, which stores it, and keeps elementEventId here.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameContextRemoveElementWithEventMessage
    Inherits GameContextRemoveElementMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_id As Double, ByVal arg_elementEventId As UInteger)
        MyBase.New(arg_id)
        elementEventId = arg_elementEventId
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    ''' <summary>
    ''' UInteger, so the event id is zero or more.
    ''' </summary>
    Public elementEventId As UInteger
End Class
