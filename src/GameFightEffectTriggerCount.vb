' Counts how often one effect fired on one target. No constructor is declared, so VB supplies a
' parameterless one and the three fields are set directly.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameFightEffectTriggerCount
    Inherits NetworkType

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    Public effectId As UInteger
    Public targetId As Double
    Public count As UInteger
End Class
