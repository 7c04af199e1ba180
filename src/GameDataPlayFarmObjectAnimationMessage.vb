' Plays an animation on farm objects. Despite the singular name, cellId is a list of UInteger cell
' ids.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameDataPlayFarmObjectAnimationMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_cellId As List(Of UInteger))
        MyBase.New()
        cellId = arg_cellId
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
    Public cellId As List(Of UInteger)
End Class
