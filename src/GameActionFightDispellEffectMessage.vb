Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class GameActionFightDispellEffectMessage
    Inherits GameActionFightDispellMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    ''' <summary>
    ''' targetId and verboseCast come from GameActionFightDispellMessage, so this adds only
    ''' boostUID.
    ''' </summary>
    Public boostUID As UInteger
End Class
