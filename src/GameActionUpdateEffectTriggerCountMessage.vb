' Carries trigger-count records for fight effects. Each list element is a
' GameFightEffectTriggerCount holding an effectId, a targetId and a count.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameActionUpdateEffectTriggerCountMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_targetIds As List(Of GameFightEffectTriggerCount))
        MyBase.New()
        targetIds = arg_targetIds
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    ''' <summary>
    ''' The list is stored by reference; the parameterless constructor leaves it Nothing.
    ''' </summary>
    Public targetIds As List(Of GameFightEffectTriggerCount)
End Class
