' Carries a change of points for one fight target. The full constructor hands actionId and
' sourceId to AbstractGameActionMessage and keeps targetId and delta here. MoonSharpUserData marks
' the type for MoonSharp Lua scripts.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameActionFightPointsVariationMessage
    Inherits AbstractGameActionMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_actionId As Integer, ByVal arg_sourceId As Double, ByVal arg_targetId As Double, ByVal arg_delta As Integer)
        MyBase.New(arg_actionId, arg_sourceId)
        targetId = arg_targetId
        delta = arg_delta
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
    ''' Signed Integer, so a loss is held as a negative number: passing -3 stores -3 with no sign
    ''' flip.
    ''' </summary>
    Public delta As Integer
End Class
