' Adds level, alignment, breed and sex to a named fighter. The full constructor calls the base
' with no arguments, so inherited fields keep their defaults and must be set separately.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameFightCharacterInformations
    Inherits GameFightFighterNamedInformations

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_level As UInteger, ByVal arg_alignmentInfos As ActorAlignmentInformations, ByVal arg_breed As Integer, ByVal arg_sex As Boolean)
        MyBase.New()
        level = arg_level
        alignmentInfos = arg_alignmentInfos
        breed = arg_breed
        sex = arg_sex
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    Public level As UInteger
    Public alignmentInfos As ActorAlignmentInformations
    Public breed As Integer
    ''' <summary>
    ''' Boolean, so only two values are possible.
    ''' </summary>
    Public sex As Boolean
End Class
