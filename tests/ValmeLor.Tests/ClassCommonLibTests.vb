' Pins ClassCommonLib helpers: parsing day, month-name and year text into dates, rounding money
' halves away from zero, and splitting delimited text into counted, one-based parts.
Imports ValmeLor

Public Class ClassCommonLibTests

    <Fact>
    Public Sub ConvertStrToDate_ReadsEnglishMonthNames()
        Assert.Equal(New Date(3000, 1, 1), ClassCommonLib.ConvertStrToDate("1-Jan-3000"))
        Assert.Equal(New Date(1900, 1, 1), ClassCommonLib.ConvertStrToDate("01-jan-1900 00:00:00"))
    End Sub

    <Fact>
    Public Sub RndMoney_RoundsHalvesAwayFromZero()
        ' As a Double, 2.675 is held just below 2.675, yet 2.68 is expected, so halves round as
        ' written.
        Assert.Equal(0.13, ClassCommonLib.RndMoney(0.125))
        Assert.Equal(2.68, ClassCommonLib.RndMoney(2.675))
        Assert.Equal(-0.13D, ClassCommonLib.RndMoney(-0.125D))
    End Sub

    <Fact>
    Public Sub GetParam_CountsFromOneAndGivesEmptyPastTheLastPart()
        Assert.Equal(3, ClassCommonLib.GetParamCnt("F01,F02,F03", ","))
        Assert.Equal("F01", ClassCommonLib.GetParam("F01,F02,F03", ",", 1))
        Assert.Equal("", ClassCommonLib.GetParam("F01,F02,F03", ",", 4))
        Assert.Equal(0, ClassCommonLib.GetParamCnt("", ","))
    End Sub

End Class
