Imports MoonSharp.Interpreter

''' <summary>
''' Wraps a single movement; the parameterless form leaves it Nothing.
''' </summary>
<MoonSharpUserData>
Public Class GameContextMoveElementMessage
    Inherits NetworkMessage

    ''' <summary>
    ''' Leaves movement as Nothing until a caller or script assigns it, so readers must check it
    ''' before dereferencing.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_movement As EntityMovementInformations)
        MyBase.New()
        ' Assigned without a null check, so passing Nothing gives the same state as the
        ' parameterless constructor.
        movement = arg_movement
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer

    Private _isInitialized As Boolean = False

    Public movement As EntityMovementInformations
End Class
