Imports System.IO
Imports System.Reflection

' The forms and My.Settings are shared by every test, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Closes each message box the program shows while a test runs, keeping its text, and answers
''' with Answer. Its timer ticks in the message box's own loop, on the test's thread.
''' </summary>
Friend Class MessageBoxes
    Implements IDisposable

    Friend ReadOnly Texts As New List(Of String)
    Friend Answer As DialogResult = DialogResult.OK
    Private WithEvents Ticker As New Timer With {.Interval = 50}

    Friend Sub New()
        Ticker.Start()
    End Sub

    Private Sub Ticker_Tick(sender As Object, e As EventArgs) Handles Ticker.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing AndAlso f.Visible Then
                Texts.Add(text.GetValue(f))
                f.DialogResult = Answer
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub
End Class

Friend Module Fixture

    ''' <summary>
    ''' A new folder with a copy of the examples, the report's folder id (30000) pointing at it.
    ''' </summary>
    Friend Function ExampleFolder() As String
        Dim dir = Path.Combine(Path.GetTempPath(), "ncreport-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        For Each f In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "examples"))
            File.Copy(f, Path.Combine(dir, Path.GetFileName(f)))
        Next
        Dim report = Path.Combine(dir, "report.xml")
        File.WriteAllText(report, File.ReadAllText(report).Replace("<Value Value="".""/>", "<Value Value=""" & dir & """/>"))
        Return dir
    End Function

    ''' <summary>
    ''' Resets the settings, shows the program's main window, runs the test's job on it and closes
    ''' it. Its Load opens Command(), here the test host's arguments, and the message box that
    ''' follows is closed.
    ''' </summary>
    Friend Sub WithMainWindow(ByVal job As Action(Of NC_Report.MainWindow, MessageBoxes))
        Using boxes As New MessageBoxes
            NC_Report.My.MySettings.Default.Reset()
            Dim w = NC_Report.My.MyProject.Forms.MainWindow
            w.Show()
            Application.DoEvents()
            boxes.Texts.Clear()
            Try
                job(w, boxes)
            Finally
                w.Close()
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The text of every cell of a grid, a row a line, cells joined by "|".
    ''' </summary>
    Friend Function Cells(ByVal grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) CStr(c.Value)))).ToArray()
    End Function

    ''' <summary>
    ''' Calls one of the main window's own private jobs, such as SaveTXT.
    ''' </summary>
    Friend Sub Run(ByVal w As NC_Report.MainWindow, ByVal job As String)
        GetType(NC_Report.MainWindow).GetMethod(job, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(w, Nothing)
    End Sub

End Module
