''' <summary>
''' Empty NetworkType subclass, marked so MoonSharp registers it with the assembly.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class SpellItem
    Inherits NetworkType
End Class
