''' <summary>
''' Carries a movement as a keyMovements list, a signed forcedDirection byte and an actorId; the
''' parameterless constructor leaves the list Nothing, while the other stores the caller's list by
''' reference.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class GameMapMovementMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_keyMovements As List(Of Short), ByVal arg_forcedDirection As SByte, ByVal arg_actorId As Double)
        MyBase.New()
        keyMovements = arg_keyMovements
        forcedDirection = arg_forcedDirection
        actorId = arg_actorId
    End Sub

    Public keyMovements As List(Of Short)
    Public forcedDirection As SByte
    Public actorId As Double
End Class
