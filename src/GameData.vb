' Holds a class-wide map of names to D2oData and a lock.
Imports System.Runtime.CompilerServices

Public Class GameData

    Friend Shared FileName_Data As Dictionary(Of String, D2oData)
    Private Shared CheckLock As New Object

End Class
