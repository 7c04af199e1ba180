' Adds one paddock item. It carries a single PaddockItem description set by the full constructor.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameDataPaddockObjectAddMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_paddockItemDescription As PaddockItem)
        MyBase.New()
        paddockItemDescription = arg_paddockItemDescription
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    ''' <summary>
    ''' Stored by reference; Nothing under the parameterless constructor.
    ''' </summary>
    Public paddockItemDescription As PaddockItem
End Class
