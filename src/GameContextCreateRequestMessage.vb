' Declares no payload; an instance differs from other messages only by its type and ProtocolID.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameContextCreateRequestMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
   
    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


End Class
