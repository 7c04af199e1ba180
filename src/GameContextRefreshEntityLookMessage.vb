' Replaces the look of one entity. It holds the entity id and the new EntityLook, both set by the
' full constructor.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameContextRefreshEntityLookMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_id As Double, ByVal arg_look As EntityLook)
        MyBase.New()
        id = arg_id
        look = arg_look
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    Public id As Double
    ''' <summary>
    ''' Stored by reference; Nothing under the parameterless constructor.
    ''' </summary>
    Public look As EntityLook
End Class
