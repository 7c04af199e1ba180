' Adds no fields to GameMapMovementRequestMessage. The constructor passes keyMovements and mapId
' straight to that base, so this type differs only by its ProtocolID.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameCautiousMapMovementRequestMessage
    Inherits GameMapMovementRequestMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_keyMovements As List(Of Short), ByVal arg_mapId As Double)
        MyBase.New(arg_keyMovements, arg_mapId)
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

End Class
