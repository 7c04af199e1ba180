' Carries a single context value. The full constructor sets it after the NetworkMessage base runs.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameContextCreateMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_context As UInteger)
        MyBase.New()
        context = arg_context
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    ''' <summary>
    ''' UInteger, so the value is zero or more; 0 under the parameterless constructor.
    ''' </summary>
    Public context As UInteger
End Class
