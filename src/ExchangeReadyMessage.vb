''' <summary>
''' Empty NetworkMessage subclass that inherits ProtocolID without overriding it.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class ExchangeReadyMessage
    Inherits NetworkMessage
End Class
