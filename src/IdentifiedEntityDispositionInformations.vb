''' <summary>
''' Declares nothing beyond what NetworkType provides; marked for Lua registration.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class IdentifiedEntityDispositionInformations
    Inherits NetworkType
End Class
