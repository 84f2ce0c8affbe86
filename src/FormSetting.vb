''' <summary>
''' Settings dialog for the output format and Excel sheet option. On load, the stored codes check
''' the matching radio buttons, and their CheckedChanged handlers put the codes in the Tag of
''' GroupBox1 and PanelExcel. The OK button pushes those Tags through their data bindings and saves.
''' Cancel reloads the stored settings, and Default resets them after confirmation.
''' </summary>
Public Class FormSetting

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Reload drops unsaved in-memory setting changes, so cancelling leaves the stored values
        ' unchanged.
        My.Settings.Reload()
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A Tag raises no change event, so the chosen format and sheet choice are written back here.
        GroupBox1.DataBindings("Tag").WriteValue()
        PanelExcel.DataBindings("Tag").WriteValue()
        ' Save runs after both WriteValue calls; saving first would store the old Tag values.
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub RadioFormat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioExcel.CheckedChanged, RadioTXT.CheckedChanged, RadioHTML.CheckedChanged
        ' Sheet options apply only to Excel, so PanelExcel is enabled for code "1" and disabled
        ' for "2" and "3".
        If RadioExcel.Checked = True Then
            GroupBox1.Tag = "1"
            PanelExcel.Enabled = True
        ElseIf RadioTXT.Checked = True Then
            GroupBox1.Tag = "2"
            PanelExcel.Enabled = False
        ElseIf RadioHTML.Checked = True Then
            GroupBox1.Tag = "3"
            PanelExcel.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Setting Checked raises the CheckedChanged handlers, which fill the Tags. A stored code
    ''' outside the listed cases checks no button.
    ''' </summary>
    Private Sub FormSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '---------入力値の復元
        Select Case My.Settings.Format
            Case "1"
                RadioExcel.Checked = True
            Case "2"
                RadioTXT.Checked = True
            Case "3"
                RadioHTML.Checked = True
        End Select

        Select Case My.Settings.SaveType
            Case "1"
                RadioALLSheet.Checked = True
            Case "2"
                RadioSepSheet.Checked = True
        End Select
    End Sub

    Private Sub RadioALLSheet_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioALLSheet.CheckedChanged, RadioSepSheet.CheckedChanged
        If RadioALLSheet.Checked = True Then
            ' RadioALLSheet maps to "1" and RadioSepSheet to "2"; PanelExcel.Tag keeps this code
            ' even while the panel is disabled.
            PanelExcel.Tag = "1"
        ElseIf RadioSepSheet.Checked = True Then
            PanelExcel.Tag = "2"
        End If
    End Sub

    Private Sub ButtonDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDefault.Click
        If MessageBox.Show("全ての設定(出力設定・列の表示設定)を初期状態に戻します。よろしいですか？", _
                           "NC Report", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            ' Reset restores every setting in My.Settings, not only the ones on this form.
            My.Settings.Reset()
            Me.Close()
        End If

    End Sub
End Class
