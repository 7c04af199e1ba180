' Game action message carrying a List of GameContextSummonsInformation; the list starts as
' Nothing, so an unassigned message has no list at all.
Imports MoonSharp.Interpreter
Imports System
Imports System.Collections.Generic

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class GameActionFightMultipleSummonMessage
    Inherits AbstractGameActionMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public summons As List(Of GameContextSummonsInformation)
End Class
