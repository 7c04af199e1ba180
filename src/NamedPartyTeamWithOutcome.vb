''' <summary>
''' Member-free NetworkType subclass, so scripts can read only ProtocolID.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class NamedPartyTeamWithOutcome
    Inherits NetworkType
End Class
