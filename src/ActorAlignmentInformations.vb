''' <summary>
''' Marker type with no members; inherits only ProtocolID from NetworkType.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class ActorAlignmentInformations
    Inherits NetworkType
End Class
