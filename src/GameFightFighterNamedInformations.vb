Imports MoonSharp.Interpreter

''' <summary>
''' Lets MoonSharp treat instances as user data, so Lua scripts can read and set the public fields
''' once the type is registered.
''' </summary>
<MoonSharpUserData>
Public Class GameFightFighterNamedInformations
    Inherits GameFightFighterInformations

    ''' <summary>
    ''' Sets none of the named fields: name is Nothing, status keeps its default, leagueId and
    ''' ladderPosition are 0, and hiddenInPrefight is False.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' Only the named fields are set; inherited fighter fields stay at defaults, and name may be
    ''' Nothing.
    ''' </summary>
    Public Sub New(ByVal arg_name As String, ByVal arg_status As PlayerStatus, ByVal arg_leagueId As Integer, ByVal arg_ladderPosition As Integer, ByVal arg_hiddenInPrefight As Boolean)
        MyBase.New()
        name = arg_name
        status = arg_status
        leagueId = arg_leagueId
        ladderPosition = arg_ladderPosition
        hiddenInPrefight = arg_hiddenInPrefight
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    ''' <summary>
    ''' Public fields with no setters or checks, so scripts or callers may overwrite any of them
    ''' after construction.
    ''' </summary>
    Public name As String
    Public status As PlayerStatus
    Public leagueId As Integer
    Public ladderPosition As Integer
    Public hiddenInPrefight As Boolean
End Class
