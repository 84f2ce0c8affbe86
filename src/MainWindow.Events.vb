' Handles the main form's events: keeping the controls sized to the window, moving the tab control
' between a full-height view and a lower view beneath the provider, project and picture panels,
' and opening the settings dialogs. A file path given on the command line is loaded through
' OpenXML at startup and sets CimEstart, so that closing the form can delete that file and the
' picture file when the DeleteTemp setting is on. A tool XML file picked in a dialog is read into
' an XmlDocument. CreateToolTable then rebuilds DG2's columns from the ViewTool setting before
' GetToolValue fills them.
Imports System.Xml

Partial Public Class MainWindow
    Inherits System.Windows.Forms.Form

    Private Sub MainWindow_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
        ' Holds the form at no less than 800 by 700, the smallest size the fixed offsets below are
        ' laid out for.
        If Me.Width < 800 Then
            Me.Width = 800
        End If
        If Me.Height < 700 Then
            Me.Height = 700
        End If
        ' These offsets must stay the same as in ButtonUP_Click. At height 700, the up view gives
        ' TC 594 and the grids 569, and the down view gives TC 250 and the grids 225.
        If ButtonUP.Checked Then
            TC.Height = Me.Height - 106
            DG.Height = Me.Height - 131
            DG2.Height = Me.Height - 131
        Else
            TC.Height = Me.Height - 450
            DG.Height = Me.Height - 475
            DG2.Height = Me.Height - 475
        End If
        TC.Width = Me.Width - 22
        DG.Width = Me.Width - 30
        DG2.Width = Me.Width - 30
        TotalNCTime.Left = Me.Width - 213
        TotalNCTime.Top = Me.Height - 48
        ProviderInfo.Width = Me.Width - 502
        ProjectInfo.Width = Me.Width - 502
        PictureBox1.Left = Me.Width - 494
        ' Inner controls follow their group boxes. At width 800, ProviderInfo is 298 and
        ' ProviderInfo1 is 284, while ProjectInfo is 298 and each ProjectInfo1x is 203.
        ProviderInfo1.Width = ProviderInfo.Width - 14
        ProjectInfo11.Width = ProjectInfo.Width - 95
        ProjectInfo12.Width = ProjectInfo.Width - 95
        ProjectInfo13.Width = ProjectInfo.Width - 95
        ProjectInfo14.Width = ProjectInfo.Width - 95
        ProjectInfo15.Width = ProjectInfo.Width - 95
        ProjectInfo16.Width = ProjectInfo.Width - 95
    End Sub

    Private Sub ButtonUP_Click(sender As System.Object, e As System.EventArgs) Handles ButtonUP.Click
        ' When checked, TC moves up to 52 and the info panels and picture are hidden. When
        ' unchecked, TC sits at 396 below them.
        If ButtonUP.Checked Then
            TC.Top = 52
            TC.Height = Me.Height - 106
            DG.Height = Me.Height - 131
            DG2.Height = Me.Height - 131
            ProviderInfo.Visible = False
            ProjectInfo.Visible = False
            PictureBox1.Visible = False
        Else
            TC.Top = 396
            TC.Height = Me.Height - 450
            DG.Height = Me.Height - 475
            DG2.Height = Me.Height - 475
            ProviderInfo.Visible = True
            ProjectInfo.Visible = True
            PictureBox1.Visible = True
        End If
    End Sub

    Private Sub PictureBox1_DoubleClick(sender As Object, e As System.EventArgs) Handles PICTURE_IToolStripMenuItem.Click, PictureBox1.DoubleClick
        If OpenFileDialog2.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            Dim OldImage As Image = PictureBox1.Image
            PictureBox1.Image = Image.FromFile(OpenFileDialog2.FileName)
            ' The picture it replaces keeps its file locked until it is disposed.
            If OldImage IsNot Nothing Then OldImage.Dispose()
        End If
    End Sub

    Private Sub ButtonSetting_Click(sender As System.Object, e As System.EventArgs) Handles OPTION_OToolStripMenuItem.Click, ButtonSetting.Click
        FormSetting.ShowDialog()
    End Sub

    Private Sub ButtonTableSetting_Click(sender As Object, e As System.EventArgs) Handles COLUMN_CToolStripMenuItem.Click, ButtonTableSetting.Click
        ViewSetting.ShowDialog()
    End Sub

    Private Sub MainWindow_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Command() gives the whole argument string, which is used as one path. It is empty when
        ' the program starts without arguments.
        OpenFileDialog1.FileName = Command()
        If OpenFileDialog1.FileName <> "" Then
            ' FormClosed deletes files only when this flag is set, so files opened through the
            ' menu are never removed.
            CimEstart = True
            OpenXML(OpenFileDialog1.FileName)
        End If
    End Sub

    Private Sub MainWindow_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If My.Settings.DeleteTemp = True Then
            If CimEstart Then

                ' The image is released first so that the picture file is no longer held open when
                ' it is deleted below.
                If Not PictureBox1.Image Is Nothing Then
                    PictureBox1.Image.Dispose()
                    PictureBox1.Image = Nothing
                End If
                ' Deletion failures are ignored so that closing the window never raises an error.
                ' Each file has its own Try, so a failure on the report still deletes the picture.
                Try
                    ' Command is read again here, so the file deleted is the same path that was
                    ' loaded at startup.
                    My.Computer.FileSystem.DeleteFile(Command)
                Catch
                End Try
                Try
                    My.Computer.FileSystem.DeleteFile(cDir & "\" & cPicName)
                Catch
                End Try
            End If
        End If
    End Sub

    Private Sub ButtonToolSetting_Click(sender As System.Object, e As System.EventArgs) Handles ButtonToolSetting.Click, ToolSetting_IToolStripMenuItem.Click
        ToolViewSetting.ShowDialog()
    End Sub

    Private Sub OpenToolXML_Click(sender As System.Object, e As System.EventArgs) Handles OpenToolXML.Click, MenuOpenToolXML.Click
        If OpenFileDialog3.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            OpenTool(OpenFileDialog3.FileName)
        End If
    End Sub

    Friend Function OpenTool(ByVal OpenXMLFile As String) As Integer
        ' No Return is ever set, so the function yields 0 on every path, including these early
        ' exits.
        If OpenXMLFile = "" Then
            Exit Function
        End If
        If My.Computer.FileSystem.FileExists(OpenXMLFile) = False Then
            MessageBox.Show("指定されたファイルは存在しません" & Space(1) & OpenXMLFile, "NC Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End If
        Dim document As New XmlDocument
        ' With no resolver, Load does not fetch external resources such as DTDs that the file
        ' refers to.
        document.XmlResolver = Nothing
        Try
            document.Load(OpenXMLFile)
        Catch ex As Exception
            MessageBox.Show("指定ファイルはXMLファイルではありません", "NC Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try
        ' Selects the second tab, which holds DG2, before its contents are replaced.
        TC.SelectTab(1)
        CreateToolTable()
        GetToolValue(document)
        DG2.AutoResizeColumns()
    End Function

    Private Function CreateToolTable() As Integer
        Dim nowColumn As Integer
        DG2.Rows.Clear()
        ' Each comma-separated entry becomes one column header in the same order, so "A,B,C" gives
        ' three columns.
        Dim ViewColumn() As String = Split(My.Settings.ViewTool, ",")
        DG2.ColumnCount = ViewColumn.Length
        ' ValID is resized to one slot per column, and ReDim without Preserve discards its earlier
        ' values.
        ReDim ValID(DG2.ColumnCount - 1)
        For nowColumn = 0 To DG2.ColumnCount - 1
            DG2.Columns(nowColumn).HeaderText = ViewColumn(nowColumn)
            ' Sorting is turned off, so rows stay in the order they are added.
            DG2.Columns(nowColumn).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        Return 0
    End Function
End Class
