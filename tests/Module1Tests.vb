''' <summary>
''' Module1's conversions, hex check and resistance formula.
''' </summary>
Public Class Module1Tests
    <Fact>
    Public Sub MonitorsMaskTheLowBitsOfTheLowerByte()
        ' MonToDec keeps bits 4-7 of Lower, MonToDec2 bits 1-7 (the examples in their comments).
        Assert.Equal(496.0, MonToDec(1, &HFF))
        ' 1 x 256 + F0h = 496, and 1 x 256 + FEh = 510.
        Assert.Equal(510.0, MonToDec2(1, &HFF))
        Assert.Equal(&H1980, CInt(MonToDec(&H19, &H8F)))
    End Sub

    <Fact>
    Public Sub BinaryConversionsRoundTripBelowAndAbove256()
        ' Bits run least significant first: 1 + 4 = 5, and dectobinary pads 5 to eight bits.
        Assert.Equal(5.0, binarytodec({1, 0, 1}))
        Assert.Equal({1, 0, 1, 0, 0, 0, 0, 0}, dectobinary(5))
        Dim big() As Integer = dectobinary(300)
        ' 300 needs more than eight bits, so it comes back as sixteen.
        Assert.Equal(16, big.Length)
        Assert.Equal(300.0, binarytodec(big))
        Assert.Equal(3, CutTo2({1, 1, 1, 0}))
    End Sub

    <Fact>
    Public Sub CheckvalueTakesHexInBothCasesOnly()
        Assert.Equal("aF09", checkvalue("aF09"))
        ' A character that is not hex, or empty text, gives 00.
        Assert.Equal("00", checkvalue("1G"))
        Assert.Equal("00", checkvalue(""))
    End Sub

    <Fact>
    Public Sub CalRValAppliesItsTemperatureTerms()
        Dim rconst() As Double = {500, 0, 0, 400, 600, 0, 0, 0}
        Assert.Equal(15.0680475, CalRVal(10, rconst, 25), 9)
        ' 10 degrees above 25: r12 = 500 * (1 + 0.01 * 10 + 0.001 * 100), R20 = 1000 * (1 + 0.002 * 10).
        rconst = {500, 0.01, 0.001, 400, 600, 0.002, 0, 0}
        Assert.Equal((14.5680475 * 1020 + 600) / 1000, CalRVal(10, rconst, 35), 9)
    End Sub
End Class
