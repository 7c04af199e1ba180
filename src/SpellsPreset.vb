''' <summary>
''' Subclass of Preset, itself an empty NetworkType, so it adds nothing new.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class SpellsPreset
    Inherits Preset
End Class
