' Records a target thrown onto a cell. The constructor forwards actionId and sourceId to
' AbstractGameActionMessage and stores targetId and the landing cellId.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameActionFightThrowCharacterMessage
    Inherits AbstractGameActionMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_actionId As Integer, ByVal arg_sourceId As Double, ByVal arg_targetId As Double, ByVal arg_cellId As Integer)
        MyBase.New(arg_actionId, arg_sourceId)
        targetId = arg_targetId
        cellId = arg_cellId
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
    ''' Integer cell id with no check against the map; stored as passed.
    ''' </summary>
    Public cellId As Integer
End Class
