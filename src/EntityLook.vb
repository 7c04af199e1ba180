''' <summary>
''' Empty NetworkType subclass; the summons test expects Lua type() to call it userdata.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class EntityLook
    Inherits NetworkType
End Class
