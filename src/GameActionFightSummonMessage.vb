' Announces fighters created by an action. actionId and sourceId go to the base message, and the
' list of GameFightFighterInformations entries is held here.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameActionFightSummonMessage
    Inherits AbstractGameActionMessage

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_actionId As Integer, ByVal arg_sourceId As Double, ByVal arg_summons As List(Of GameFightFighterInformations))
        MyBase.New(arg_actionId, arg_sourceId)
        summons = arg_summons
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    ''' <summary>
    ''' Because the element type is GameFightFighterInformations, subclasses such as
    ''' GameFightMonsterInformations can sit in the list too; the list is stored by reference.
    ''' </summary>
    Public summons As List(Of GameFightFighterInformations)
End Class
