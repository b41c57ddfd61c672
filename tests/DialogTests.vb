Public Class DialogTests
    Inherits TempFolder

    ' Runs the click while a timer finds the dialog that it opens and answers it, as a user would.
    Private Shared Sub Answer(ByVal click As Action, ByVal answer As Action(Of Form))
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim d As Form = Nothing
                               For Each o As Form In Application.OpenForms
                                   If o.Modal Then d = o
                               Next
                               If d IsNot Nothing Then
                                   t.Stop()
                                   answer(d)
                               End If
                           End Sub
        t.Start()
        click()
        t.Dispose()
    End Sub

    ' Types the answer into the input box and presses OK.
    Private Shared Sub Type(ByVal d As Form, ByVal sAnswer As String)
        For Each c As Control In d.Controls
            If TypeOf c Is TextBox Then c.Text = sAnswer
        Next
        For Each c As Control In d.Controls
            If TypeOf c Is Button AndAlso c.Text = "OK" Then CType(c, Button).PerformClick()
        Next
    End Sub

    <Fact>
    Public Sub GoalDialogSetsTheGoalForTheNextStartAndAnEmptyAnswerKeepsIt()
        ' A goal left by an earlier run would hide a dialog that sets nothing.
        Global.calendar.My.MySettings.Default.Goal = ""
        Dim f As Form1 = Start()
        Answer(AddressOf f.btnEdit.PerformClick, Sub(d) Type(d, "Run every day"))
        Assert.Equal("Run every day", f.lblGoal.Text)
        Answer(AddressOf f.mnuGoal.PerformClick, Sub(d) Type(d, ""))
        Assert.Equal("Run every day", f.lblGoal.Text)
        f.Dispose()

        Global.calendar.My.MySettings.Default.Reload()
        Assert.Equal("Run every day", Start().lblGoal.Text)
    End Sub

    <Fact>
    Public Sub NewQuoteShowsALineOfQuotesTxtWithItsAuthor()
        Dim f As Form1 = Start()
        Dim sQuotes As String = "One|Ann|a" & vbCrLf & "Two|Bob|b" & vbCrLf & "Three|Cy|c" & vbCrLf
        IO.File.WriteAllText("quotes.txt", sQuotes)
        f.btnQuote.PerformClick()
        Assert.Contains(vbCrLf & f.lblQuote.Text & "|" & f.lblAuthor.Text & "|", vbCrLf & sQuotes)

        ' The last quote is shown too when no line break ends the file.
        IO.File.WriteAllText("quotes.txt", "One|Ann|a" & vbCrLf & "Two|Bob|b")
        For i As Integer = 1 To 50
            f.btnQuote.PerformClick()
            If f.lblQuote.Text = "Two" Then Exit For
        Next
        Assert.Equal("Two", f.lblQuote.Text)
    End Sub

    <Fact>
    Public Sub AboutShowsTheName()
        Dim f As Form1 = Start()
        Dim sText As String = Nothing
        Answer(AddressOf f.mnuAbout.PerformClick, Sub(d)
                                                      ' Mono's message box keeps its text in this field.
                                                      sText = d.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(d)
                                                      d.Close()
                                                  End Sub)
        Assert.StartsWith("calendar ", sText)
    End Sub
End Class
