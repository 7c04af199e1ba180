''' <summary>
''' Holds a changeable stamp and hash state plus 32-bit counters keyed by name.
''' </summary>
Public Class SessionRecord
    Private stamp As Long
    Private hashState As HashState
    Private ReadOnly counters As Dictionary(Of String, UInteger)
End Class
