''' <summary>
''' Holds no data of its own beyond NetworkType's overridable ProtocolID.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class EntityMovementInformations
    Inherits NetworkType
End Class
