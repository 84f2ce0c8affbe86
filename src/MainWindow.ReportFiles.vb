' Writes the loaded setup report out as a pipe-delimited text file or as an HTML page, and loads
' the XML file that fills the report. OpenXML checks and parses the chosen file, rebuilds the DG
' columns through CreateTable, then passes the document to the readers in a fixed order;
' GetParameter places one parameter node into the column whose ID matches. Both save routines read
' the same form state: the provider and project text boxes, the DG and DG2 grids, and
' SaveFileDialog1.FileName, which OpenXML presets. Both write Shift-JIS, overwrite any existing
' file, and return 0 whether or not the write succeeds.
Imports System.IO
Imports System.Xml
Imports System.Drawing.Imaging

Partial Public Class MainWindow
    Inherits System.Windows.Forms.Form

    ' タブの中のテキストファイルを保存
    Private Function SaveTXT() As Integer

        ' The whole report is assembled in sMsg first and written in one call, so nothing is
        ' opened on disk until every section is built.
        Dim sw As StreamWriter = Nothing
        Dim rw As Integer = 0
        Dim cl As Integer = 0
        Dim wFile As String = ""
        Dim sMsg As String = ""

        ' データグリッド、プロジェクト情報
        sMsg &= Path.Combine(Path.GetDirectoryName(SaveFileDialog1.FileName), cPicName) & ControlChars.NewLine

        ' Before any section header, the first line is the report's folder joined with cPicName;
        ' for a chosen name C:\out\P1.abc and a cPicName of x.png, it reads C:\out\x.png.
        sMsg &= "[Provider Info]" & ControlChars.NewLine
        sMsg &= ProviderInfo1.Text & ControlChars.NewLine

        sMsg &= "[Project Info]" & ControlChars.NewLine
        ' Each line joins ProjectInfoN with ProjectInfo1N, separated by one space, for N from 1 to
        ' 6.
        sMsg &= ProjectInfo1.Text & " " & ProjectInfo11.Text & ControlChars.NewLine
        sMsg &= ProjectInfo2.Text & " " & ProjectInfo12.Text & ControlChars.NewLine
        sMsg &= ProjectInfo3.Text & " " & ProjectInfo13.Text & ControlChars.NewLine
        sMsg &= ProjectInfo4.Text & " " & ProjectInfo14.Text & ControlChars.NewLine
        sMsg &= ProjectInfo5.Text & " " & ProjectInfo15.Text & ControlChars.NewLine
        sMsg &= ProjectInfo6.Text & " " & ProjectInfo16.Text & ControlChars.NewLine

        sMsg &= "[Table]" & ControlChars.NewLine
        ' Every field, header fields included, is followed by "|", so a three-column grid gives
        ' lines such as "A|B|C|" with a trailing bar.
        For cl = 0 To DG.Columns.Count - 1
            sMsg &= DG.Columns(cl).HeaderText & "|"
        Next
        sMsg &= ControlChars.NewLine
        For rw = 0 To DG.Rows.Count - 1
            For cl = 0 To DG.Columns.Count - 1
                ' A cell holding Nothing is written as "-", so every row keeps the same number of
                ' fields as the header line.
                If DG.Rows(rw).Cells(cl).Value Is Nothing Then
                    sMsg &= "-|"
                Else
                    sMsg &= DG.Rows(rw).Cells(cl).Value.ToString() & "|"
                End If
            Next
            sMsg &= ControlChars.NewLine
        Next

        ' 工具情報があれば
        If DG2.Rows.Count > 0 Then
            ' Unlike [Table], this section has no header line and starts directly with data rows;
            ' it is left out entirely when DG2 has no rows.
            sMsg &= "[ToolTable]" & ControlChars.NewLine
            For rw = 0 To DG2.Rows.Count - 1
                For cl = 0 To DG2.Columns.Count - 1
                    If DG2.Rows(rw).Cells(cl).Value Is Nothing Then
                        sMsg &= "-|"
                    Else
                        sMsg &= DG2.Rows(rw).Cells(cl).Value.ToString() & "|"
                    End If
                Next
                sMsg &= ControlChars.NewLine
            Next
        End If

        ' ファイル名を決定する
        wFile = ""
        ' The extension is matched in any case, so a name ending in ".TXT" is kept as it is.
        If SaveFileDialog1.FileName.EndsWith(".txt", StringComparison.OrdinalIgnoreCase) Then
            wFile = SaveFileDialog1.FileName
        Else
            ' The extension is appended rather than replacing an existing one: "C:\out\P1.abc"
            ' becomes "C:\out\P1.abc.txt".
            wFile = SaveFileDialog1.FileName & ".txt"
        End If
        ' 書き込みの時の例外処理
        Try
            ' 書き込み
            sw = New StreamWriter(wFile, False, System.Text.Encoding.GetEncoding("Shift-JIS"))
            ' The False argument makes the StreamWriter truncate and overwrite an existing file
            ' instead of appending to it.
            sw.Write(sMsg)
        Catch
            ' Both messages show SaveFileDialog1.FileName rather than wFile, so any appended
            ' ".txt" does not appear in them; this path returns 0 just as the success path does.
            MessageBox.Show(SaveFileDialog1.FileName & " への出力に失敗しました", "NC Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return 0
        Finally
            If sw IsNot Nothing Then
                sw.Close()
            End If
        End Try
        MessageBox.Show(SaveFileDialog1.FileName & " に出力しました", "NC Report", MessageBoxButtons.OK)

        Return 0

    End Function

    Private Function SaveHTML() As Integer

        ' Builds an HTML 4.01 page with the same content as SaveTXT, plus a PNG snapshot of
        ' PictureBox1 stored next to the page.
        Dim sw As StreamWriter = Nothing
        Dim rw As Integer
        Dim cl As Integer
        Dim wFile As String
        Dim wPicFile As String = ""
        Dim sPicFile As String = ""
        Dim sMsg As String = ""

        ' 画像を保存
        Try
            ' The PNG name is set before the save is attempted. If the save fails, only a message
            ' is shown, and the page still links to a picture that was never written.
            sPicFile = Format(Now(), "yyyyMMdd_HHmmss") & ".png"
            ' The picture goes into the folder of the chosen report file. Its name comes from the
            ' current time, using a 24-hour clock.
            wPicFile = Path.Combine(Path.GetDirectoryName(SaveFileDialog1.FileName), sPicFile)
            PictureBox1.Image.Save(wPicFile, ImageFormat.Png)
        Catch
            MessageBox.Show("画像の保存に失敗しました", "NC Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        sMsg &= "<!DOCTYPE html PUBLIC ""-//W3C//DTD HTML 4.01//EN"">" & ControlChars.NewLine
        sMsg &= "<html lang=""ja-JP"">" & ControlChars.NewLine
        sMsg &= "   <head>" & ControlChars.NewLine
        sMsg &= "       <meta http-equiv=""Content-Type"" content=""text/html; charset=Shift_JIS"">" & ControlChars.NewLine
        sMsg &= "       <meta http-equiv=""Content-Style-Type"" content=""text/css"">" & ControlChars.NewLine
        sMsg &= "       <title>NCセットアップレポート</title>" & ControlChars.NewLine
        sMsg &= "       <style type=""text/css"">" & ControlChars.NewLine
        sMsg &= "           <!--" & ControlChars.NewLine
        sMsg &= "               table  {width:100%; margin:30px auto 0px auto; border-color: #000000;}" & ControlChars.NewLine
        sMsg &= "               td     {font-size: 10pt; font-weight: bold;}" & ControlChars.NewLine
        sMsg &= "               .title {font-size: 20pt;}" & ControlChars.NewLine
        sMsg &= "               .center{text-align: center;}" & ControlChars.NewLine
        sMsg &= "               .gray  {background-color: #cccccc;}" & ControlChars.NewLine
        sMsg &= "           -->" & ControlChars.NewLine
        sMsg &= "       </style>" & ControlChars.NewLine
        sMsg &= "   </head>" & ControlChars.NewLine
        sMsg &= "   <body>" & ControlChars.NewLine
        sMsg &= "       <div class=""center""><strong><em><span class=""title"">NCセットアップレポート</span></em></strong></div>" & ControlChars.NewLine
        sMsg &= "" & ControlChars.NewLine
        sMsg &= "       <table border=""1"" cellspacing=""2"" cellpadding=""7"" width=""780"" summary=""プロジェクト情報"">" & ControlChars.NewLine
        sMsg &= "           <tr>" & ControlChars.NewLine
        sMsg &= "               <td valign=""top"" rowspan=""2"">" & ControlChars.NewLine
        ' The link is relative ("./name.png"), so it resolves only while the PNG stays in the same
        ' folder as the HTML file, which is where both are written.
        sMsg &= "                   <IMG SRC=""./" & sPicFile & """ width=""486"" height=""332"" alt=""NC Report"">" & ControlChars.NewLine
        sMsg &= "               </td>" & ControlChars.NewLine
        sMsg &= "               <td valign=""top"">" & ControlChars.NewLine
        ' CRLF is first folded to LF so that both line-ending styles split the same way; "a\r\nb"
        ' becomes "<div>a</div><div>b</div>". A blank line or empty text yields "<div></div>",
        ' which is patched near the end of the method.
        sMsg &= "                   <div>" & ProviderInfo1.Text.Replace(ControlChars.NewLine, ControlChars.Lf).Replace(ControlChars.Lf, "</div><div>") & "</div>" & ControlChars.NewLine
        sMsg &= "               </td>" & ControlChars.NewLine
        sMsg &= "           </tr>" & ControlChars.NewLine
        sMsg &= "           <tr>" & ControlChars.NewLine
        sMsg &= "               <td valign=""top"">" & ControlChars.NewLine
        ' These are the same ProjectInfoN / ProjectInfo1N pairs as in the text report, one bold
        ' line each; only the last line has no trailing <br>.
        sMsg &= "                   <strong>" & ProjectInfo1.Text & " " & ProjectInfo11.Text & "</strong><br>" & ControlChars.NewLine
        sMsg &= "                   <strong>" & ProjectInfo2.Text & " " & ProjectInfo12.Text & "</strong><br>" & ControlChars.NewLine
        sMsg &= "                   <strong>" & ProjectInfo3.Text & " " & ProjectInfo13.Text & "</strong><br>" & ControlChars.NewLine
        sMsg &= "                   <strong>" & ProjectInfo4.Text & " " & ProjectInfo14.Text & "</strong><br>" & ControlChars.NewLine
        sMsg &= "                   <strong>" & ProjectInfo5.Text & " " & ProjectInfo15.Text & "</strong><br>" & ControlChars.NewLine
        sMsg &= "                   <strong>" & ProjectInfo6.Text & " " & ProjectInfo16.Text & "</strong>" & ControlChars.NewLine
        sMsg &= "               </td>" & ControlChars.NewLine
        sMsg &= "           </tr>" & ControlChars.NewLine
        sMsg &= "       </table>" & ControlChars.NewLine
        sMsg &= "" & ControlChars.NewLine
        ' The header row uses the "gray" class from the inline style, and each cell is wrapped in
        ' <strong>.
        sMsg &= "       <table border=""1"" cellspacing=""1"" cellpadding=""1"" summary=""セットアップパラメータ"">" & ControlChars.NewLine
        sMsg &= "           <tr class=""gray"">" & ControlChars.NewLine
        For cl = 0 To DG.Columns.Count - 1
            sMsg &= "               <td>" & ControlChars.NewLine
            sMsg &= "                   <strong>" & DG.Columns(cl).HeaderText & "</strong>" & ControlChars.NewLine
            sMsg &= "               </td>" & ControlChars.NewLine
        Next
        sMsg &= "           </tr>" & ControlChars.NewLine
        For rw = 0 To DG.Rows.Count - 1
            sMsg &= "           <tr>" & ControlChars.NewLine
            For cl = 0 To DG.Columns.Count - 1
                sMsg &= "               <td>" & ControlChars.NewLine
                ' This test uses = rather than Is. Under VB's comparison rules, an empty string
                ' value also compares equal to Nothing here and prints as "-".
                If DG.Rows(rw).Cells(cl).Value = Nothing Then
                    sMsg &= "                   <strong>-</strong>" & ControlChars.NewLine
                Else
                    sMsg &= "                   <strong>" & DG.Rows(rw).Cells(cl).Value.ToString & "</strong>" & ControlChars.NewLine
                End If
                sMsg &= "               </td>" & ControlChars.NewLine
            Next
            sMsg &= "           </tr>" & ControlChars.NewLine
        Next
        sMsg &= "       </table>" & ControlChars.NewLine
        sMsg &= "" & ControlChars.NewLine
        ' 工具情報があれば
        If DG2.Rows.Count > 0 Then
            ' The HTML tool table, unlike the text report, does get a header row built from DG2's
            ' column headers.
            sMsg &= "       <table border=""1"" cellspacing=""1"" cellpadding=""1"" summary=""工具情報"">" & ControlChars.NewLine
            sMsg &= "           <tr class=""gray"">" & ControlChars.NewLine
            For cl = 0 To DG2.Columns.Count - 1
                sMsg &= "               <td>" & ControlChars.NewLine
                sMsg &= "                   <strong>" & DG2.Columns(cl).HeaderText & "</strong>" & ControlChars.NewLine
                sMsg &= "               </td>" & ControlChars.NewLine
            Next
            sMsg &= "           </tr>" & ControlChars.NewLine
            For rw = 0 To DG2.Rows.Count - 1
                sMsg &= "           <tr>" & ControlChars.NewLine
                For cl = 0 To DG2.Columns.Count - 1
                    sMsg &= "               <td>" & ControlChars.NewLine
                    If DG2.Rows(rw).Cells(cl).Value = Nothing Then
                        sMsg &= "                   <strong>-</strong>" & ControlChars.NewLine
                    Else
                        sMsg &= "                   <strong>" & DG2.Rows(rw).Cells(cl).Value.ToString & "</strong>" & ControlChars.NewLine
                    End If
                    sMsg &= "               </td>" & ControlChars.NewLine
                Next
                sMsg &= "           </tr>" & ControlChars.NewLine
            Next
            sMsg &= "       </table>" & ControlChars.NewLine
        End If
        sMsg &= "   </body>" & ControlChars.NewLine
        sMsg &= "</html>" & ControlChars.NewLine

        ' WordPressの仕様に合わせる
        sMsg = sMsg.Replace("<div></div>", "<div><br></div>")

        ' ファイル名を決定する
        wFile = ""
        ' Both ".html" and ".htm" are kept, matched in any case; any other name gets ".html"
        ' appended.
        If SaveFileDialog1.FileName.EndsWith(".html", StringComparison.OrdinalIgnoreCase) Or SaveFileDialog1.FileName.EndsWith(".htm", StringComparison.OrdinalIgnoreCase) Then
            wFile = SaveFileDialog1.FileName
        Else
            wFile = SaveFileDialog1.FileName & ".html"
        End If
        ' 書き込みの時の例外処理
        Try
            ' 書き込み
            sw = New StreamWriter(wFile, False, System.Text.Encoding.GetEncoding("Shift-JIS"))
            sw.Write(sMsg)
        Catch
            MessageBox.Show(SaveFileDialog1.FileName & " への出力に失敗しました", "NC Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return 0
        Finally
            If sw IsNot Nothing Then
                sw.Close()
            End If
        End Try
        MessageBox.Show(SaveFileDialog1.FileName & " に出力しました", "NC Report", MessageBoxButtons.OK)

        Return 0

    End Function

    ''' <summary>
    ''' Serves both the button and the menu item. A cancelled dialog leaves the current report
    ''' untouched.
    ''' </summary>
    Private Sub ButtonSelXML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelXML.Click, MenuSelXML.Click

        If OpenFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        ' Simulation用変数
        CimEstart = False
        ' CimEstart is cleared before loading so that a manual open is not treated as part of a
        ' simulation run.
        OpenXML(OpenFileDialog1.FileName)

    End Sub

    ''' <summary>
    ''' Validates the path, parses the XML, rebuilds the grid, runs the readers and presets the save
    ''' name. Every exit returns 0, including the early ones, which return the default Integer
    ''' value.
    ''' </summary>
    Friend Function OpenXML(ByVal OpenXMLFile As String) As Integer

        ' 通常はこちらでファイルを選択して読込
        If OpenXMLFile = "" Then
            ' An empty path exits silently, without a message.
            Exit Function
        End If

        ' XMLファイルであるか確認する
        If My.Computer.FileSystem.FileExists(OpenXMLFile) = False Then
            MessageBox.Show("指定されたファイルは存在しません " & OpenXMLFile, "NC Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End If
        ' XMLを読み込む
        Dim xDoc As New XmlDocument
        Try
            ' Any load error, whether an unreadable file or malformed XML, is reported with the
            ' same "not an XML file" message.
            xDoc.Load(OpenXMLFile)
        Catch ex As Exception
            MessageBox.Show("指定ファイルはXMLファイルではありません", "NC Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        ' データグリッドビューの項目数も設定する
        CreateTable()
        ' プロジェクト情報、プロバイダー情報
        GetProjectInfo(xDoc)
        ' NCフローの時間を計測
        GetNCTime(xDoc)
        ' セットアップパラメータを取得
        GetProcValue(xDoc)

        ' DataGridViewの幅を自動調整
        TC.SelectTab(0)
        DG.AutoResizeColumns()
        ' The default save name is cDir\ToolPathName.<ProjectInfo15 text>; with "C:\out", "P1" and
        ' "abc" it is "C:\out\P1.abc", which SaveTXT then writes as "C:\out\P1.abc.txt".
        SaveFileDialog1.FileName = cDir & "\" & ToolPathName & "." & ProjectInfo15.Text

        Return 0

    End Function

    Private Function CreateTable() As Integer

        ' Rebuilds DG's columns from the comma list in My.Settings.ViewID and fills ValID with the
        ' matching numeric IDs, column by column.
        Dim cnt As Integer
        Dim str() As String

        DG.Rows.Clear()
        ' 追加するカラムを決定
        str = Split(My.Settings.ViewID, ",")
        ' カラムを作成
        DG.ColumnCount = str.Length
        ' テーブル作成用のID数を作成
        ReDim ValID(DG.ColumnCount - 1)

        For cnt = 0 To DG.ColumnCount - 1
            ' Headers are looked up as resource strings named "s" plus the ID; a setting of
            ' "30005,30006" gives headers from "s30005" and "s30006" and ValID = {30005, 30006}.
            DG.Columns(cnt).HeaderText = My.Resources.ResourceManager.GetString("s" & str(cnt))
            DG.Columns(cnt).SortMode = DataGridViewColumnSortMode.NotSortable
            ' On the first non-numeric ID, that entry is set to 0 and the loop stops, so later
            ' columns keep no header text and a ValID of 0.
            If Integer.TryParse(str(cnt), ValID(cnt)) = False Then
                MessageBox.Show("無効なIDが含まれています:" & str(cnt), "NC Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit For
            End If
        Next

        Return 0

    End Function

    ''' <summary>
    ''' Writes one parameter node into the current row (RowCnt), which must already exist in DG. The
    ''' ID is read from the first attribute of the node's second child, and the value from the first
    ''' attribute of its first child.
    ''' </summary>
    Private Function GetParameter(ByVal gNode As XmlNode) As Integer

        Dim GetValue As Boolean
        Dim cnt As Integer

        Dim ValueNode As XmlNodeList
        ValueNode = gNode.ChildNodes
        For cnt = 0 To ValID.Length - 1
            ' Only ID 30005 can set GetValue; 30006 and every other ID fall through without
            ' writing anything. A non-numeric attribute makes CInt throw.
            Select Case CInt(ValueNode.Item(1).Attributes(0).Value)
                Case 30005
                    If ValID(cnt) = CInt(ValueNode.Item(1).Attributes(0).Value) Then GetValue = True
                Case 30006
            End Select
            If GetValue = True Then
                ' The value is formatted by DoubleStr together with the column's ID. For ValID
                ' {30006, 30005} and a node with ID 30005, the loop skips column 0 and writes
                ' column 1, then stops.
                DG.Rows(RowCnt).Cells(cnt).Value = DoubleStr(ValueNode.Item(0).Attributes(0).Value, ValID(cnt))
                GetValue = False
                Exit For
            End If
        Next

        Return 0

    End Function

End Class
