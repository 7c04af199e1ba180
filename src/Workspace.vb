''' <summary>
''' Exposes a shared Instance that carries state, routing table, license guard and session record
''' fields.
''' </summary>
Public Class Workspace
    Public Shared ReadOnly Instance As Workspace
    Private state As ayu
    Private routing As RoutingTable
    Private guard As LicenseGuard
    Private session As SessionRecord
End Class
