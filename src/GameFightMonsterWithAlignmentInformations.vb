' Adds alignment data to a monster. The base constructor runs with no arguments, so
' creatureGenericId, creatureGrade and creatureLevel stay 0 until set.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameFightMonsterWithAlignmentInformations
    Inherits GameFightMonsterInformations

    Public Sub New()
        MyBase.New()
    End Sub
    Public Sub New(ByVal arg_alignmentInfos As ActorAlignmentInformations)
        MyBase.New()
        alignmentInfos = arg_alignmentInfos
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    ''' <summary>
    ''' Stored by reference; Nothing by default.
    ''' </summary>
    Public alignmentInfos As ActorAlignmentInformations
End Class
