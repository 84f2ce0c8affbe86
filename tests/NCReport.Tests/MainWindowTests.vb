Imports System.IO

''' <summary>
''' Exercises the main window's loading paths on a fresh copy of the example folder. OpenXML fills
''' the project-info fields, the total-time label, grid DG, the picture and the save dialog's
''' default name, while OpenTool fills DG2 and switches tabs. Other tests toggle the info panels
''' with ButtonUP and feed in an invalid id and bad files, checking the texts the MessageBoxes
''' helper collected.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub ReportOpensIntoProjectInfoTotalTimeAndTable()
        Dim dir = ExampleFolder()
        WithMainWindow(
            Sub(w, boxes)
                w.OpenXML(Path.Combine(dir, "report.xml"))
                Assert.Empty(boxes.Texts)
                Assert.Equal("ブラケット試作", w.ProjectInfo11.Text)
                Assert.Equal("MC-500", w.ProjectInfo15.Text)
                Assert.Equal("アルミ A5052", w.ProjectInfo16.Text)
                Assert.Equal("総計加工時間 01:02:05", w.TotalNCTime.Text)
                ' Columns follow the default ViewID that WithMainWindow's reset restored, one per
                ' id in its order.
                Assert.Equal({"ツールパス名", "手続き名", "ID00011", "ID20126", "ID00012", "時間30019"}, w.DG.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText).ToArray())
                Assert.Equal({"荒取り|ポケット荒取り|8000||1200|00:25:20",
                              "||7500|||00:11:40",
                              "||7500|||00:13:40",
                              "荒取り|側面荒取り|9000|||00:15:05",
                              "仕上げ|等高線仕上げ|1500.5||3000|00:21:40"}, Cells(w.DG))
                Assert.Equal(New Size(240, 166), w.PictureBox1.Image.Size)
                ' The default save path is the copied folder, where ExampleFolder pointed the
                ' report, plus "仕上げ.MC-500"; separators are normalised so either form compares
                ' equal.
                Assert.Equal(Path.Combine(dir, "仕上げ.MC-500").Replace("/", "\"), w.SaveFileDialog1.FileName.Replace("/", "\"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ToolFileOpensIntoToolTableWithHolderAndSpindle()
        Dim dir = ExampleFolder()
        WithMainWindow(
            Sub(w, boxes)
                ' ViewTool is set before OpenTool, which builds DG2's columns from it; tools
                ' without a given holder part or spindle get empty cells.
                NC_Report.My.MySettings.Default.ViewTool = "工具名,刃長,ﾎﾙﾀﾞ番号,ﾎﾙﾀﾞ上部径#1,ﾎﾙﾀﾞ全体高さ#2,ｽﾋﾟﾝﾄﾞﾙ全体高さ#1,ﾎﾙﾀﾞ下部径#3,有効長"
                w.OpenTool(Path.Combine(dir, "tools.xml"))
                Assert.Empty(boxes.Texts)
                Assert.Equal(1, w.TC.SelectedIndex)
                Assert.Equal({"EM10|25|BT40-C20|32|35|200||",
                              "BEM6|12|BT40-C12|25||||",
                              "DR8.5|40||||||"}, Cells(w.DG2))
            End Sub)
    End Sub

    <Fact>
    Public Sub ToggleHidesInfoPanelsAndGrowsGridThenBack()
        WithMainWindow(
            Sub(w, boxes)
                Dim height = w.DG.Height
                w.ButtonUP.PerformClick()
                Assert.False(w.ProviderInfo.Visible Or w.ProjectInfo.Visible Or w.PictureBox1.Visible)
                ' Hiding the panels lifts TC from 396 to 52, and both grids grow by exactly that
                ' 344; a second click restores panels, position and height.
                Assert.Equal(52, w.TC.Top)
                Assert.Equal(height + 344, w.DG.Height)
                Assert.Equal(height + 344, w.DG2.Height)
                w.ButtonUP.PerformClick()
                Assert.True(w.ProviderInfo.Visible And w.ProjectInfo.Visible And w.PictureBox1.Visible)
                Assert.Equal(396, w.TC.Top)
                Assert.Equal(height, w.DG.Height)
            End Sub)
    End Sub

    <Fact>
    Public Sub InvalidIdShowsMessageAndStopsColumnsThere()
        Dim dir = ExampleFolder()
        WithMainWindow(
            Sub(w, boxes)
                ' Columns are built only up to the invalid "1x": the message names it, and the
                ' grid keeps three columns, the last two with empty headers and cells.
                NC_Report.My.MySettings.Default.ViewID = "99999,1x,00012"
                w.OpenXML(Path.Combine(dir, "report.xml"))
                Assert.Equal({"無効なIDが含まれています:1x"}, boxes.Texts)
                Assert.Equal({"手続き名", "", ""}, w.DG.Columns.Cast(Of DataGridViewColumn).Select(Function(c) c.HeaderText).ToArray())
                Assert.Equal("ポケット荒取り||", Cells(w.DG).First())
            End Sub)
    End Sub

    <Fact>
    Public Sub MissingOrNonXmlFilesShowMessageAndLeaveTables()
        Dim dir = ExampleFolder()
        WithMainWindow(
            Sub(w, boxes)
                w.OpenXML(Path.Combine(dir, "report.xml"))
                w.OpenTool(Path.Combine(dir, "tools.xml"))
                Dim table = Cells(w.DG)
                Dim tools = Cells(w.DG2)
                ' Each bad open shows one message, in call order, and leaves both grids as they
                ' were.
                Dim missing = Path.Combine(dir, "none.xml")
                w.OpenXML(missing)
                w.OpenXML(Path.Combine(dir, "part.png"))
                w.OpenTool(missing)
                w.OpenTool(Path.Combine(dir, "part.png"))
                Assert.Equal({"指定されたファイルは存在しません " & missing, "指定ファイルはXMLファイルではありません",
                              "指定されたファイルは存在しません " & missing, "指定ファイルはXMLファイルではありません"}, boxes.Texts)
                Assert.Equal(table, Cells(w.DG))
                Assert.Equal(tools, Cells(w.DG2))
            End Sub)
    End Sub

End Class
