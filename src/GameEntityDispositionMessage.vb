Imports MoonSharp.Interpreter

''' <summary>
''' Carries one disposition; the list form is GameEntitiesDispositionMessage.
''' </summary>
<MoonSharpUserData>
Public Class GameEntityDispositionMessage
    Inherits NetworkMessage

    ''' <summary>
    ''' Leaves disposition as Nothing; only the one-argument overload sets it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_disposition As IdentifiedEntityDispositionInformations)
        MyBase.New()
        ' Assigned without validation, so passing Nothing gives the same state as the
        ' parameterless constructor.
        disposition = arg_disposition
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    ''' <summary>
    ''' A public field, reachable from MoonSharp scripts as well as through the constructors.
    ''' </summary>
    Public disposition As IdentifiedEntityDispositionInformations
End Class
