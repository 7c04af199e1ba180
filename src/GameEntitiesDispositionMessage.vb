Imports MoonSharp.Interpreter

''' <summary>
''' dispositions is kept by reference and may be empty or Nothing.
''' </summary>
<MoonSharpUserData>
Public Class GameEntitiesDispositionMessage
    Inherits NetworkMessage

    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' No check is made, so a message built from an empty list can be enumerated while one built
    ''' from Nothing cannot.
    ''' </summary>
    Public Sub New(ByVal arg_dispositions As List(Of IdentifiedEntityDispositionInformations))
        MyBase.New()
        dispositions = arg_dispositions
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    ''' <summary>
    ''' A public field, so MoonSharp scripts can read or replace the list directly.
    ''' </summary>
    Public dispositions As List(Of IdentifiedEntityDispositionInformations)
End Class
