' Network message carrying a single stats reference, exposed to Lua via MoonSharp; the field is
' Nothing until something assigns it.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FighterStatsListMessage
    Inherits NetworkMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public stats As CharacterCharacteristicsInformations
End Class
