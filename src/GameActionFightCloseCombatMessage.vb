' Adds an unsigned weaponGenericId to the fields of AbstractGameActionFightTargetedAbilityMessage,
' exposed to Lua via MoonSharp.
Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class GameActionFightCloseCombatMessage
    Inherits AbstractGameActionFightTargetedAbilityMessage

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    Public weaponGenericId As UInteger
End Class
