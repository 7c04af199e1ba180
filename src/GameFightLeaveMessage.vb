Imports MoonSharp.Interpreter

''' <summary>
''' Carries only the leaving character's Double id.
''' </summary>
<MoonSharpUserData>
Public Class GameFightLeaveMessage
    Inherits NetworkMessage

    ''' <summary>
    ''' charId stays 0 here, so a message built this way names id 0 until charId is set.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_charId As Double)
        MyBase.New()
        charId = arg_charId
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    ''' <summary>
    ''' Held as a Double, so whole-number ids stay exact only up to 2^53, which is 9007199254740992.
    ''' </summary>
    Public charId As Double
End Class
