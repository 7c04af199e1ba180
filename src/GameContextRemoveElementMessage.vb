' Removes one element by id. The full constructor stores that id; subclasses reach it through
' MyBase.New(arg_id).
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameContextRemoveElementMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_id As Double)
        MyBase.New()
        id = arg_id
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
    Public id As Double
End Class
