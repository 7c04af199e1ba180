' Compact fighter entry: an id, wave, level, breed, sex and alive flag. The full constructor
' copies all six after the NetworkType base, and subclasses build on it.
Imports MoonSharp.Interpreter

<MoonSharpUserData>
Public Class GameFightFighterLightInformations
    Inherits NetworkType

    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' Subclasses here call the parameterless form instead, so these six fields are not filled when
    ''' they are built.
    ''' </summary>
    Public Sub New(ByVal arg_id As Double, ByVal arg_wave As UInteger, ByVal arg_level As UInteger, ByVal arg_breed As Integer, ByVal arg_sex As Boolean, ByVal arg_alive As Boolean)
        MyBase.New()
        id = arg_id
        wave = arg_wave
        level = arg_level
        breed = arg_breed
        sex = arg_sex
        alive = arg_alive
    End Sub

    Public Overrides ReadOnly Property ProtocolID As Integer
        Get
            Return _ProtocolID
        End Get
    End Property
    Private _ProtocolID As Integer


    Public id As Double
    Public wave As UInteger
    Public level As UInteger
    Public breed As Integer
    Public sex As Boolean
    ''' <summary>
    ''' False under the parameterless constructor.
    ''' </summary>
    Public alive As Boolean
End Class
