''' <summary>
''' Empty NetworkType subclass that SpellsPreset extends in turn.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class Preset
    Inherits NetworkType
End Class
