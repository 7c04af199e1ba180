' Tells whether one character is ready. It stores the character id and the flag, both set by the
' full constructor.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameFightHumanReadyStateMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_characterId As Double, ByVal arg_isReady As Boolean)
        MyBase.New()
        characterId = arg_characterId
        isReady = arg_isReady
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    Public characterId As Double
    ''' <summary>
    ''' False under the parameterless constructor, so a default instance reads as not ready.
    ''' </summary>
    Public isReady As Boolean
End Class
