Imports System.IO
Imports System.Text

''' <summary>
''' Exercises the private export jobs SaveTXT, SaveHTML and SaveExcel, called by name through Run
''' after OpenExample has loaded the example report and a two-column tool table. Each test sets
''' SaveFileDialog1.FileName as the target, runs a job, checks the success or failure texts the
''' MessageBoxes helper collected, and reads the written file back. Excel output is read as text
''' lines: a row number and tab-separated cells per line, with bracketed sheet markers. This lets
''' the one-sheet and two-sheet layouts be compared row by row.
''' </summary>
Public Class SaveTests

    ''' <summary>
    ''' Opens the example report and tool table in the main window.
    ''' </summary>
    Private Sub OpenExample(ByVal w As NC_Report.MainWindow, ByVal dir As String)
        w.OpenXML(Path.Combine(dir, "report.xml"))
        ' ViewTool is set after OpenXML but before OpenTool, which builds DG2's columns from it,
        ' leaving only 工具名 and ﾎﾙﾀﾞ全体高さ#1.
        NC_Report.My.MySettings.Default.ViewTool = "工具名,ﾎﾙﾀﾞ全体高さ#1"
        w.OpenTool(Path.Combine(dir, "tools.xml"))
    End Sub

    <Fact>
    Public Sub SaveTxtToSlashPathWritesEverySection()
        Dim dir = ExampleFolder()
        WithMainWindow(
            Sub(w, boxes)
                OpenExample(w, dir)
                w.ProviderInfo1.Text = "株式会社 見本" & vbCrLf & "東京都"
                ' The name has no extension and a forward slash: SaveTXT writes dir/out.txt but
                ' reports the name exactly as given.
                w.SaveFileDialog1.FileName = dir & "/out"
                Run(w, "SaveTXT")
                Assert.Equal({dir & "/out に出力しました"}, boxes.Texts)
                ' Read as Shift-JIS. The first line is the picture path, empty cells are written
                ' as "-", and every table and tool row ends with "|".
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
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveHtmlWritesPageAndPictureNamedIn24Hours()
        Dim dir = ExampleFolder()
        WithMainWindow(
            Sub(w, boxes)
                OpenExample(w, dir)
                w.SaveFileDialog1.FileName = dir & "/page.html"
                ' One second is taken off because the picture name keeps only whole seconds, which
                ' can fall before a Now that has fractions.
                Dim before = Now.AddSeconds(-1)
                Run(w, "SaveHTML")
                Dim after = Now
                Assert.Equal({dir & "/page.html に出力しました"}, boxes.Texts)
                Dim page = File.ReadAllText(dir & "/page.html", Encoding.GetEncoding("Shift-JIS"))
                Assert.Contains("<strong>等高線仕上げ</strong>", page)
                Assert.Contains("<strong>BEM6</strong>", page)
                ' The picture is named by the save time as yyyyMMdd_HHmmss (24-hour HH),
                ' referenced relative to the page and saved beside it at the PictureBox's size.
                Dim pic = Text.RegularExpressions.Regex.Match(page, "<IMG SRC=""\./(\d{8}_\d{6})\.png""").Groups(1).Value
                Dim saved = DateTime.ParseExact(pic, "yyyyMMdd_HHmmss", Nothing)
                Assert.InRange(saved, before, after)
                Assert.Equal(New Size(240, 166), Image.FromFile(Path.Combine(dir, pic & ".png")).Size)
            End Sub)
    End Sub

    ''' <summary>
    ''' Saves the example as Excel with the given sheet choice and returns the stand-in's file.
    ''' </summary>
    Private Function SaveExcel(ByVal saveType As String, ByVal dir As String) As String()
        ' Filled inside the lambda and returned after WithMainWindow has closed the window.
        Dim lines As String() = Nothing
        WithMainWindow(
            Sub(w, boxes)
                OpenExample(w, dir)
                NC_Report.My.MySettings.Default.SaveType = saveType
                w.ProviderInfo1.Text = "株式会社 見本" & vbCrLf & "東京都"
                w.SaveFileDialog1.FileName = dir & "/book"
                Run(w, "SaveExcel")
                Assert.Equal({dir & "/book.xls に出力しました"}, boxes.Texts)
                lines = File.ReadAllLines(dir & "/book.xls")
                ' Each line is a row number followed by tab-separated cells; row 31 holds only the
                ' project block's date, in its ninth cell.
                Assert.Equal("31" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "日時 " & w.ProjectInfo14.Text, lines(5))
                ' Exactly one line starts with "picture", giving the timestamped png in dir
                ' followed by two numbers.
                Assert.Matches("^picture\t" & Text.RegularExpressions.Regex.Escape(dir) & "/\d{8}_\d{6}\.png\t433\.7\d*\t300$", lines.Single(Function(l) l.StartsWith("picture")))
            End Sub)
        Return lines
    End Function

    ''' <summary>
    ''' The opening shared by both sheet choices is the picture marker, then rows 27 to 30, with
    ''' provider lines in the first cell and project lines in the ninth.
    ''' </summary>
    Private Shared ReadOnly InfoBlocks As String() = {
        "[Picture]",
        "27" & vbTab & "プロバイダ情報" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "プロジェクト情報",
        "28" & vbTab & "株式会社 見本" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "名称 ブラケット試作",
        "29" & vbTab & "東京都" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "担当 ",
        "30" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "部署 "}

    <Fact>
    Public Sub SaveExcelOnOneSheetPutsTableUnderTheInfoBlocks()
        Dim lines = SaveExcel("1", ExampleFolder())
        Assert.Equal(InfoBlocks, lines.Take(5))
        Assert.Equal({"32" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "機械 MC-500",
                      "33" & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "備考 アルミ A5052"}, lines.Skip(6).Take(2))
        ' On one sheet the table header follows at row 37 and the tool table at row 44, with
        ' nothing written for row 43. The DR8.5 row ends after its name, with no tab for its empty
        ' cell.
        Assert.Equal({"37" & vbTab & "ツールパス名" & vbTab & "手続き名" & vbTab & "ID00011" & vbTab & "ID20126" & vbTab & "ID00012" & vbTab & "時間30019",
                      "38" & vbTab & "荒取り" & vbTab & "ポケット荒取り" & vbTab & "8000" & vbTab & vbTab & "1200" & vbTab & "00:25:20",
                      "39" & vbTab & vbTab & vbTab & "7500" & vbTab & vbTab & vbTab & "00:11:40",
                      "40" & vbTab & vbTab & vbTab & "7500" & vbTab & vbTab & vbTab & "00:13:40",
                      "41" & vbTab & "荒取り" & vbTab & "側面荒取り" & vbTab & "9000" & vbTab & vbTab & vbTab & "00:15:05",
                      "42" & vbTab & "仕上げ" & vbTab & "等高線仕上げ" & vbTab & "1500.5" & vbTab & vbTab & "3000" & vbTab & "00:21:40",
                      "44" & vbTab & "工具名" & vbTab & "ﾎﾙﾀﾞ全体高さ#1",
                      "45" & vbTab & "EM10" & vbTab & "60",
                      "46" & vbTab & "BEM6" & vbTab & "50",
                      "47" & vbTab & "DR8.5"}, lines.Skip(8).Take(10))
        ' Sheets 2 and 3 appear at the end only as markers.
        Assert.Equal({"[Sheet2]", "[Sheet3]"}, lines.Skip(19))
    End Sub

    <Fact>
    Public Sub SaveExcelOnTwoSheetsPutsTableOnSheetNamedTable()
        Dim lines = SaveExcel("2", ExampleFolder())
        Assert.Equal(InfoBlocks, lines.Take(5))
        ' With two sheets, a "[Table]" marker opens a sheet whose rows restart at 1: the header at
        ' row 1, procedures at 2 to 6, and tools from row 8.
        Assert.Equal({"[Table]",
                      "1" & vbTab & "ツールパス名" & vbTab & "手続き名" & vbTab & "ID00011" & vbTab & "ID20126" & vbTab & "ID00012" & vbTab & "時間30019",
                      "2" & vbTab & "荒取り" & vbTab & "ポケット荒取り" & vbTab & "8000" & vbTab & vbTab & "1200" & vbTab & "00:25:20"}, lines.Skip(9).Take(3))
        Assert.Equal({"6" & vbTab & "仕上げ" & vbTab & "等高線仕上げ" & vbTab & "1500.5" & vbTab & vbTab & "3000" & vbTab & "00:21:40",
                      "8" & vbTab & "工具名" & vbTab & "ﾎﾙﾀﾞ全体高さ#1",
                      "9" & vbTab & "EM10" & vbTab & "60",
                      "10" & vbTab & "BEM6" & vbTab & "50",
                      "11" & vbTab & "DR8.5",
                      "[Sheet3]"}, lines.Skip(15))
    End Sub

    <Fact>
    Public Sub ProviderLinesEndedByLfAloneAreSplitInHtmlAndExcel()
        Dim dir = ExampleFolder()
        WithMainWindow(
            Sub(w, boxes)
                OpenExample(w, dir)
                NC_Report.My.MySettings.Default.SaveType = "1"
                w.ProviderInfo1.Text = "line 1" & vbLf & "line 2"
                w.SaveFileDialog1.FileName = dir & "/page.html"
                Run(w, "SaveHTML")
                w.SaveFileDialog1.FileName = dir & "/book"
                Run(w, "SaveExcel")
                Assert.Contains("<div>line 1</div><div>line 2</div>", File.ReadAllText(dir & "/page.html", Encoding.GetEncoding("Shift-JIS")))
                Dim lines = File.ReadAllLines(dir & "/book.xls")
                ' A bare vbLf is enough to split the provider text: it gives two divs in HTML and
                ' rows 28 and 29 in Excel, and the table still starts at row 37.
                Assert.StartsWith("28" & vbTab & "line 1" & vbTab, lines(2))
                Assert.StartsWith("29" & vbTab & "line 2" & vbTab, lines(3))
                Assert.StartsWith("37" & vbTab & "ツールパス名" & vbTab, lines(8))
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveTxtAndHtmlIntoMissingFolderSayTheyFailed()
        Dim dir = ExampleFolder()
        WithMainWindow(
            Sub(w, boxes)
                OpenExample(w, dir)
                w.SaveFileDialog1.FileName = dir & "/missing/out"
                Run(w, "SaveTXT")
                w.SaveFileDialog1.FileName = dir & "/missing/page.html"
                Run(w, "SaveHTML")
                ' SaveTXT shows one failure message; SaveHTML shows two, the picture's failure
                ' before the page's.
                Assert.Equal({dir & "/missing/out への出力に失敗しました",
                              "画像の保存に失敗しました",
                              dir & "/missing/page.html への出力に失敗しました"}, boxes.Texts)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveExcelWithoutExcelShowsMessageAndWritesNothing()
        Dim dir = ExampleFolder()
        Dim stub = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ExcelStub.dll")
        WithMainWindow(
            Sub(w, boxes)
                OpenExample(w, dir)
                ' Moving ExcelStub.dll aside makes SaveExcel fail to start Excel; Finally moves it
                ' back so the other Excel tests still find it.
                File.Move(stub, stub & ".off")
                Try
                    w.SaveFileDialog1.FileName = dir & "/book"
                    Run(w, "SaveExcel")
                    Assert.Equal({"Excelアプリケーションを起動できませんでした。" & vbCrLf & "Excel形式での保存は、Excelがインストールされているマシンのみ実行可能です"}, boxes.Texts)
                    Assert.False(File.Exists(dir & "/book.xls"))
                Finally
                    File.Move(stub & ".off", stub)
                End Try
            End Sub)
    End Sub

End Class
