''' <summary>
''' Adds nothing to NetworkType; the attribute lets RegisterAssembly expose it to Lua.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class BasicAllianceInformations
    Inherits NetworkType
End Class
