' Describes a slide of one target between two cells. The full constructor forwards actionId and
' sourceId to AbstractGameActionMessage and stores the target plus the start and end cells.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameActionFightSlideMessage
    Inherits AbstractGameActionMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_actionId As Integer, ByVal arg_sourceId As Double, ByVal arg_targetId As Double, ByVal arg_startCellId As Integer, ByVal arg_endCellId As Integer)
        MyBase.New(arg_actionId, arg_sourceId)
        targetId = arg_targetId
        startCellId = arg_startCellId
        endCellId = arg_endCellId
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    Public targetId As Double
    ''' <summary>
    ''' Both cell ids are plain Integers with no range or equality check; a slide from 120 to 134,
    ''' or from 120 to 120, is stored exactly as given.
    ''' </summary>
    Public startCellId As Integer
    Public endCellId As Integer
End Class
