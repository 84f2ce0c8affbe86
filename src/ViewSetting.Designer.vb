<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewSetting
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListLeftItem = New System.Windows.Forms.ListBox()
        Me.ListRightItem = New System.Windows.Forms.ListBox()
        Me.ComboCategory = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ButtonAddItem = New System.Windows.Forms.Button()
        Me.ButtonDeleteItem = New System.Windows.Forms.Button()
        Me.ButtonUpItem = New System.Windows.Forms.Button()
        Me.ButtonDownItem = New System.Windows.Forms.Button()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ListLeftID = New System.Windows.Forms.ListBox()
        Me.ListRightID = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'ListLeftItem
        '
        Me.ListLeftItem.FormattingEnabled = True
        Me.ListLeftItem.ItemHeight = 12
        Me.ListLeftItem.Location = New System.Drawing.Point(12, 62)
        Me.ListLeftItem.Name = "ListLeftItem"
        Me.ListLeftItem.Size = New System.Drawing.Size(178, 184)
        Me.ListLeftItem.TabIndex = 0
        '
        'ListRightItem
        '
        Me.ListRightItem.FormattingEnabled = True
        Me.ListRightItem.ItemHeight = 12
        Me.ListRightItem.Location = New System.Drawing.Point(290, 62)
        Me.ListRightItem.Name = "ListRightItem"
        Me.ListRightItem.Size = New System.Drawing.Size(178, 184)
        Me.ListRightItem.TabIndex = 1
        '
        'ComboCategory
        '
        Me.ComboCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboCategory.FormattingEnabled = True
        Me.ComboCategory.Items.AddRange(New Object() {"アプローチとリトラクト", "安全共通点", "エントリ点と終了点", "加工パラメータ", "境界設定", "工具軌道", "工具とホルダ", "公差とオフセット", "高速加工", "最適化", "ジオメトリ", "ストック・シャンク・ホルダの管理", "手続きパラメータ", "電極加工", "補助輪郭作成", "レベル間加工", "レベル接続", "Z制限", "ドリルパラメータ"})
        Me.ComboCategory.Location = New System.Drawing.Point(12, 24)
        Me.ComboCategory.Name = "ComboCategory"
        Me.ComboCategory.Size = New System.Drawing.Size(178, 20)
        Me.ComboCategory.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 12)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "カテゴリ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "項目"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(288, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "表示する項目"
        '
        'ButtonAddItem
        '
        Me.ButtonAddItem.Location = New System.Drawing.Point(196, 133)
        Me.ButtonAddItem.Name = "ButtonAddItem"
        Me.ButtonAddItem.Size = New System.Drawing.Size(88, 27)
        Me.ButtonAddItem.TabIndex = 6
        Me.ButtonAddItem.Text = "項目追加 ->"
        Me.ButtonAddItem.UseVisualStyleBackColor = True
        '
        'ButtonDeleteItem
        '
        Me.ButtonDeleteItem.Location = New System.Drawing.Point(474, 81)
        Me.ButtonDeleteItem.Name = "ButtonDeleteItem"
        Me.ButtonDeleteItem.Size = New System.Drawing.Size(88, 27)
        Me.ButtonDeleteItem.TabIndex = 7
        Me.ButtonDeleteItem.Text = "<-項目削除"
        Me.ButtonDeleteItem.UseVisualStyleBackColor = True
        '
        'ButtonUpItem
        '
        Me.ButtonUpItem.Location = New System.Drawing.Point(474, 134)
        Me.ButtonUpItem.Name = "ButtonUpItem"
        Me.ButtonUpItem.Size = New System.Drawing.Size(88, 26)
        Me.ButtonUpItem.TabIndex = 8
        Me.ButtonUpItem.Text = "上へ"
        Me.ButtonUpItem.UseVisualStyleBackColor = True
        '
        'ButtonDownItem
        '
        Me.ButtonDownItem.Location = New System.Drawing.Point(474, 166)
        Me.ButtonDownItem.Name = "ButtonDownItem"
        Me.ButtonDownItem.Size = New System.Drawing.Size(88, 26)
        Me.ButtonDownItem.TabIndex = 9
        Me.ButtonDownItem.Text = "下へ"
        Me.ButtonDownItem.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(125, 272)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(88, 27)
        Me.ButtonOK.TabIndex = 10
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(329, 272)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(88, 27)
        Me.ButtonCancel.TabIndex = 11
        Me.ButtonCancel.Text = "キャンセル"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ListLeftID
        '
        Me.ListLeftID.FormattingEnabled = True
        Me.ListLeftID.ItemHeight = 12
        Me.ListLeftID.Location = New System.Drawing.Point(116, 62)
        Me.ListLeftID.Name = "ListLeftID"
        Me.ListLeftID.Size = New System.Drawing.Size(65, 184)
        Me.ListLeftID.TabIndex = 12
        Me.ListLeftID.Visible = False
        '
        'ListRightID
        '
        Me.ListRightID.FormattingEnabled = True
        Me.ListRightID.ItemHeight = 12
        Me.ListRightID.Location = New System.Drawing.Point(393, 62)
        Me.ListRightID.Name = "ListRightID"
        Me.ListRightID.Size = New System.Drawing.Size(65, 184)
        Me.ListRightID.TabIndex = 13
        Me.ListRightID.Visible = False
        '
        'ViewSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(571, 311)
        Me.Controls.Add(Me.ListRightID)
        Me.Controls.Add(Me.ListLeftID)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.ButtonDownItem)
        Me.Controls.Add(Me.ButtonUpItem)
        Me.Controls.Add(Me.ButtonDeleteItem)
        Me.Controls.Add(Me.ButtonAddItem)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboCategory)
        Me.Controls.Add(Me.ListRightItem)
        Me.Controls.Add(Me.ListLeftItem)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ViewSetting"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "手続き列の表示設定"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListLeftItem As System.Windows.Forms.ListBox
    Friend WithEvents ListRightItem As System.Windows.Forms.ListBox
    Friend WithEvents ComboCategory As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ButtonAddItem As System.Windows.Forms.Button
    Friend WithEvents ButtonDeleteItem As System.Windows.Forms.Button
    Friend WithEvents ButtonUpItem As System.Windows.Forms.Button
    Friend WithEvents ButtonDownItem As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ListLeftID As System.Windows.Forms.ListBox
    Friend WithEvents ListRightID As System.Windows.Forms.ListBox

End Class
