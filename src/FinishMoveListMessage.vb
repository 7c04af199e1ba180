' Carries a List of FinishMoveInformations; the list is not created here, so it is Nothing, not
' empty, until assigned.
Imports MoonSharp.Interpreter
Imports System
Imports System.Collections.Generic

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FinishMoveListMessage
    Inherits NetworkMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public finishMoves As List(Of FinishMoveInformations)
End Class
