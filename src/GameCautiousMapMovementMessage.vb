' Adds no data to GameMapMovementMessage. The constructor forwards keyMovements, forcedDirection
' and actorId to that base, so only the type and ProtocolID tell it apart.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameCautiousMapMovementMessage
    Inherits GameMapMovementMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_keyMovements As List(Of Short), ByVal arg_forcedDirection As SByte, ByVal arg_actorId As Double)
        ' Nothing is stored in this class itself.
        MyBase.New(arg_keyMovements, arg_forcedDirection, arg_actorId)
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

End Class
