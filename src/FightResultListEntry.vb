''' <summary>
''' NetworkType subclass with no members, registered for Lua by its attribute.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class FightResultListEntry
    Inherits NetworkType
End Class
