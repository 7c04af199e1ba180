Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameFightMinimalStatsPreparation
    Inherits GameFightMinimalStats

    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' Calls the base with no arguments, so every inherited stat starts at 0 or False and only
    ''' initiative is set.
    ''' </summary>
    Public Sub New(ByVal arg_initiative As UInteger)
        MyBase.New()
        initiative = arg_initiative
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    ''' <summary>
    ''' UInteger; 0 under the parameterless constructor.
    ''' </summary>
    Public initiative As UInteger
End Class
