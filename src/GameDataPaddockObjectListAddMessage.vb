' Adds several paddock items at once. Despite the singular field name, it holds a list of
' PaddockItem entries.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameDataPaddockObjectListAddMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_paddockItemDescription As List(Of PaddockItem))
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
    ''' The list is stored by reference, not copied; it may be empty.
    ''' </summary>
    Public paddockItemDescription As List(Of PaddockItem)
End Class
