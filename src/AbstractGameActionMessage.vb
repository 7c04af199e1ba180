' Base game-action message holding an action id and a source id, built either empty or from both
' values.
Imports System
Imports Snowbot.ExtensionMethods

<MoonSharp.Interpreter.MoonSharpUserData()> _
Public Class AbstractGameActionMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' Sets both fields after the base constructor runs, while the parameterless form leaves them
    ''' at zero.
    ''' </summary>
    Public Sub New(ByVal arg_actionId As Integer, ByVal arg_sourceId As Double)
        MyBase.New()
        actionId = arg_actionId
        sourceId = arg_sourceId
    End Sub

    Public Overrides ReadOnly Property ProtocolID() As Integer

    Private _isInitialized As Boolean

    Public actionId As System.UInt32 = Nothing
    Public sourceId As Double = Nothing
End Class
