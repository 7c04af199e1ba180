' Message with no payload fields of its own beyond the private protocol field, so it adds nothing
' to what NetworkMessage holds.
Imports MoonSharp.Interpreter

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FinishMoveListRequestMessage
    Inherits NetworkMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

End Class
