''' <summary>
''' Checks that ClassCommon day numbers run on across each year end from 2008 to 2030, that a
''' failing query throws instead of returning rows, and that WriteNumber keeps the last digits of a
''' large number.
''' </summary>
Public Class CommonTests
    <Fact>
    Public Sub DayNumbersRunOnAcrossEveryYearEnd()
        For yr As Integer = 2008 To 2030
            Assert.Equal(ClassCommon.CalDate(New Date(yr, 12, 31)) + 1, ClassCommon.CalDate(New Date(yr + 1, 1, 1)))
        Next
    End Sub

    <Fact>
    Public Sub AFailedQueryIsRaised()
        TestDb.Reset()
        Assert.ThrowsAny(Of Exception)(Function() ClassCommon.return_dt("select * from TblNoSuchTable"))
    End Sub

    <Fact>
    Public Sub LargeNumbersKeepTheirLowDigitsInWords()
        ' The 18-digit value still fits a Long, and the words must end with the trailing space
        ' after "Eight".
        Assert.EndsWith("Seventy Eight ", WriteNumber(987654321012345678))
    End Sub
End Class
