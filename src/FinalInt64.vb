''' <summary>
''' Holds two unsigned 32-bit fields, Low and High, with no code here that joins them.
''' </summary>
Public Class FinalInt64
    Public Low As UInteger
    Public High As UInteger

End Class
