''' <summary>
''' Clicks menus and year buttons on a form and checks the marks it shows and the lines Save writes
''' to data.txt, where each line holds a year and then twelve month fields with one digit per day.
''' Saving must leave other years' lines alone, and moving between years must load that year's
''' marks.
''' </summary>
Public Class MenuTests
    Inherits TempFolder

    <Fact>
    Public Sub SaveWritesTheShownYearAndKeepsOtherYears()
        Dim y As Integer = Today.Year
        IO.File.WriteAllText("data.txt", "2001|1")
        Dim f As Form1 = Start()
        Day(f, 1, 1).PerformClick()
        Day(f, 1, 1).PerformClick()
        Day(f, 12, 31).PerformClick()
        f.mnuSave.PerformClick()
        ' January 1 clicked twice reads 2 and December 31 clicked once reads 1, so January is 2
        ' plus 30 zeros and December is 30 zeros plus 1.
        Assert.Matches("^2001\|1\r\n" & y & "\|20{30}(\|0+){10}\|0{30}1$", IO.File.ReadAllText("data.txt"))
        f.Dispose()

        f = Start()
        Assert.Equal(2, Day(f, 1, 1).ImageIndex)
        Assert.Equal(1, Day(f, 12, 31).ImageIndex)
        Day(f, 1, 1).PerformClick()
        f.mnuSave.PerformClick()
        ' A third click on the reloaded mark gives 3, and the year's line is replaced rather than
        ' added a second time.
        Assert.Matches("^2001\|1\r\n" & y & "\|30{30}(\|0+){10}\|0{30}1$", IO.File.ReadAllText("data.txt"))
    End Sub

    <Fact>
    Public Sub NextAndPreviousYearShowThatYearsMarks()
        Dim y As Integer = Today.Year, iLeap As Integer = y + 1
        ' A leap year is needed because Button34 is expected to be visible there and hidden in the
        ' year after.
        Do Until Date.IsLeapYear(iLeap)
            iLeap += 1
        Loop
        IO.File.WriteAllText("data.txt", iLeap & "|3" & vbCrLf & y & "|01")
        Dim f As Form1 = Start()
        For i As Integer = y + 1 To iLeap
            f.btnNext.PerformClick()
        Next
        Assert.Equal(CStr(iLeap), f.lblYear.Text)
        Assert.True(f.Button34.Visible)
        Assert.Equal(3, Day(f, 1, 1).ImageIndex)
        Assert.Equal(0, Day(f, 1, 2).ImageIndex)
        Assert.Equal(Color.Transparent, Day(f, Today.Month, Today.Day).BackColor)

        f.mnuNextyear.PerformClick()
        Assert.False(f.Button34.Visible)
        Assert.Equal(0, Day(f, 1, 1).ImageIndex)

        f.btnPrevious.PerformClick()
        For i As Integer = y + 1 To iLeap
            f.mnuLastYear.PerformClick()
        Next
        Assert.Equal(CStr(y), f.lblYear.Text)
        Assert.Equal(1, Day(f, 1, 2).ImageIndex)
        ' Only the current year highlights today's button.
        Assert.Equal(Color.Orange, Day(f, Today.Month, Today.Day).BackColor)

        ' Browsing attaches no second Click handler.
        Day(f, 3, 3).PerformClick()
        Assert.Equal(1, Day(f, 3, 3).ImageIndex)
    End Sub

    <Fact>
    Public Sub ClearThenSaveStoresTheClearedYear()
        Dim f As Form1 = Start()
        Day(f, 1, 1).PerformClick()
        f.mnuClear.PerformClick()
        Assert.Equal(0, Day(f, 1, 1).ImageIndex)
        Assert.Equal("1", Day(f, 1, 1).Text)
        f.mnuSave.PerformClick()
        ' There was no earlier file, so only the cleared current year is written.
        Assert.Matches("^" & Today.Year & "(\|0+){12}$", IO.File.ReadAllText("data.txt"))
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim f As Form1 = Start()
        f.mnuExit.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
