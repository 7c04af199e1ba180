' Names one target by id for a kick. The constructor stores it after the NetworkMessage base runs.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameContextKickMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_targetId As Double)
        MyBase.New()
        targetId = arg_targetId
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    ''' <summary>
    ''' Double id; 0 when built with no arguments.
    ''' </summary>
    Public targetId As Double
End Class
