' Reports that one target vanished. The constructor passes actionId and sourceId to
' AbstractGameActionMessage and keeps targetId.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameActionFightVanishMessage
    Inherits AbstractGameActionMessage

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

    ''' <summary>
    ''' Starts at 0 under the parameterless constructor.
    ''' </summary>
    Public targetId As Double
End Class
