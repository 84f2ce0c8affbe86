Partial Class MainWindow
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainWindow))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FILE_FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuSelXML = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuOpenToolXML = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuSaveFile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.EXIT_XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TOOL_TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.COLUMN_CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolSetting_IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PICTURE_IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OPTION_OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProviderInfo = New System.Windows.Forms.GroupBox
        Me.ProviderInfo1 = New System.Windows.Forms.TextBox
        Me.ProjectInfo = New System.Windows.Forms.GroupBox
        Me.ProjectInfo6 = New System.Windows.Forms.TextBox
        Me.ProjectInfo5 = New System.Windows.Forms.TextBox
        Me.ProjectInfo4 = New System.Windows.Forms.TextBox
        Me.ProjectInfo3 = New System.Windows.Forms.TextBox
        Me.ProjectInfo2 = New System.Windows.Forms.TextBox
        Me.ProjectInfo1 = New System.Windows.Forms.TextBox
        Me.ProjectInfo16 = New System.Windows.Forms.TextBox
        Me.ProjectInfo15 = New System.Windows.Forms.TextBox
        Me.ProjectInfo14 = New System.Windows.Forms.TextBox
        Me.ProjectInfo13 = New System.Windows.Forms.TextBox
        Me.ProjectInfo12 = New System.Windows.Forms.TextBox
        Me.ProjectInfo11 = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.TotalNCTime = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ButtonSelXML = New System.Windows.Forms.ToolStripButton
        Me.OpenToolXML = New System.Windows.Forms.ToolStripButton
        Me.ButtonSaveFile = New System.Windows.Forms.ToolStripButton
        Me.ButtonPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonUP = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ButtonTableSetting = New System.Windows.Forms.ToolStripButton
        Me.ButtonToolSetting = New System.Windows.Forms.ToolStripButton
        Me.ButtonSetting = New System.Windows.Forms.ToolStripButton
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog
        Me.TC = New System.Windows.Forms.TabControl
        Me.TP1 = New System.Windows.Forms.TabPage
        Me.DG = New System.Windows.Forms.DataGridView
        Me.TP2 = New System.Windows.Forms.TabPage
        Me.DG2 = New System.Windows.Forms.DataGridView
        Me.OpenFileDialog3 = New System.Windows.Forms.OpenFileDialog
        Me.MenuStrip1.SuspendLayout()
        Me.ProviderInfo.SuspendLayout()
        Me.ProjectInfo.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.TC.SuspendLayout()
        Me.TP1.SuspendLayout()
        CType(Me.DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP2.SuspendLayout()
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FILE_FToolStripMenuItem, Me.TOOL_TToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(792, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FILE_FToolStripMenuItem
        '
        Me.FILE_FToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuSelXML, Me.MenuOpenToolXML, Me.ToolStripMenuItem2, Me.MenuSaveFile, Me.ToolStripMenuItem1, Me.EXIT_XToolStripMenuItem})
        Me.FILE_FToolStripMenuItem.Name = "FILE_FToolStripMenuItem"
        Me.FILE_FToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.FILE_FToolStripMenuItem.Text = "ファイル(&F)"
        '
        'MenuSelXML
        '
        Me.MenuSelXML.Name = "MenuSelXML"
        Me.MenuSelXML.Size = New System.Drawing.Size(209, 22)
        Me.MenuSelXML.Text = "手続きパラメータ読み込み(&O)"
        '
        'MenuOpenToolXML
        '
        Me.MenuOpenToolXML.Name = "MenuOpenToolXML"
        Me.MenuOpenToolXML.Size = New System.Drawing.Size(209, 22)
        Me.MenuOpenToolXML.Text = "工具パラメータ読み込み(&P)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(206, 6)
        '
        'MenuSaveFile
        '
        Me.MenuSaveFile.Name = "MenuSaveFile"
        Me.MenuSaveFile.Size = New System.Drawing.Size(209, 22)
        Me.MenuSaveFile.Text = "ファイルに書き出し(&S)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(206, 6)
        '
        'EXIT_XToolStripMenuItem
        '
        Me.EXIT_XToolStripMenuItem.Name = "EXIT_XToolStripMenuItem"
        Me.EXIT_XToolStripMenuItem.Size = New System.Drawing.Size(209, 22)
        Me.EXIT_XToolStripMenuItem.Text = "終了(&X)"
        '
        'TOOL_TToolStripMenuItem
        '
        Me.TOOL_TToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.COLUMN_CToolStripMenuItem, Me.ToolSetting_IToolStripMenuItem, Me.PICTURE_IToolStripMenuItem, Me.OPTION_OToolStripMenuItem})
        Me.TOOL_TToolStripMenuItem.Name = "TOOL_TToolStripMenuItem"
        Me.TOOL_TToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.TOOL_TToolStripMenuItem.Text = "ツール(&T)"
        '
        'COLUMN_CToolStripMenuItem
        '
        Me.COLUMN_CToolStripMenuItem.Name = "COLUMN_CToolStripMenuItem"
        Me.COLUMN_CToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.COLUMN_CToolStripMenuItem.Text = "手続きパラメータ表示列設定(&V)"
        '
        'ToolSetting_IToolStripMenuItem
        '
        Me.ToolSetting_IToolStripMenuItem.Name = "ToolSetting_IToolStripMenuItem"
        Me.ToolSetting_IToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.ToolSetting_IToolStripMenuItem.Text = "工具パラメータ表示列設定(&I)"
        '
        'PICTURE_IToolStripMenuItem
        '
        Me.PICTURE_IToolStripMenuItem.Name = "PICTURE_IToolStripMenuItem"
        Me.PICTURE_IToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.PICTURE_IToolStripMenuItem.Text = "画像の設定(&I)"
        '
        'OPTION_OToolStripMenuItem
        '
        Me.OPTION_OToolStripMenuItem.Name = "OPTION_OToolStripMenuItem"
        Me.OPTION_OToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.OPTION_OToolStripMenuItem.Text = "オプション(&O)"
        '
        'ProviderInfo
        '
        Me.ProviderInfo.Controls.Add(Me.ProviderInfo1)
        Me.ProviderInfo.Location = New System.Drawing.Point(2, 52)
        Me.ProviderInfo.Name = "ProviderInfo"
        Me.ProviderInfo.Size = New System.Drawing.Size(298, 149)
        Me.ProviderInfo.TabIndex = 2
        Me.ProviderInfo.TabStop = False
        Me.ProviderInfo.Text = "プロバイダ情報"
        '
        'ProviderInfo1
        '
        Me.ProviderInfo1.BackColor = System.Drawing.SystemColors.Control
        Me.ProviderInfo1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProviderInfo1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProviderInfoTxt", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ProviderInfo1.Location = New System.Drawing.Point(8, 18)
        Me.ProviderInfo1.Multiline = True
        Me.ProviderInfo1.Name = "ProviderInfo1"
        Me.ProviderInfo1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ProviderInfo1.Size = New System.Drawing.Size(284, 125)
        Me.ProviderInfo1.TabIndex = 1
        Me.ProviderInfo1.Text = My.MySettings.Default.ProviderInfoTxt
        '
        'ProjectInfo
        '
        Me.ProjectInfo.Controls.Add(Me.ProjectInfo6)
        Me.ProjectInfo.Controls.Add(Me.ProjectInfo5)
        Me.ProjectInfo.Controls.Add(Me.ProjectInfo4)
        Me.ProjectInfo.Controls.Add(Me.ProjectInfo3)
        Me.ProjectInfo.Controls.Add(Me.ProjectInfo2)
        Me.ProjectInfo.Controls.Add(Me.ProjectInfo1)
        Me.ProjectInfo.Controls.Add(Me.ProjectInfo16)
        Me.ProjectInfo.Controls.Add(Me.ProjectInfo15)
        Me.ProjectInfo.Controls.Add(Me.ProjectInfo14)
        Me.ProjectInfo.Controls.Add(Me.ProjectInfo13)
        Me.ProjectInfo.Controls.Add(Me.ProjectInfo12)
        Me.ProjectInfo.Controls.Add(Me.ProjectInfo11)
        Me.ProjectInfo.Location = New System.Drawing.Point(2, 207)
        Me.ProjectInfo.Name = "ProjectInfo"
        Me.ProjectInfo.Size = New System.Drawing.Size(298, 183)
        Me.ProjectInfo.TabIndex = 3
        Me.ProjectInfo.TabStop = False
        Me.ProjectInfo.Text = "プロジェクト情報"
        '
        'ProjectInfo6
        '
        Me.ProjectInfo6.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectInfo6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProjectInfo6.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProjectInfoTxt_t6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ProjectInfo6.Location = New System.Drawing.Point(6, 160)
        Me.ProjectInfo6.Name = "ProjectInfo6"
        Me.ProjectInfo6.Size = New System.Drawing.Size(77, 12)
        Me.ProjectInfo6.TabIndex = 23
        Me.ProjectInfo6.Text = My.MySettings.Default.ProjectInfoTxt_t6
        Me.ProjectInfo6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ProjectInfo5
        '
        Me.ProjectInfo5.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectInfo5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProjectInfo5.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProjectInfoTxt_t5", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ProjectInfo5.Location = New System.Drawing.Point(6, 133)
        Me.ProjectInfo5.Name = "ProjectInfo5"
        Me.ProjectInfo5.Size = New System.Drawing.Size(77, 12)
        Me.ProjectInfo5.TabIndex = 22
        Me.ProjectInfo5.Text = My.MySettings.Default.ProjectInfoTxt_t5
        Me.ProjectInfo5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ProjectInfo4
        '
        Me.ProjectInfo4.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectInfo4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProjectInfo4.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProjectInfoTxt_t4", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ProjectInfo4.Location = New System.Drawing.Point(6, 106)
        Me.ProjectInfo4.Name = "ProjectInfo4"
        Me.ProjectInfo4.Size = New System.Drawing.Size(77, 12)
        Me.ProjectInfo4.TabIndex = 21
        Me.ProjectInfo4.Text = My.MySettings.Default.ProjectInfoTxt_t4
        Me.ProjectInfo4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ProjectInfo3
        '
        Me.ProjectInfo3.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectInfo3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProjectInfo3.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProjectInfoTxt_t3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ProjectInfo3.Location = New System.Drawing.Point(6, 79)
        Me.ProjectInfo3.Name = "ProjectInfo3"
        Me.ProjectInfo3.Size = New System.Drawing.Size(77, 12)
        Me.ProjectInfo3.TabIndex = 20
        Me.ProjectInfo3.Text = My.MySettings.Default.ProjectInfoTxt_t3
        Me.ProjectInfo3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ProjectInfo2
        '
        Me.ProjectInfo2.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectInfo2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProjectInfo2.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProjectInfoTxt_t2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ProjectInfo2.Location = New System.Drawing.Point(6, 52)
        Me.ProjectInfo2.Name = "ProjectInfo2"
        Me.ProjectInfo2.Size = New System.Drawing.Size(77, 12)
        Me.ProjectInfo2.TabIndex = 19
        Me.ProjectInfo2.Text = My.MySettings.Default.ProjectInfoTxt_t2
        Me.ProjectInfo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ProjectInfo1
        '
        Me.ProjectInfo1.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectInfo1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProjectInfo1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProjectInfoTxt_t1", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ProjectInfo1.Location = New System.Drawing.Point(6, 25)
        Me.ProjectInfo1.Name = "ProjectInfo1"
        Me.ProjectInfo1.Size = New System.Drawing.Size(77, 12)
        Me.ProjectInfo1.TabIndex = 18
        Me.ProjectInfo1.Text = My.MySettings.Default.ProjectInfoTxt_t1
        Me.ProjectInfo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ProjectInfo16
        '
        Me.ProjectInfo16.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectInfo16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProjectInfo16.Location = New System.Drawing.Point(89, 160)
        Me.ProjectInfo16.Name = "ProjectInfo16"
        Me.ProjectInfo16.Size = New System.Drawing.Size(203, 12)
        Me.ProjectInfo16.TabIndex = 17
        Me.ProjectInfo16.Text = "-"
        '
        'ProjectInfo15
        '
        Me.ProjectInfo15.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectInfo15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProjectInfo15.Location = New System.Drawing.Point(89, 133)
        Me.ProjectInfo15.Name = "ProjectInfo15"
        Me.ProjectInfo15.Size = New System.Drawing.Size(203, 12)
        Me.ProjectInfo15.TabIndex = 16
        Me.ProjectInfo15.Text = "-"
        '
        'ProjectInfo14
        '
        Me.ProjectInfo14.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectInfo14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProjectInfo14.Location = New System.Drawing.Point(89, 106)
        Me.ProjectInfo14.Name = "ProjectInfo14"
        Me.ProjectInfo14.Size = New System.Drawing.Size(203, 12)
        Me.ProjectInfo14.TabIndex = 15
        Me.ProjectInfo14.Text = "-"
        '
        'ProjectInfo13
        '
        Me.ProjectInfo13.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectInfo13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProjectInfo13.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProjectInfoTxt_3", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ProjectInfo13.Location = New System.Drawing.Point(89, 79)
        Me.ProjectInfo13.Name = "ProjectInfo13"
        Me.ProjectInfo13.Size = New System.Drawing.Size(203, 12)
        Me.ProjectInfo13.TabIndex = 14
        Me.ProjectInfo13.Text = My.MySettings.Default.ProjectInfoTxt_3
        '
        'ProjectInfo12
        '
        Me.ProjectInfo12.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectInfo12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProjectInfo12.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ProjectInfoTxt_2", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ProjectInfo12.Location = New System.Drawing.Point(89, 52)
        Me.ProjectInfo12.Name = "ProjectInfo12"
        Me.ProjectInfo12.Size = New System.Drawing.Size(203, 12)
        Me.ProjectInfo12.TabIndex = 13
        Me.ProjectInfo12.Text = My.MySettings.Default.ProjectInfoTxt_2
        '
        'ProjectInfo11
        '
        Me.ProjectInfo11.BackColor = System.Drawing.SystemColors.Control
        Me.ProjectInfo11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProjectInfo11.Location = New System.Drawing.Point(89, 25)
        Me.ProjectInfo11.Name = "ProjectInfo11"
        Me.ProjectInfo11.Size = New System.Drawing.Size(203, 12)
        Me.ProjectInfo11.TabIndex = 12
        Me.ProjectInfo11.Text = "-"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(306, 58)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(474, 332)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Excelファイル(*.xls)|*.xls"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "XMLファイル(*.xml)|*.xml|すべてのファイル(*.*)|*.*"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'TotalNCTime
        '
        Me.TotalNCTime.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TotalNCTime.Location = New System.Drawing.Point(587, 649)
        Me.TotalNCTime.Name = "TotalNCTime"
        Me.TotalNCTime.Size = New System.Drawing.Size(193, 13)
        Me.TotalNCTime.TabIndex = 15
        Me.TotalNCTime.Text = "総計加工時間 00:00:00"
        Me.TotalNCTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ButtonSelXML, Me.OpenToolXML, Me.ButtonSaveFile, Me.ButtonPrint, Me.ToolStripSeparator1, Me.ButtonUP, Me.ToolStripSeparator2, Me.ButtonTableSetting, Me.ButtonToolSetting, Me.ButtonSetting})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(792, 25)
        Me.ToolStrip1.TabIndex = 17
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ButtonSelXML
        '
        Me.ButtonSelXML.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonSelXML.Image = CType(resources.GetObject("ButtonSelXML.Image"), System.Drawing.Image)
        Me.ButtonSelXML.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonSelXML.Name = "ButtonSelXML"
        Me.ButtonSelXML.Size = New System.Drawing.Size(23, 22)
        Me.ButtonSelXML.Text = "開く"
        Me.ButtonSelXML.ToolTipText = "XMLファイルの読み込み"
        '
        'OpenToolXML
        '
        Me.OpenToolXML.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolXML.Image = CType(resources.GetObject("OpenToolXML.Image"), System.Drawing.Image)
        Me.OpenToolXML.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenToolXML.Name = "OpenToolXML"
        Me.OpenToolXML.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolXML.Text = "工具情報読み込み"
        Me.OpenToolXML.ToolTipText = "工具情報の読み込み"
        '
        'ButtonSaveFile
        '
        Me.ButtonSaveFile.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonSaveFile.Image = CType(resources.GetObject("ButtonSaveFile.Image"), System.Drawing.Image)
        Me.ButtonSaveFile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonSaveFile.Name = "ButtonSaveFile"
        Me.ButtonSaveFile.Size = New System.Drawing.Size(23, 22)
        Me.ButtonSaveFile.Text = "保存"
        Me.ButtonSaveFile.ToolTipText = "表の保存"
        '
        'ButtonPrint
        '
        Me.ButtonPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonPrint.Image = CType(resources.GetObject("ButtonPrint.Image"), System.Drawing.Image)
        Me.ButtonPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(23, 22)
        Me.ButtonPrint.Text = "印刷"
        Me.ButtonPrint.ToolTipText = "ハードコピー印刷"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ButtonUP
        '
        Me.ButtonUP.CheckOnClick = True
        Me.ButtonUP.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonUP.Image = CType(resources.GetObject("ButtonUP.Image"), System.Drawing.Image)
        Me.ButtonUP.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonUP.Name = "ButtonUP"
        Me.ButtonUP.Size = New System.Drawing.Size(23, 22)
        Me.ButtonUP.Text = "表示切替"
        Me.ButtonUP.ToolTipText = "表示の切り替え"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ButtonTableSetting
        '
        Me.ButtonTableSetting.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonTableSetting.Image = CType(resources.GetObject("ButtonTableSetting.Image"), System.Drawing.Image)
        Me.ButtonTableSetting.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonTableSetting.Name = "ButtonTableSetting"
        Me.ButtonTableSetting.Size = New System.Drawing.Size(23, 22)
        Me.ButtonTableSetting.Text = "手続き表示設定"
        Me.ButtonTableSetting.ToolTipText = "手続きパラメータの表示設定"
        '
        'ButtonToolSetting
        '
        Me.ButtonToolSetting.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonToolSetting.Image = CType(resources.GetObject("ButtonToolSetting.Image"), System.Drawing.Image)
        Me.ButtonToolSetting.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonToolSetting.Name = "ButtonToolSetting"
        Me.ButtonToolSetting.Size = New System.Drawing.Size(23, 22)
        Me.ButtonToolSetting.Text = "工具表示設定"
        Me.ButtonToolSetting.ToolTipText = "工具パラメータの表示設定"
        '
        'ButtonSetting
        '
        Me.ButtonSetting.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ButtonSetting.Image = CType(resources.GetObject("ButtonSetting.Image"), System.Drawing.Image)
        Me.ButtonSetting.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ButtonSetting.Name = "ButtonSetting"
        Me.ButtonSetting.Size = New System.Drawing.Size(23, 22)
        Me.ButtonSetting.Text = "その他設定"
        Me.ButtonSetting.ToolTipText = "オプション設定"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Filter = "画像ファイル(*.jpg, *.jpeg, *.bmp, *.png, *.gif)|*.jpg;*.jpeg;*.bmp;*.png;*.gif"
        '
        'TC
        '
        Me.TC.Controls.Add(Me.TP1)
        Me.TC.Controls.Add(Me.TP2)
        Me.TC.Location = New System.Drawing.Point(2, 396)
        Me.TC.Name = "TC"
        Me.TC.SelectedIndex = 0
        Me.TC.Size = New System.Drawing.Size(778, 250)
        Me.TC.TabIndex = 18
        '
        'TP1
        '
        Me.TP1.Controls.Add(Me.DG)
        Me.TP1.Location = New System.Drawing.Point(4, 21)
        Me.TP1.Name = "TP1"
        Me.TP1.Padding = New System.Windows.Forms.Padding(3)
        Me.TP1.Size = New System.Drawing.Size(770, 225)
        Me.TP1.TabIndex = 0
        Me.TP1.Text = "手続きパラメータ"
        Me.TP1.UseVisualStyleBackColor = True
        '
        'DG
        '
        Me.DG.AllowUserToAddRows = False
        Me.DG.AllowUserToDeleteRows = False
        Me.DG.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DG.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG.Location = New System.Drawing.Point(0, 0)
        Me.DG.Name = "DG"
        Me.DG.ReadOnly = True
        Me.DG.RowHeadersVisible = False
        Me.DG.RowHeadersWidth = 70
        Me.DG.RowTemplate.Height = 16
        Me.DG.Size = New System.Drawing.Size(770, 225)
        Me.DG.TabIndex = 1
        '
        'TP2
        '
        Me.TP2.Controls.Add(Me.DG2)
        Me.TP2.Location = New System.Drawing.Point(4, 21)
        Me.TP2.Name = "TP2"
        Me.TP2.Padding = New System.Windows.Forms.Padding(3)
        Me.TP2.Size = New System.Drawing.Size(770, 225)
        Me.TP2.TabIndex = 1
        Me.TP2.Text = "工具パラメータ"
        Me.TP2.UseVisualStyleBackColor = True
        '
        'DG2
        '
        Me.DG2.AllowUserToAddRows = False
        Me.DG2.AllowUserToDeleteRows = False
        Me.DG2.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DG2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DG2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DG2.Location = New System.Drawing.Point(0, 0)
        Me.DG2.Name = "DG2"
        Me.DG2.ReadOnly = True
        Me.DG2.RowHeadersVisible = False
        Me.DG2.RowHeadersWidth = 70
        Me.DG2.RowTemplate.Height = 16
        Me.DG2.Size = New System.Drawing.Size(770, 225)
        Me.DG2.TabIndex = 0
        '
        'OpenFileDialog3
        '
        Me.OpenFileDialog3.Filter = "XMLファイル(*.xml)|*.xml|すべてのファイル(*.*)|*.*"
        '
        'MainWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 673)
        Me.Controls.Add(Me.TC)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TotalNCTime)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ProjectInfo)
        Me.Controls.Add(Me.ProviderInfo)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MainWindow"
        Me.Text = "NC Report v2.01b"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ProviderInfo.ResumeLayout(False)
        Me.ProviderInfo.PerformLayout()
        Me.ProjectInfo.ResumeLayout(False)
        Me.ProjectInfo.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TC.ResumeLayout(False)
        Me.TP1.ResumeLayout(False)
        CType(Me.DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TP2.ResumeLayout(False)
        CType(Me.DG2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
