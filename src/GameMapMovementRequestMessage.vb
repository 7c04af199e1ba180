''' <summary>
''' Requests movement along keyMovements on map mapId; the list is kept by reference, so later edits
''' by the caller show through.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class GameMapMovementRequestMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_keyMovements As List(Of Short), ByVal arg_mapId As Double)
        MyBase.New()
        keyMovements = arg_keyMovements
        mapId = arg_mapId
    End Sub

    Public keyMovements As List(Of Short)
    Public mapId As Double
End Class
