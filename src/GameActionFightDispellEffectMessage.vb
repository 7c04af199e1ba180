Imports MoonSharp.Interpreter
Imports System

<Global.MoonSharp.Interpreter.MoonSharpUserDataAttribute()>
Public Class GameActionFightDispellEffectMessage
    Inherits GameActionFightDispellMessage

    ''' <summary>
    ''' Leaves boostUID and the inherited fields at their zero defaults.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' The Integer arg_boostUID is converted on assignment to the UInteger boostUID field.
    ''' </summary>
    Public Sub New(ByVal arg_actionId As Integer, ByVal arg_sourceId As Double, ByVal arg_targetId As Double, ByVal arg_boostUID As Integer)
        ' The base constructor runs first; actionId, sourceId and targetId are not declared here,
        ' so they are inherited members.
        MyBase.New()
        actionId = arg_actionId
        sourceId = arg_sourceId
        targetId = arg_targetId
        boostUID = arg_boostUID
    End Sub

    <DebuggerBrowsable(DebuggerBrowsableState.Never)>
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean

    ''' <summary>
    ''' targetId and verboseCast come from GameActionFightDispellMessage, so this adds only
    ''' boostUID.
    ''' </summary>
    Public boostUID As UInteger
End Class
