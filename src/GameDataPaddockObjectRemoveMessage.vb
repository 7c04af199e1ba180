' Removes the paddock object at one cell. The full constructor stores the cell id after the
' NetworkMessage base runs.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameDataPaddockObjectRemoveMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_cellId As UInteger)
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
    ''' UInteger, so cell ids are zero or more.
    ''' </summary>
    Public cellId As UInteger
End Class
