''' <summary>
''' Plain class of eleven public Integer fields, each zero by default, with no base class and no
''' MoonSharp attribute.
''' </summary>
Public Class Fixture
    Public Alpha As Integer
    Public BlueMultiplier As Integer
    Public FixtureId As Integer
    Public GreenMultiplier As Integer
    Public Hue As Integer
    Public OffsetX As Integer
    Public OffsetY As Integer
    Public RedMultiplier As Integer
    Public Rotation As Integer
    Public xScale As Integer
    Public yScale As Integer
End Class
