' Removes one mark by id. actionId and sourceId go to the base message, and markId is the only
' field added.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameActionFightUnmarkCellsMessage
    Inherits AbstractGameActionMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_actionId As Integer, ByVal arg_sourceId As Double, ByVal arg_markId As Integer)
        MyBase.New(arg_actionId, arg_sourceId)
        markId = arg_markId
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    ''' <summary>
    ''' Integer id; the message holds no cell list, only the id.
    ''' </summary>
    Public markId As Integer
End Class
