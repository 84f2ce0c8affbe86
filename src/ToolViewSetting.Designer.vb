<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ToolViewSetting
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
        Me.ListRightID = New System.Windows.Forms.ListBox
        Me.ListLeftID = New System.Windows.Forms.ListBox
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ButtonOK = New System.Windows.Forms.Button
        Me.ButtonDownItem = New System.Windows.Forms.Button
        Me.ButtonUpItem = New System.Windows.Forms.Button
        Me.ButtonDeleteItem = New System.Windows.Forms.Button
        Me.ButtonAddItem = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ListRightItem = New System.Windows.Forms.ListBox
        Me.ListLeftItem = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'ListRightID
        '
        Me.ListRightID.FormattingEnabled = True
        Me.ListRightID.ItemHeight = 12
        Me.ListRightID.Location = New System.Drawing.Point(393, 24)
        Me.ListRightID.Name = "ListRightID"
        Me.ListRightID.Size = New System.Drawing.Size(65, 184)
        Me.ListRightID.TabIndex = 25
        Me.ListRightID.Visible = False
        '
        'ListLeftID
        '
        Me.ListLeftID.FormattingEnabled = True
        Me.ListLeftID.ItemHeight = 12
        Me.ListLeftID.Location = New System.Drawing.Point(116, 24)
        Me.ListLeftID.Name = "ListLeftID"
        Me.ListLeftID.Size = New System.Drawing.Size(65, 184)
        Me.ListLeftID.TabIndex = 24
        Me.ListLeftID.Visible = False
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Location = New System.Drawing.Point(329, 234)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(88, 27)
        Me.ButtonCancel.TabIndex = 23
        Me.ButtonCancel.Text = "キャンセル"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(125, 234)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(88, 27)
        Me.ButtonOK.TabIndex = 22
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'ButtonDownItem
        '
        Me.ButtonDownItem.Location = New System.Drawing.Point(474, 128)
        Me.ButtonDownItem.Name = "ButtonDownItem"
        Me.ButtonDownItem.Size = New System.Drawing.Size(88, 26)
        Me.ButtonDownItem.TabIndex = 21
        Me.ButtonDownItem.Text = "下へ"
        Me.ButtonDownItem.UseVisualStyleBackColor = True
        '
        'ButtonUpItem
        '
        Me.ButtonUpItem.Location = New System.Drawing.Point(474, 96)
        Me.ButtonUpItem.Name = "ButtonUpItem"
        Me.ButtonUpItem.Size = New System.Drawing.Size(88, 26)
        Me.ButtonUpItem.TabIndex = 20
        Me.ButtonUpItem.Text = "上へ"
        Me.ButtonUpItem.UseVisualStyleBackColor = True
        '
        'ButtonDeleteItem
        '
        Me.ButtonDeleteItem.Location = New System.Drawing.Point(474, 43)
        Me.ButtonDeleteItem.Name = "ButtonDeleteItem"
        Me.ButtonDeleteItem.Size = New System.Drawing.Size(88, 27)
        Me.ButtonDeleteItem.TabIndex = 19
        Me.ButtonDeleteItem.Text = "<-項目削除"
        Me.ButtonDeleteItem.UseVisualStyleBackColor = True
        '
        'ButtonAddItem
        '
        Me.ButtonAddItem.Location = New System.Drawing.Point(196, 95)
        Me.ButtonAddItem.Name = "ButtonAddItem"
        Me.ButtonAddItem.Size = New System.Drawing.Size(88, 27)
        Me.ButtonAddItem.TabIndex = 18
        Me.ButtonAddItem.Text = "項目追加 ->"
        Me.ButtonAddItem.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(288, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 12)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "表示する項目"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(29, 12)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "項目"
        '
        'ListRightItem
        '
        Me.ListRightItem.FormattingEnabled = True
        Me.ListRightItem.ItemHeight = 12
        Me.ListRightItem.Location = New System.Drawing.Point(290, 24)
        Me.ListRightItem.Name = "ListRightItem"
        Me.ListRightItem.Size = New System.Drawing.Size(178, 184)
        Me.ListRightItem.TabIndex = 15
        '
        'ListLeftItem
        '
        Me.ListLeftItem.FormattingEnabled = True
        Me.ListLeftItem.ItemHeight = 12
        Me.ListLeftItem.Items.AddRange(New Object() {"DZ送り(%)", "DZ送り開始", "Vc", "ｱﾌﾟﾛｰﾁ長さ", "ｱﾌﾟﾛｰﾁ半径", "ｴﾝﾄﾘ角度", "ｴﾝﾄﾘ送り(%)", "ｸｰﾗﾝﾄ", "ｹﾞｰｼﾞ長", "ｺｰﾅｰR", "ｺｰﾅｰ送り(%)", "ｻｲﾄﾞｽﾃｯﾌﾟ", "ｻｲﾄﾞ送り(%)", "ｼｬﾝｸID", "ｼｬﾝｸ円錐高さ", "ｼｬﾝｸﾞ下部径", "ｼｬﾝｸ上部径", "ｼｬﾝｸ全体高さ", "ｽﾋﾟﾝﾄﾞﾙ円錐高さ", "ｽﾋﾟﾝﾄﾞﾙ下部径", "ｽﾋﾟﾝﾄﾞﾙ上部径", "ｽﾋﾟﾝﾄﾞﾙ全体高さ", "ﾀﾞｳﾝｽﾃｯﾌﾟ", "ﾀﾞｳﾝ送り(%)", "ﾃｰﾊﾟ角度", "ﾌﾟﾗﾝｼﾞｻｲｽﾞ", "ﾌﾟﾗﾝｼﾞ送り(%)", "ﾎﾙﾀﾞ円錐高さ#1", "ﾎﾙﾀﾞ円錐高さ#2", "ﾎﾙﾀﾞ円錐高さ#3", "ﾎﾙﾀﾞ円錐高さ#4", "ﾎﾙﾀﾞ下部径#1", "ﾎﾙﾀﾞ下部径#2", "ﾎﾙﾀﾞ下部径#3", "ﾎﾙﾀﾞ下部径#4", "ﾎﾙﾀﾞ上部径#1", "ﾎﾙﾀﾞ上部径#2", "ﾎﾙﾀﾞ上部径#3", "ﾎﾙﾀﾞ上部径#4", "ﾎﾙﾀﾞ全体高さ#1", "ﾎﾙﾀﾞ全体高さ#2", "ﾎﾙﾀﾞ全体高さ#3", "ﾎﾙﾀﾞ全体高さ#4", "ﾎﾙﾀﾞ番号", "加工方向", "回転数", "公差", "工具ｺﾒﾝﾄ", "工具ﾀｲﾌﾟ", "工具径", "工具寿命", "工具名", "止まり穴径", "主軸回転方向", "終了送り(%)", "刃数", "刃長", "切削方向", "切削方法", "接続", "先端", "先端角度", "前進ｽﾃｯﾌﾟ", "送り", "有効長"})
        Me.ListLeftItem.Location = New System.Drawing.Point(12, 24)
        Me.ListLeftItem.Name = "ListLeftItem"
        Me.ListLeftItem.Size = New System.Drawing.Size(178, 184)
        Me.ListLeftItem.TabIndex = 14
        '
        'ToolViewSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(569, 277)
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
        Me.Controls.Add(Me.ListRightItem)
        Me.Controls.Add(Me.ListLeftItem)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ToolViewSetting"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "工具列の表示設定"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListRightID As System.Windows.Forms.ListBox
    Friend WithEvents ListLeftID As System.Windows.Forms.ListBox
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
    Friend WithEvents ButtonDownItem As System.Windows.Forms.Button
    Friend WithEvents ButtonUpItem As System.Windows.Forms.Button
    Friend WithEvents ButtonDeleteItem As System.Windows.Forms.Button
    Friend WithEvents ButtonAddItem As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ListRightItem As System.Windows.Forms.ListBox
    Friend WithEvents ListLeftItem As System.Windows.Forms.ListBox
End Class
