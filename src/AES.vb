' Keeps five private Shared fields, so their values are class-wide rather than per instance.
Imports System
Imports System.Security.Cryptography

Public NotInheritable Class AES
    Private Shared _iterations As Int32
    Private Shared _keySize As Int32
    Private Shared _hash As String
    Private Shared _salt As String
    Private Shared _vector As String
End Class
