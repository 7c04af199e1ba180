''' <summary>
''' Declares no data; only the inherited ProtocolID is reachable from Lua.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class SpellForPreset
    Inherits NetworkType
End Class
