Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button318 As System.Windows.Forms.Button
    Friend WithEvents Button319 As System.Windows.Forms.Button
    Friend WithEvents Button320 As System.Windows.Forms.Button
    Friend WithEvents Button321 As System.Windows.Forms.Button
    Friend WithEvents Button322 As System.Windows.Forms.Button
    Friend WithEvents Button323 As System.Windows.Forms.Button
    Friend WithEvents Button324 As System.Windows.Forms.Button
    Friend WithEvents Button325 As System.Windows.Forms.Button
    Friend WithEvents Button326 As System.Windows.Forms.Button
    Friend WithEvents Button327 As System.Windows.Forms.Button
    Friend WithEvents Button328 As System.Windows.Forms.Button
    Friend WithEvents Button329 As System.Windows.Forms.Button
    Friend WithEvents Button330 As System.Windows.Forms.Button
    Friend WithEvents Button331 As System.Windows.Forms.Button
    Friend WithEvents Button332 As System.Windows.Forms.Button
    Friend WithEvents Button333 As System.Windows.Forms.Button
    Friend WithEvents Button334 As System.Windows.Forms.Button
    Friend WithEvents Button335 As System.Windows.Forms.Button
    Friend WithEvents Button336 As System.Windows.Forms.Button
    Friend WithEvents Button337 As System.Windows.Forms.Button
    Friend WithEvents Button338 As System.Windows.Forms.Button
    Friend WithEvents Button339 As System.Windows.Forms.Button
    Friend WithEvents lblNov As System.Windows.Forms.Label
    Friend WithEvents mnuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGoal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnPrevious As System.Windows.Forms.Button
    Friend WithEvents btnQuote As System.Windows.Forms.Button
    Friend WithEvents tmr As System.Windows.Forms.Timer
    Friend WithEvents btnAbout As System.Windows.Forms.Button

    Dim sDefaultGoal

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        If Not IO.File.Exists("data.txt") Then
            IO.File.CreateText("data.txt").Close()

            Application.DoEvents()
        End If

        Me.Text = Application.ProductName & " - " & Today().ToLongDateString

        lblGoal.Text = My.Settings.Goal
        If Len(lblGoal.Text) = 0 Then
            lblGoal.Text = sDefaultGoal
        End If

        GetQuote()

        lblYear.Text = DateAndTime.Year(Now)

        tmr.Enabled = LoadScores(True) = 0
    End Sub

    Private Sub GetQuote()
        'read stuff from local right now

        If Not IO.File.Exists("quotes.txt") Then
            Exit Sub
        End If

        Dim r As New Random
        Dim t As IO.TextReader = IO.File.OpenText("quotes.txt")
        ' Line breaks that end the file leave no empty entry to pick.
        Dim aQuotes() As String = Split(t.ReadToEnd.TrimEnd(ControlChars.Cr, ControlChars.Lf), vbCrLf)
        t.Close()

        ' Random.Next excludes its upper bound, so UBound + 1 lets every line be picked.
        Dim sQuote As String = aQuotes(r.Next(0, UBound(aQuotes) + 1))
        ' Each quote line needs at least three "|" fields (text, author, tag), or the indexing
        ' below throws.
        Dim aQuoteData As String() = Split(sQuote, "|")

        lblQuote.Text = aQuoteData(0)
        lblQuote.Tag = aQuoteData(2)
        lblAuthor.Text = aQuoteData(1)
        lblAuthor.Tag = aQuoteData(2)

        If lblQuote.Text.Length > 140 Then
            lblQuote.TextAlign = ContentAlignment.MiddleLeft
        Else
            lblQuote.TextAlign = ContentAlignment.MiddleRight
        End If
    End Sub

    Private Sub ClearScores(Optional ByVal pInit As Boolean = False)
        ' The leap-day button is shown only when the displayed year is a leap year.
        Button34.Visible = Date.IsLeapYear(lblYear.Text)

        ' Today is highlighted only while the current year is displayed.
        Dim blYearMatches As Boolean = Today.Year = lblYear.Text
        Dim bMonthMatches As Boolean = False, bDayMatches As Boolean = False

        For Each c As Control In pnlMain.Controls
            If TypeOf (c) Is Panel Then
                ' The panel Tag holds the month number and the button Tag holds the day number;
                ' both loaders rely on this.
                bMonthMatches = (c.Tag = Today.Month)
                For Each b As Control In c.Controls
                    If TypeOf (b) Is Button Then
                        'main calendar
                        bDayMatches = (b.Tag = Today.Day)

                        b.Text = b.Tag
                        CType(b, Button).ImageIndex = 0
                        If pInit Then
                            ' The handler is attached only on the initial load, so later reloads
                            ' do not add a second Click handler per button.
                            AddHandler b.Click, AddressOf Button1_Click
                        End If

                        If blYearMatches AndAlso bMonthMatches AndAlso bDayMatches Then
                            b.BackColor = Color.Orange
                        Else
                            b.BackColor = Color.Transparent
                        End If
                    End If
                Next
            End If
        Next
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim b As Button = CType(sender, Button)

        ' Day marks are images 0 to 7; the images after them belong to the toolbar.
        b.ImageIndex = (b.ImageIndex + 1) Mod 8
        If b.ImageIndex <> 0 Then
            b.Text = vbNullString
        Else
            b.Text = b.Tag
        End If
    End Sub

    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        ' The shown year as LoadScores reads it: the year, then per month a "|" and one digit per day.
        Dim aMonth(12) As String
        aMonth(0) = lblYear.Text
        For Each c As Control In pnlMain.Controls
            If TypeOf c Is Panel Then
                Dim aDay(31) As String
                For Each b As Control In c.Controls
                    If TypeOf (b) Is Button Then
                        aDay(b.Tag) = CType(b, Button).ImageIndex
                    End If
                Next
                aMonth(c.Tag) = Join(aDay, "")
            End If
        Next

        ' The first line of the year is replaced, as LoadScores reads only that one; other years stay.
        Dim sYearLine As String = Join(aMonth, "|")
        Dim sAll As String = IO.File.ReadAllText("data.txt")
        Dim aLine As String() = Split(sAll, vbCrLf)
        Dim i As Integer = Array.FindIndex(aLine, Function(sLine As String) sLine.StartsWith(lblYear.Text))
        If i >= 0 Then
            aLine(i) = sYearLine
            sAll = Join(aLine, vbCrLf)
        ElseIf Len(sAll) = 0 Then
            sAll = sYearLine
        Else
            sAll &= vbCrLf & sYearLine
        End If
        IO.File.WriteAllText("data.txt", sAll)
    End Sub

    Private Sub mnuNextyear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNextyear.Click, btnNext.Click
        lblYear.Text = CInt(lblYear.Text) + 1
        LoadScores()
    End Sub

    Private Sub mnuLastYear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLastYear.Click, btnPrevious.Click
        lblYear.Text = CInt(lblYear.Text) - 1
        LoadScores()
    End Sub

    Private Sub mnuClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClear.Click
        ClearScores()
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click, mnuGoal.Click, lblGoal.Click
        Dim sGoal As String = InputBox("Goal Statement", Application.ProductName, lblGoal.Text)
        ' An empty answer, or Cancel, keeps the goal.
        If Len(sGoal) <> 0 Then
            lblGoal.Text = sGoal
            My.Settings.Goal = sGoal
            My.Settings.Save()
        End If
    End Sub

    Private Sub btnQuote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuote.Click
        GetQuote()
    End Sub

    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click, mnuAbout.Click
        MsgBox(Application.ProductName & " " & Application.ProductVersion, MsgBoxStyle.Information)
    End Sub

    Private Function LoadScores(Optional ByVal pInit As Boolean = False) As Integer
        Dim result As Integer = 0, sMark As String = Nothing
        ' Clearing first resets days that the file no longer marks.
        ClearScores(pInit)

        'load from flat, (local?) file
        If Not IO.File.Exists("data.txt") Then
            Exit Function
        End If

        Dim t As IO.TextReader = IO.File.OpenText("data.txt")

        ' Only CRLF separates lines; a file saved with bare LF reads as one line.
        Dim aLine As String() = Split(t.ReadToEnd, vbCrLf)

        t.Close()

        For i As Integer = LBound(aLine) To UBound(aLine)
            ' Each year is one line: the year, then "|"-separated month fields indexed by month
            ' number, one digit per day. For example, "…|1101" in field 1 marks January 1, 2 and 4
            ' with image 1 and leaves January 3 at image 0.
            If aLine(i).StartsWith(lblYear.Text) Then
                Dim aMonth() As String = Split(aLine(i), "|")

                For Each c As Control In pnlMain.Controls
                    If TypeOf c Is Panel Then
                        For Each b As Control In c.Controls
                            If TypeOf (b) Is Button Then
                                ' Months missing from the line, or days past the end of a short
                                ' field, keep the cleared state set by ClearScores.
                                If c.Tag <= UBound(aMonth) AndAlso b.Tag - 1 < aMonth(c.Tag).Length Then
                                    sMark = aMonth(c.Tag)(b.Tag - 1)
                                Else
                                    sMark = Nothing
                                End If

                                If Len(sMark) <> 0 Then
                                    ' This counts every day with a stored digit, including zeros,
                                    ' so any saved entry for the year stops the timer.
                                    result += 1

                                    CType(b, Button).ImageIndex = CInt(sMark)
                                    If sMark <> 0 Then
                                        b.Text = vbNullString
                                    Else
                                        b.Text = b.Tag
                                    End If
                                End If
                            End If
                        Next
                    End If
                Next
                ' Only the first line starting with the year is used.
                Exit For
            End If
        Next

        Return result
    End Function

End Class
