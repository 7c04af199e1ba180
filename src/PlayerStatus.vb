''' <summary>
''' Adds no fields to NetworkType; the attribute makes RegisterAssembly include it.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class PlayerStatus
    Inherits NetworkType
End Class
