' Describes one mark placed on the map. It records who placed it, their team, the spell and level
' behind it, the mark id and type, and its impact cell. It also keeps the list of
' GameActionMarkedCell entries it covers and whether it is active. The full constructor calls the
' NetworkType base, then copies every argument into the matching public field.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameActionMark
    Inherits NetworkType

    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' Nine positional arguments, several of the same Integer type, so swapped markId, markType or
    ''' markimpactCell values compile without complaint.
    ''' </summary>
    Public Sub New(ByVal arg_markAuthorId As Double, ByVal arg_markTeamId As UInteger, ByVal arg_markSpellId As UInteger, ByVal arg_markSpellLevel As Integer, ByVal arg_markId As Integer, ByVal arg_markType As Integer, ByVal arg_markimpactCell As Integer, ByVal arg_cells As List(Of GameActionMarkedCell), ByVal arg_active As Boolean)
        MyBase.New()
        markAuthorId = arg_markAuthorId
        markTeamId = arg_markTeamId
        markSpellId = arg_markSpellId
        markSpellLevel = arg_markSpellLevel
        markId = arg_markId
        markType = arg_markType
        markimpactCell = arg_markimpactCell
        cells = arg_cells
        active = arg_active
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    Public markAuthorId As Double
    Public markTeamId As UInteger
    Public markSpellId As UInteger
    Public markSpellLevel As Integer
    Public markId As Integer
    Public markType As Integer
    Public markimpactCell As Integer
    ''' <summary>
    ''' Stored by reference, not copied; each element gives one cell with its own zone size, color
    ''' and type.
    ''' </summary>
    Public cells As List(Of GameActionMarkedCell)
    ''' <summary>
    ''' Under the parameterless constructor this starts False and cells starts Nothing.
    ''' </summary>
    Public active As Boolean
End Class
