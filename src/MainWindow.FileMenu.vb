' Handles the exit and save commands: exit closes the form, while save sets SaveFileDialog1's
' filter from My.Settings.Format ("1" Excel, "2" text, "3" HTML), shows it, and calls the matching
' save routine.
Partial Public Class MainWindow
    Inherits System.Windows.Forms.Form

    Private Sub EXIT_XToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EXIT_XToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub ButtonSaveFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSaveFile.Click, MenuSaveFile.Click
        ' Any Format value other than "1", "2" or "3" falls through, so no dialog appears and
        ' nothing is saved.
        Select Case My.Settings.Format
            Case "1"
                SaveFileDialog1.Filter = "Excelファイル(*.xls)|*.xls"
                ' The save routine runs only on OK, so cancelling the dialog skips the save.
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    SaveExcel()
                End If
            Case "2"
                SaveFileDialog1.Filter = "テキストファイル(*.txt)|*.txt"
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    SaveTXT()
                End If
            Case "3"
                SaveFileDialog1.Filter = "HTMLファイル(*.htm, *.html)|*.htm;*.html"
                If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    SaveHTML()
                End If
        End Select
    End Sub

End Class
