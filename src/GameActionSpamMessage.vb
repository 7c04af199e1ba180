Imports MoonSharp.Interpreter

''' <summary>
''' cells is kept by reference; Nothing is stored unchanged.
''' </summary>
<MoonSharpUserData>
Public Class GameActionSpamMessage
    Inherits NetworkMessage

    ''' <summary>
    ''' Leaves cells as Nothing, so code that reads cells.Count after this overload needs a null
    ''' check first.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_cells As List(Of Integer))
        MyBase.New()
        cells = arg_cells
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    ''' <summary>
    ''' A public field, so scripts reach it through the MoonSharp user-data attribute and can swap
    ''' in another list.
    ''' </summary>
    Public cells As List(Of Integer)
End Class
