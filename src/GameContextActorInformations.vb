' Adds an EntityLook to an actor's position data. The constructor forwards contextualId and
' disposition to GameContextActorPositionInformations, which stores them, and then keeps look
' here.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameContextActorInformations
    Inherits GameContextActorPositionInformations

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_contextualId As Double, ByVal arg_disposition As Object, ByVal arg_look As EntityLook)
        MyBase.New(arg_contextualId, arg_disposition)
        look = arg_look
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    ''' <summary>
    ''' Nothing under the parameterless constructor.
    ''' </summary>
    Public look As EntityLook
End Class
