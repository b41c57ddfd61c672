' The tests share one working folder and the forms of one thread, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test runs in a new temporary folder, where the program reads and writes its files.
Public MustInherit Class TempFolder
    Implements IDisposable

    Private ReadOnly sOldDir As String = IO.Directory.GetCurrentDirectory()
    Private ReadOnly sDir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Protected Sub New()
        IO.Directory.CreateDirectory(sDir)
        IO.Directory.SetCurrentDirectory(sDir)
    End Sub

    ' The form as My.Application creates it; Show runs Form1_Load.
    Protected Shared Function Start() As Form1
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    ' The day button found by the Tags that ClearScores and LoadScores read.
    Protected Shared Function Day(ByVal f As Form1, ByVal month As Integer, ByVal d As Integer) As Button
        For Each c As Control In f.pnlMain.Controls
            If TypeOf c Is Panel AndAlso c.Tag = month Then
                For Each b As Control In c.Controls
                    If TypeOf b Is Button AndAlso b.Tag = d Then Return b
                Next
            End If
        Next
        Return Nothing
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
            Application.OpenForms(i).Dispose()
        Next
        IO.Directory.SetCurrentDirectory(sOldDir)
        IO.Directory.Delete(sDir, True)
    End Sub
End Class
