' Names only the source and target of a damage reflection. The full constructor forwards actionId
' and sourceId to AbstractGameActionMessage and keeps targetId; no damage figure travels with it.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameActionFightReflectDamagesMessage
    Inherits AbstractGameActionMessage

    ''' <summary>
    ''' Leaves targetId at 0 until a caller assigns the public field.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_actionId As Integer, ByVal arg_sourceId As Double, ByVal arg_targetId As Double)
        MyBase.New(arg_actionId, arg_sourceId)
        targetId = arg_targetId
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    Public targetId As Double
End Class
