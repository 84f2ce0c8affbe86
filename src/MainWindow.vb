' Declares part of the main window form: fields for a bitmap, displayed IDs, a tool path, a saved
' current directory and a row count, plus a gdi32 BitBlt import for screen capture. The
' constructor builds the form and Dispose releases the designer's component container before the
' base form.
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainWindow
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolSetting_IToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Dim memoryImage As Bitmap
    Dim ValID() As Integer 'XMLから取得した変換テーブルにあるID(表示する項目)を入れる
    Dim ToolPathName As String = "" 'ツールパス名
    Dim cDir As String = "" 'カレントディレクトリ保存用
    Dim cPicName As String = ""
    Dim CimEstart As Boolean
    Dim RowCnt As Integer '行数
    ''' <summary>
    ''' 画面キャプチャ用API宣言
    ''' </summary>
    ''' <remarks></remarks>
    Private Declare Function BitBlt Lib "gdi32.dll" ( _
        ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, _
        ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, _
        ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean

    ''' <summary>
    ''' Calls the designer's InitializeComponent to create the form's controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if disposing the components throws.
        Try
            ' Components are released only on an explicit dispose; when disposing is False, other
            ' managed objects must not be touched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
