''' <summary>
''' Two Shared fields, so every caller in the process reads and writes one ClientSame and one
''' botConnected value.
''' </summary>
Public Class FlashKey
    Public Shared ClientSame As String
    Public Shared botConnected As Integer
End Class
