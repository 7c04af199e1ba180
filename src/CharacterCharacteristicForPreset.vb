''' <summary>
''' Memberless NetworkType subclass, visible to Lua through its MoonSharpUserData attribute.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class CharacterCharacteristicForPreset
    Inherits NetworkType
End Class
