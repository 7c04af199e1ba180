''' <summary>
''' Memberless NetworkType subclass, visible to Lua scripts as userdata.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class QuestActiveDetailedInformations
    Inherits NetworkType
End Class
