' Pairs an unsigned finishMoveId with a Boolean finishMoveState as a Lua-visible network type;
' FinishMoveListMessage holds a list of these.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class FinishMoveInformations
    Inherits NetworkType

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Public finishMoveId As UInteger
    Public finishMoveState As Boolean
End Class
