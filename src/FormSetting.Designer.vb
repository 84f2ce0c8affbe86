<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSetting
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ButtonDefault = New System.Windows.Forms.Button()
        Me.CheckOpenFile = New System.Windows.Forms.CheckBox()
        Me.CheckDeleteTemp = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PanelExcel = New System.Windows.Forms.Panel()
        Me.RadioSepSheet = New System.Windows.Forms.RadioButton()
        Me.CheckOnlyTable = New System.Windows.Forms.CheckBox()
        Me.RadioALLSheet = New System.Windows.Forms.RadioButton()
        Me.RadioHTML = New System.Windows.Forms.RadioButton()
        Me.RadioTXT = New System.Windows.Forms.RadioButton()
        Me.RadioExcel = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        Me.PanelExcel.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(47, 273)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(79, 30)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(159, 271)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(79, 32)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "キャンセル"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ButtonDefault
        '
        Me.ButtonDefault.Location = New System.Drawing.Point(86, 239)
        Me.ButtonDefault.Name = "ButtonDefault"
        Me.ButtonDefault.Size = New System.Drawing.Size(177, 26)
        Me.ButtonDefault.TabIndex = 9
        Me.ButtonDefault.Text = "全ての設定を初期状態に戻す"
        Me.ButtonDefault.UseVisualStyleBackColor = True
        '
        'CheckOpenFile
        '
        Me.CheckOpenFile.AutoSize = True
        Me.CheckOpenFile.Checked = My.MySettings.Default.OpenFile
        Me.CheckOpenFile.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckOpenFile.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OpenFile", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckOpenFile.Location = New System.Drawing.Point(12, 215)
        Me.CheckOpenFile.Name = "CheckOpenFile"
        Me.CheckOpenFile.Size = New System.Drawing.Size(130, 16)
        Me.CheckOpenFile.TabIndex = 10
        Me.CheckOpenFile.Text = "保存後にファイルを開く"
        Me.CheckOpenFile.UseVisualStyleBackColor = True
        '
        'CheckDeleteTemp
        '
        Me.CheckDeleteTemp.AutoSize = True
        Me.CheckDeleteTemp.Checked = My.MySettings.Default.DeleteTemp
        Me.CheckDeleteTemp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckDeleteTemp.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "DeleteTemp", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckDeleteTemp.Location = New System.Drawing.Point(12, 193)
        Me.CheckDeleteTemp.Name = "CheckDeleteTemp"
        Me.CheckDeleteTemp.Size = New System.Drawing.Size(160, 16)
        Me.CheckDeleteTemp.TabIndex = 6
        Me.CheckDeleteTemp.Text = "終了時に一時ファイルを削除"
        Me.CheckDeleteTemp.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PanelExcel)
        Me.GroupBox1.Controls.Add(Me.RadioHTML)
        Me.GroupBox1.Controls.Add(Me.RadioTXT)
        Me.GroupBox1.Controls.Add(Me.RadioExcel)
        Me.GroupBox1.DataBindings.Add(New System.Windows.Forms.Binding("Tag", My.MySettings.Default, "Format", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(251, 166)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Tag = My.MySettings.Default.Format
        Me.GroupBox1.Text = "保存フォーマット"
        '
        'PanelExcel
        '
        Me.PanelExcel.Controls.Add(Me.RadioSepSheet)
        Me.PanelExcel.Controls.Add(Me.CheckOnlyTable)
        Me.PanelExcel.Controls.Add(Me.RadioALLSheet)
        Me.PanelExcel.DataBindings.Add(New System.Windows.Forms.Binding("Tag", My.MySettings.Default, "SaveType", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.PanelExcel.Location = New System.Drawing.Point(35, 46)
        Me.PanelExcel.Name = "PanelExcel"
        Me.PanelExcel.Size = New System.Drawing.Size(202, 70)
        Me.PanelExcel.TabIndex = 4
        Me.PanelExcel.Tag = My.MySettings.Default.SaveType
        '
        'RadioSepSheet
        '
        Me.RadioSepSheet.AutoSize = True
        Me.RadioSepSheet.Location = New System.Drawing.Point(3, 47)
        Me.RadioSepSheet.Name = "RadioSepSheet"
        Me.RadioSepSheet.Size = New System.Drawing.Size(167, 16)
        Me.RadioSepSheet.TabIndex = 3
        Me.RadioSepSheet.TabStop = True
        Me.RadioSepSheet.Text = "画像と表とシートを分けて保存"
        Me.RadioSepSheet.UseVisualStyleBackColor = True
        '
        'CheckOnlyTable
        '
        Me.CheckOnlyTable.AutoSize = True
        Me.CheckOnlyTable.Checked = My.MySettings.Default.OnlyTable
        Me.CheckOnlyTable.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "OnlyTable", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckOnlyTable.Location = New System.Drawing.Point(3, 3)
        Me.CheckOnlyTable.Name = "CheckOnlyTable"
        Me.CheckOnlyTable.Size = New System.Drawing.Size(81, 16)
        Me.CheckOnlyTable.TabIndex = 1
        Me.CheckOnlyTable.Text = "表のみ保存"
        Me.CheckOnlyTable.UseVisualStyleBackColor = True
        '
        'RadioALLSheet
        '
        Me.RadioALLSheet.AutoSize = True
        Me.RadioALLSheet.Checked = True
        Me.RadioALLSheet.Location = New System.Drawing.Point(3, 25)
        Me.RadioALLSheet.Name = "RadioALLSheet"
        Me.RadioALLSheet.Size = New System.Drawing.Size(161, 16)
        Me.RadioALLSheet.TabIndex = 2
        Me.RadioALLSheet.TabStop = True
        Me.RadioALLSheet.Text = "画像と表を同一シートに保存"
        Me.RadioALLSheet.UseVisualStyleBackColor = True
        '
        'RadioHTML
        '
        Me.RadioHTML.AutoSize = True
        Me.RadioHTML.Location = New System.Drawing.Point(18, 144)
        Me.RadioHTML.Name = "RadioHTML"
        Me.RadioHTML.Size = New System.Drawing.Size(53, 16)
        Me.RadioHTML.TabIndex = 5
        Me.RadioHTML.TabStop = True
        Me.RadioHTML.Text = "HTML"
        Me.RadioHTML.UseVisualStyleBackColor = True
        '
        'RadioTXT
        '
        Me.RadioTXT.AutoSize = True
        Me.RadioTXT.Location = New System.Drawing.Point(18, 122)
        Me.RadioTXT.Name = "RadioTXT"
        Me.RadioTXT.Size = New System.Drawing.Size(44, 16)
        Me.RadioTXT.TabIndex = 4
        Me.RadioTXT.TabStop = True
        Me.RadioTXT.Text = "TXT"
        Me.RadioTXT.UseVisualStyleBackColor = True
        '
        'RadioExcel
        '
        Me.RadioExcel.AutoSize = True
        Me.RadioExcel.Checked = True
        Me.RadioExcel.Location = New System.Drawing.Point(18, 24)
        Me.RadioExcel.Name = "RadioExcel"
        Me.RadioExcel.Size = New System.Drawing.Size(51, 16)
        Me.RadioExcel.TabIndex = 1
        Me.RadioExcel.TabStop = True
        Me.RadioExcel.Text = "Excel"
        Me.RadioExcel.UseVisualStyleBackColor = True
        '
        'FormSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(280, 315)
        Me.Controls.Add(Me.CheckOpenFile)
        Me.Controls.Add(Me.ButtonDefault)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CheckDeleteTemp)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormSetting"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "オプション設定"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PanelExcel.ResumeLayout(False)
        Me.PanelExcel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioHTML As System.Windows.Forms.RadioButton
    Friend WithEvents RadioTXT As System.Windows.Forms.RadioButton
    Friend WithEvents RadioExcel As System.Windows.Forms.RadioButton
    Friend WithEvents CheckDeleteTemp As System.Windows.Forms.CheckBox
    Friend WithEvents CheckOnlyTable As System.Windows.Forms.CheckBox
    Friend WithEvents RadioSepSheet As System.Windows.Forms.RadioButton
    Friend WithEvents RadioALLSheet As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PanelExcel As System.Windows.Forms.Panel
    Friend WithEvents ButtonDefault As System.Windows.Forms.Button
    Friend WithEvents CheckOpenFile As System.Windows.Forms.CheckBox
End Class
