Imports System
Imports Snowbot.ExtensionMethods

<MoonSharp.Interpreter.MoonSharpUserData()> _
Public Class AbstractGameActionFightTargetedAbilityMessage
    Inherits AbstractGameActionMessage

    ''' <summary>
    ''' Overloads with the base signature hides the base ProtocolID, so a base-typed reference reads
    ''' a separate value.
    ''' </summary>
    Public Overloads Property ProtocolID() As Integer

    Private _isInitialized As Boolean

    Public targetId As Double = Nothing
    Public destinationCellId As Integer = Nothing
    Public critical As System.UInt32 = Nothing
    Public silentCast As Boolean = Nothing
    Public verboseCast As Boolean = Nothing
End Class
