' Describes one dispellable fight effect by uid, target, turn duration, spell, effect and parent
' boost, as a MoonSharp-visible network type.
Imports System
Imports Snowbot.ExtensionMethods

<MoonSharp.Interpreter.MoonSharpUserData()> _
Public Class AbstractFightDispellableEffect
    Inherits NetworkType

    Public Property ProtocolID() As Integer

    ''' <summary>
    ''' Assigning Nothing gives these value-type fields their zero default.
    ''' </summary>
    Public uid As System.UInt32 = Nothing
    Public targetId As Double = Nothing
    Public turnDuration As Integer = Nothing
    Public dispelable As System.UInt32 = Nothing
    Public spellId As System.UInt32 = Nothing
    Public effectId As System.UInt32 = Nothing
    Public parentBoostUid As System.UInt32 = Nothing
End Class
