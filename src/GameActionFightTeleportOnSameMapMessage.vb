' Moves one target to a cell on the current map. actionId and sourceId go to the base message, and
' targetId and the destination cellId are kept here.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameActionFightTeleportOnSameMapMessage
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
    ''' Integer with no range check; the value is stored as given.
    ''' </summary>
    Public cellId As Integer
End Class
