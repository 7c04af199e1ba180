''' <summary>
''' Base for messages; its overridable read-only ProtocolID is never assigned here, so it stays 0.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class NetworkMessage
    Public Overridable ReadOnly Property ProtocolID As Integer
End Class
