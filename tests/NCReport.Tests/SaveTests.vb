Imports System.IO
Imports System.Text

Public Class SaveTests

    ''' <summary>
    ''' Shows the main window with the example report and tool table open.
    ''' </summary>
    Private Function OpenExample(ByVal boxes As MessageBoxes, ByVal dir As String) As NC_Report.MainWindow
        Dim w = ShowMainWindow(boxes)
        w.OpenXML(Path.Combine(dir, "report.xml"))
        NC_Report.My.MySettings.Default.ViewTool = "工具名,ﾎﾙﾀﾞ全体高さ#1"
        w.OpenTool(Path.Combine(dir, "tools.xml"))
        Return w
    End Function

    <Fact>
    Public Sub SaveTxtToSlashPathWritesEverySection()
        Dim dir = ExampleFolder()
        Using boxes As New MessageBoxes
            Dim w = OpenExample(boxes, dir)
            Try
                w.ProviderInfo1.Text = "株式会社 見本" & vbCrLf & "東京都"
                w.SaveFileDialog1.FileName = dir & "/out"
                Run(w, "SaveTXT")
                Assert.Equal({dir & "/out に出力しました"}, boxes.Texts)
                Assert.Equal({Path.Combine(dir, "part.png"),
                              "[Provider Info]", "株式会社 見本", "東京都",
                              "[Project Info]", "名称 ブラケット試作", "担当 ", "部署 ", "日時 " & w.ProjectInfo14.Text, "機械 MC-500", "備考 アルミ A5052",
                              "[Table]",
                              "ツールパス名|手続き名|ID00011|ID20126|ID00012|時間30019|",
                              "荒取り|ポケット荒取り|8000|-|1200|00:25:20|",
                              "-|-|7500|-|-|00:11:40|",
                              "-|-|7500|-|-|00:13:40|",
                              "荒取り|側面荒取り|9000|-|-|00:15:05|",
                              "仕上げ|等高線仕上げ|1500.5|-|3000|00:21:40|",
                              "[ToolTable]",
                              "EM10|60|", "BEM6|50|", "DR8.5|-|"}, File.ReadAllLines(dir & "/out.txt", Encoding.GetEncoding("Shift-JIS")))
            Finally
                w.Close()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SaveHtmlWritesPageAndPictureNamedIn24Hours()
        Dim dir = ExampleFolder()
        Using boxes As New MessageBoxes
            Dim w = OpenExample(boxes, dir)
            Try
                w.SaveFileDialog1.FileName = dir & "/page.html"
                Dim before = Now.AddSeconds(-1)
                Run(w, "SaveHTML")
                Dim after = Now
                Assert.Equal({dir & "/page.html に出力しました"}, boxes.Texts)
                Dim page = File.ReadAllText(dir & "/page.html", Encoding.GetEncoding("Shift-JIS"))
                Assert.Contains("<strong>等高線仕上げ</strong>", page)
                Assert.Contains("<strong>BEM6</strong>", page)
                Dim pic = Text.RegularExpressions.Regex.Match(page, "<IMG SRC=""\./(\d{8}_\d{6})\.png""").Groups(1).Value
                Dim saved = DateTime.ParseExact(pic, "yyyyMMdd_HHmmss", Nothing)
                Assert.InRange(saved, before, after)
                Assert.Equal(New Size(240, 166), Image.FromFile(Path.Combine(dir, pic & ".png")).Size)
            Finally
                w.Close()
            End Try
        End Using
    End Sub

End Class
