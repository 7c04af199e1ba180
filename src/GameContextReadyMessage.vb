' Signals readiness for a map by carrying its id. The full constructor stores mapId after the
' NetworkMessage base runs.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameContextReadyMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_mapId As Double)
        MyBase.New()
        mapId = arg_mapId
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    ''' <summary>
    ''' Double, so ids past the Integer range fit; 0 by default.
    ''' </summary>
    Public mapId As Double
End Class
