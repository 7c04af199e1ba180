' Describes one spawn entry: a team id, a live flag, and an untyped informations payload. All
' three are copied in by the full constructor.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameContextBasicSpawnInformation
    Inherits NetworkType

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_teamId As UInteger, ByVal arg_alive As Boolean, ByVal arg_informations As Object)
        MyBase.New()
        teamId = arg_teamId
        alive = arg_alive
        informations = arg_informations
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    Public teamId As UInteger
    Public alive As Boolean
    ''' <summary>
    ''' Object, so any value is accepted unchecked; the parameterless constructor leaves it Nothing
    ''' and alive False.
    ''' </summary>
    Public informations As Object
End Class
