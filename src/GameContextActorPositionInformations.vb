' Pairs an actor's contextual id with its disposition. Both are set by the full constructor after
' the NetworkType base runs.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameContextActorPositionInformations
    Inherits NetworkType

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_contextualId As Double, ByVal arg_disposition As Object)
        MyBase.New()
        contextualId = arg_contextualId
        disposition = arg_disposition
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    Public contextualId As Double
    ''' <summary>
    ''' Typed Object, so any value or Nothing is accepted without a type check; readers must test
    ''' its runtime type.
    ''' </summary>
    Public disposition As Object
End Class
