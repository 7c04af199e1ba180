''' <summary>
''' Pairs a fixed stamp, hash state and seed with a map from 32-bit keys to 32-bit values.
''' </summary>
Public Class RoutingTable
    Private ReadOnly stamp As Long
    Private ReadOnly hashState As HashState
    Private ReadOnly routes As Dictionary(Of UInteger, UInteger)
    Private ReadOnly seed As UInteger
End Class
