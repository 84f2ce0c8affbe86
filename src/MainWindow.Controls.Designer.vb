Partial Class MainWindow
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FILE_FToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EXIT_XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TOOL_TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OPTION_OToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COLUMN_CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PICTURE_IToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProviderInfo As System.Windows.Forms.GroupBox
    Friend WithEvents ProjectInfo As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ProviderInfo1 As System.Windows.Forms.TextBox
    Friend WithEvents ProjectInfo11 As System.Windows.Forms.TextBox
    Friend WithEvents ProjectInfo16 As System.Windows.Forms.TextBox
    Friend WithEvents ProjectInfo15 As System.Windows.Forms.TextBox
    Friend WithEvents ProjectInfo14 As System.Windows.Forms.TextBox
    Friend WithEvents ProjectInfo13 As System.Windows.Forms.TextBox
    Friend WithEvents ProjectInfo12 As System.Windows.Forms.TextBox
    Friend WithEvents ProjectInfo2 As System.Windows.Forms.TextBox
    Friend WithEvents ProjectInfo1 As System.Windows.Forms.TextBox
    Friend WithEvents ProjectInfo6 As System.Windows.Forms.TextBox
    Friend WithEvents ProjectInfo5 As System.Windows.Forms.TextBox
    Friend WithEvents ProjectInfo4 As System.Windows.Forms.TextBox
    Friend WithEvents ProjectInfo3 As System.Windows.Forms.TextBox
    Friend WithEvents TotalNCTime As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ButtonSaveFile As System.Windows.Forms.ToolStripButton
    Friend WithEvents ButtonSelXML As System.Windows.Forms.ToolStripButton
    Friend WithEvents ButtonPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonUP As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ButtonSetting As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ButtonTableSetting As System.Windows.Forms.ToolStripButton
    Friend WithEvents TC As System.Windows.Forms.TabControl
    Friend WithEvents TP1 As System.Windows.Forms.TabPage
    Friend WithEvents TP2 As System.Windows.Forms.TabPage
    Friend WithEvents DG As System.Windows.Forms.DataGridView
    Friend WithEvents DG2 As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonToolSetting As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolXML As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenFileDialog3 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MenuSelXML As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuOpenToolXML As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSaveFile As System.Windows.Forms.ToolStripMenuItem

End Class
