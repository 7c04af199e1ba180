''' <summary>
''' Base for the data types, mirroring NetworkMessage with its own overridable ProtocolID.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class NetworkType
    Public Overridable ReadOnly Property ProtocolID As Integer
End Class
