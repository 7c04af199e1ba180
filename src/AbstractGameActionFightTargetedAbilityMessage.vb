Imports System
Imports Snowbot.ExtensionMethods

''' <summary>
''' Lets MoonSharp Lua scripts reach instances of this class as userdata.
''' </summary>
<MoonSharp.Interpreter.MoonSharpUserData()> _
Public Class AbstractGameActionFightTargetedAbilityMessage
    Inherits AbstractGameActionMessage

    ''' <summary>
    ''' Leaves every field at its zero or False default.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_actionId As Integer, ByVal arg_sourceId As Double, ByVal arg_targetId As Double, ByVal arg_destinationCellId As Integer, ByVal arg_critical As SByte, ByVal arg_silentCast As Boolean)
        ' Action and source ids go to the base constructor, and only four fields are set here, so
        ' verboseCast stays False.
        MyBase.New(arg_actionId, arg_sourceId)
        targetId = arg_targetId
        destinationCellId = arg_destinationCellId
        critical = arg_critical
        silentCast = arg_silentCast
    End Sub

    ''' <summary>
    ''' Overrides the base ProtocolID, so a base-typed reference reads this same value.
    ''' </summary>
    Public Overrides ReadOnly Property ProtocolID() As Integer

    Private _isInitialized As Boolean

    ''' <summary>
    ''' Assigning Nothing to a value type gives its default, so these fields start at zero or False.
    ''' </summary>
    Public targetId As Double = Nothing
    Public destinationCellId As Integer = Nothing
    Public critical As System.UInt32 = Nothing
    Public silentCast As Boolean = Nothing
    Public verboseCast As Boolean = Nothing
End Class
