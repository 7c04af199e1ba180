' Describes one cell inside a mark's cell list. It keeps the cell id along with a zone size, color
' and type, all set by the full constructor after the NetworkType base runs.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameActionMarkedCell
    Inherits NetworkType

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_cellId As UInteger, ByVal arg_zoneSize As Integer, ByVal arg_cellColor As Integer, ByVal arg_cellsType As Integer)
        MyBase.New()
        cellId = arg_cellId
        zoneSize = arg_zoneSize
        cellColor = arg_cellColor
        cellsType = arg_cellsType
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    ''' <summary>
    ''' UInteger, unlike the Integer fields below, so cell ids are zero or more.
    ''' </summary>
    Public cellId As UInteger
    Public zoneSize As Integer
    Public cellColor As Integer
    ''' <summary>
    ''' Plain Integers with no range check; stored exactly as passed.
    ''' </summary>
    Public cellsType As Integer
End Class
