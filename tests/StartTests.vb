''' <summary>
''' Opens the form with and without data.txt and checks that the marks load into the day buttons and
''' that clicking a day steps its mark.
''' </summary>
Public Class StartTests
    Inherits TempFolder

    <Fact>
    Public Sub StartShowsTheCurrentYearAndTheMarksOfDataTxt()
        Dim f As Form1 = Start()
        ' Starting without the file creates it empty.
        Assert.Equal("", IO.File.ReadAllText("data.txt"))
        Assert.Equal(CStr(Today.Year), f.lblYear.Text)
        Assert.Equal(Color.Orange, Day(f, Today.Month, Today.Day).BackColor)
        f.Dispose()

        ' January 1, 2 and 4 marked; the days and months past the line's end stay plain.
        IO.File.WriteAllText("data.txt", Today.Year & "|1203")
        f = Start()
        Assert.Equal(1, Day(f, 1, 1).ImageIndex)
        Assert.Equal("", Day(f, 1, 1).Text)
        Assert.Equal(3, Day(f, 1, 4).ImageIndex)
        ' A zero digit, or a day past the line's end, keeps its number as text.
        Assert.Equal("3", Day(f, 1, 3).Text)
        Assert.Equal("5", Day(f, 1, 5).Text)
        Assert.Equal(0, Day(f, 2, 1).ImageIndex)
    End Sub

    <Fact>
    Public Sub DayClickStepsTheMarkAndWrapsAfterTheLast()
        Dim b As Button = Day(Start(), 3, 10)
        b.PerformClick()
        Assert.Equal(1, b.ImageIndex)
        Assert.Equal("", b.Text)
        For i As Integer = 2 To 8
            b.PerformClick()
        Next
        ' Eight clicks go through marks 1 to 7 and wrap back to 0, which brings back the day
        ' number.
        Assert.Equal(0, b.ImageIndex)
        Assert.Equal("10", b.Text)
    End Sub
End Class
