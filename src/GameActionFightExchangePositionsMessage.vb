' Game action message with a Double targetId and two signed cell fields, casterCellId and
' targetCellId, each zero until set.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class GameActionFightExchangePositionsMessage
    Inherits AbstractGameActionMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public targetId As Double
    Public casterCellId As Integer
    Public targetCellId As Integer
End Class
