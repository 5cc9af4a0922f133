''' <summary>
''' Checks CFloatToShortDPScale, which turns a Single into a Short plus a scale and back. A bigger
''' value gets a bigger scale: at scale 2, 3.14159 keeps three decimals (3142), and at scale 5, 1234
''' keeps none.
''' </summary>
Public Class ScaleTests

    <Theory>
    <InlineData(0.0005F, 0, 2)>
    <InlineData(3.14159F, 3142, 2)>
    <InlineData(10.0F, 1000, 3)>
    <InlineData(999.9F, 9999, 4)>
    <InlineData(1234.0F, 1234, 5)>
    <InlineData(123456.0F, 1235, 7)>
    <InlineData(-25.5F, -2550, 3)>
    Public Sub FloatTakesTheScaleOfItsRange(value As Single, shortValue As Short, scale As Short)
        Dim c As New CFloatToShortDPScale(value)
        Assert.Equal(shortValue, c.ShortValue)
        Assert.Equal(scale, c.DPScale)
    End Sub

    <Fact>
    Public Sub MinimumScaleDropsDigitsAndShortGivesBackTheValue()
        ' A minimum scale of 4 keeps one decimal of 3.142, giving 31.
        Dim c As New CFloatToShortDPScale(3.142F, 4S)
        Assert.Equal(31S, c.ShortValue)
        Assert.Equal(4S, c.DPScale)
        Assert.Equal(3.1F, New CFloatToShortDPScale(31S, 4S).FloatValue, 3)
    End Sub

End Class
