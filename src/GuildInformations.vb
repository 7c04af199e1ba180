''' <summary>
''' Empty NetworkType subclass, exposed to scripts only through its attribute.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class GuildInformations
    Inherits NetworkType
End Class
