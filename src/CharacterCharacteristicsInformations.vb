''' <summary>
''' Declares no fields; scripts see only the inherited ProtocolID getter.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData>
Public Class CharacterCharacteristicsInformations
    Inherits NetworkType
End Class
