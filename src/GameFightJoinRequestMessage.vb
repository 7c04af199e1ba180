' Asks to join a fight as a given fighter. It stores the fighter id and the fight id after the
' NetworkMessage base runs.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameFightJoinRequestMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_fighterId As Double, ByVal arg_fightId As UInteger)
        MyBase.New()
        fighterId = arg_fighterId
        fightId = arg_fightId
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    Public fighterId As Double
    ''' <summary>
    ''' UInteger fight id, while fighterId is a Double; the two are kept separate.
    ''' </summary>
    Public fightId As UInteger
End Class
