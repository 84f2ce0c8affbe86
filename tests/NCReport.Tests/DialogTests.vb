Imports System.IO

''' <summary>
''' Drives the program's settings dialogs (the options form and the procedure and tool column
''' pickers) inside WithMainWindow, which resets My.Settings and shows the main window first. Each
''' test shows a form from My.MyProject.Forms, sets its controls and clicks its buttons with
''' PerformClick. It then checks the list boxes, the shared Default settings and a fresh MySettings
''' instance, which reads only what Save persisted. The column tests open example files beforehand,
''' so that the reload that OK triggers can be checked in the main window's grids.
''' </summary>
Public Class DialogTests

    <Fact>
    Public Sub OptionsOkSavesFormatAndSheetChoiceForNextLoad()
        WithMainWindow(
            Sub(w, boxes)
                ' My.MyProject.Forms returns the form's default instance and builds a new one once
                ' the old one is disposed, so asking again after OK gives a fresh form that loads
                ' its state from the saved settings.
                Dim options = NC_Report.My.MyProject.Forms.FormSetting
                options.Show()
                options.RadioSepSheet.Checked = True
                options.RadioHTML.Checked = True
                ' Button1 acts as OK: it disposes the form and saves the choices. The asserts
                ' below show them stored as Format "3" for HTML and SaveType "2" for separate
                ' sheets.
                options.Button1.PerformClick()
                Assert.True(options.IsDisposed)
                ' A new MySettings reads the persisted values instead of the in-memory Default, so
                ' it shows what the next program start would load.
                Dim nextStart As New NC_Report.My.MySettings()
                Assert.Equal("3", nextStart.Format)
                Assert.Equal("2", nextStart.SaveType)
                options = NC_Report.My.MyProject.Forms.FormSetting
                options.Show()
                Assert.True(options.RadioHTML.Checked)
                Assert.True(options.RadioSepSheet.Checked)
                ' The reopened form restores both radio buttons from settings and keeps PanelExcel
                ' disabled while HTML is the chosen format.
                Assert.False(options.PanelExcel.Enabled)
                options.RadioTXT.Checked = True
                options.Button1.PerformClick()
                ' TXT is stored as Format "2"; Default is checked here because OK writes through
                ' it.
                Assert.Equal("2", NC_Report.My.MySettings.Default.Format)
            End Sub)
    End Sub

    <Fact>
    Public Sub OptionsCancelDropsTheUnsavedChange()
        WithMainWindow(
            Sub(w, boxes)
                Dim options = NC_Report.My.MyProject.Forms.FormSetting
                options.Show()
                ' Unchecking the box already writes OpenFile into Default, so Cancel (Button2) has
                ' to put the value back; after Cancel it is True again, the value Reset left.
                options.CheckOpenFile.Checked = False
                Assert.False(NC_Report.My.MySettings.Default.OpenFile)
                options.Button2.PerformClick()
                Assert.True(NC_Report.My.MySettings.Default.OpenFile)
            End Sub)
    End Sub

    <Fact>
    Public Sub OptionsResetsEverySettingAfterYes()
        WithMainWindow(
            Sub(w, boxes)
                Dim settings = NC_Report.My.MySettings.Default
                ' Non-default values are saved first so the reset can be told apart both in memory
                ' and in the persisted file.
                settings.ViewID = "99999"
                settings.ViewTool = "工具名"
                settings.Format = "3"
                settings.ProviderInfoTxt = "株式会社 見本"
                settings.Save()
                Dim options = NC_Report.My.MyProject.Forms.FormSetting
                options.Show()
                ' ButtonDefault asks for confirmation in a message box, which the MessageBoxes
                ' timer answers with Answer; No leaves ViewID as it was.
                boxes.Answer = DialogResult.No
                options.ButtonDefault.PerformClick()
                Assert.Equal("99999", settings.ViewID)
                boxes.Answer = DialogResult.Yes
                options.ButtonDefault.PerformClick()
                ' Each click shows exactly one message box, so No and Yes give two texts, and Yes
                ' also closes the form.
                Assert.Equal(2, boxes.Texts.Count)
                Assert.True(options.IsDisposed)
                ' Both the Default object and a freshly loaded instance must hold the defaults,
                ' proving the reset was saved and not only applied in memory.
                For Each settingsNow In {settings, New NC_Report.My.MySettings()}
                    Assert.Equal("99998,99999,00011,20126,00012,30019", settingsNow.ViewID)
                    Assert.Equal("工具名,工具径,ｺｰﾅｰR,刃長,ﾎﾙﾀﾞ番号,ﾎﾙﾀﾞ全体高さ#1", settingsNow.ViewTool)
                    Assert.Equal("1", settingsNow.Format)
                    Assert.Equal("", settingsNow.ProviderInfoTxt)
                Next
            End Sub)
    End Sub

    ''' <summary>
    ''' Flattens a ListBox's items to strings in display order so whole lists can be compared with
    ''' Assert.Equal.
    ''' </summary>
    Private Shared Function Items(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of Object).Select(Function(i) CStr(i)).ToArray()
    End Function

    <Fact>
    Public Sub ProcedureColumnsLoadSavedIdsAndFillCategoryWithoutShownNames()
        WithMainWindow(
            Sub(w, boxes)
                ' Of these four ids, 12345 is dropped from both right-hand lists, while 00264 is
                ' kept and shown as "ID00264".
                NC_Report.My.MySettings.Default.ViewID = "99999,12345,30022,00264"
                Dim columns = NC_Report.My.MyProject.Forms.ViewSetting
                columns.Show()
                Assert.Equal({"手続き名", "総計加工時間", "ID00264"}, Items(columns.ListRightItem))
                Assert.Equal({"99999", "30022", "00264"}, Items(columns.ListRightID))
                ' ListLeftID and ListLeftItem run in parallel, index by index: 20012 at index 0 is
                ' shown as "ID20012".
                Assert.Equal({"20012", "00015", "00017", "00240", "00260", "00230", "00232"}, Items(columns.ListLeftID))
                Assert.Equal("ID20012", columns.ListLeftItem.Items(0))
                ' Choosing category 12 refills both left lists: 99998 shows as "ツールパス名", the last
                ' entry as "時間30021", and 30022, already on the right, is absent.
                columns.ComboCategory.SelectedIndex = 12
                Assert.Equal({"99998", "30005"}, Items(columns.ListLeftID).Take(2))
                Assert.Equal({"ツールパス名", "ID30005"}, Items(columns.ListLeftItem).Take(2))
                Assert.Equal("時間30021", columns.ListLeftItem.Items(columns.ListLeftItem.Items.Count - 1))
                ' Cancel closes without touching ViewID, so even the dropped 12345 survives in the
                ' saved string.
                columns.ButtonCancel.PerformClick()
                Assert.Equal("99999,12345,30022,00264", NC_Report.My.MySettings.Default.ViewID)
            End Sub)
    End Sub

    <Fact>
    Public Sub ProcedureColumnsMoveInStepAndOkReloadsReport()
        Dim dir = ExampleFolder()
        WithMainWindow(
            Sub(w, boxes)
                w.OpenFileDialog1.FileName = Path.Combine(dir, "report.xml")
                w.OpenXML(w.OpenFileDialog1.FileName)
                Dim columns = NC_Report.My.MyProject.Forms.ViewSetting
                columns.Show()
                columns.ComboCategory.SelectedIndex = 12
                ' With the default columns on the right, category 12 lists 30022 last; adding it
                ' appends "総計加工時間" to the right list.
                columns.ListLeftItem.SelectedIndex = columns.ListLeftItem.Items.Count - 1
                columns.ButtonAddItem.PerformClick()
                ' After an add, the left selection stays at the last index of the now shorter
                ' list.
                Assert.Equal(columns.ListLeftItem.Items.Count - 1, columns.ListLeftItem.SelectedIndex)
                ' Traced from [ツールパス名, 手続き名, ID00011, ID20126, ID00012, 時間30019, 総計加工時間]: Down on
                ' 0 swaps the first two, and Up on 2 moves ID00011 to 1 with the selection
                ' following it. Delete on 3 removes ID20126, and Up on the first item or Down on
                ' the last changes nothing.
                columns.ListRightItem.SelectedIndex = 0
                columns.ButtonDownItem.PerformClick()
                columns.ListRightItem.SelectedIndex = 2
                columns.ButtonUpItem.PerformClick()
                Assert.Equal(1, columns.ListRightItem.SelectedIndex)
                columns.ListRightItem.SelectedIndex = 3
                columns.ButtonDeleteItem.PerformClick()
                columns.ListRightItem.SelectedIndex = 0
                columns.ButtonUpItem.PerformClick()
                columns.ListRightItem.SelectedIndex = 5
                columns.ButtonDownItem.PerformClick()
                Assert.Equal({"手続き名", "ID00011", "ツールパス名", "ID00012", "時間30019", "総計加工時間"}, Items(columns.ListRightItem))
                Assert.Equal({"99999", "00011", "99998", "00012", "30019", "30022"}, Items(columns.ListRightID))
                ' OK saves the right-hand ids in order and reloads the open report, so DG's cells
                ' follow the new columns; the total-time cell of the last row is empty.
                columns.ButtonOK.PerformClick()
                Assert.Equal("99999,00011,99998,00012,30019,30022", NC_Report.My.MySettings.Default.ViewID)
                Assert.Equal("等高線仕上げ|1500.5|仕上げ|3000|00:21:40|", Cells(w.DG).Last())
                Assert.Equal("総計加工時間", w.DG.Columns(5).HeaderText)
            End Sub)
    End Sub

    <Fact>
    Public Sub ToolColumnsLoadMoveInOrderAndOkReloadsToolFile()
        Dim dir = ExampleFolder()
        WithMainWindow(
            Sub(w, boxes)
                w.OpenFileDialog3.FileName = Path.Combine(dir, "tools.xml")
                w.OpenTool(w.OpenFileDialog3.FileName)
                Dim columns = NC_Report.My.MyProject.Forms.ToolViewSetting
                columns.Show()
                ' The right list comes from the reset ViewTool, and the 56 names on the left
                ' exclude ｺｰﾅｰR, which is already on the right.
                Assert.Equal({"工具名", "工具径", "ｺｰﾅｰR", "刃長", "ﾎﾙﾀﾞ番号", "ﾎﾙﾀﾞ全体高さ#1"}, Items(columns.ListRightItem))
                Assert.Equal(56, columns.ListLeftItem.Items.Count)
                Assert.DoesNotContain("ｺｰﾅｰR", Items(columns.ListLeftItem))
                columns.ListLeftItem.SelectedItem = "ｽﾋﾟﾝﾄﾞﾙ全体高さ#1"
                columns.ButtonAddItem.PerformClick()
                columns.ListRightItem.SelectedIndex = 2
                columns.ButtonDeleteItem.PerformClick()
                ' Deleting ｺｰﾅｰR returns it to the left list at index 9, its place in the list's
                ' order, rather than at the end, which would be index 55; the right selection
                ' stays at 2.
                Assert.Equal(9, Array.IndexOf(Items(columns.ListLeftItem), "ｺｰﾅｰR"))
                Assert.Equal(2, columns.ListRightItem.SelectedIndex)
                ' Up moves 刃長 from 2 to 1, then Down on index 0 swaps 工具名 past it, giving the
                ' order checked below.
                columns.ButtonUpItem.PerformClick()
                columns.ListRightItem.SelectedIndex = 0
                columns.ButtonDownItem.PerformClick()
                Assert.Equal({"刃長", "工具名", "工具径", "ﾎﾙﾀﾞ番号", "ﾎﾙﾀﾞ全体高さ#1", "ｽﾋﾟﾝﾄﾞﾙ全体高さ#1"}, Items(columns.ListRightItem))
                ' OK saves the names comma-joined into ViewTool and reloads tools.xml, so DG2's
                ' cells follow the new column order, empty where a tool has no value.
                columns.ButtonOK.PerformClick()
                Assert.Equal("刃長,工具名,工具径,ﾎﾙﾀﾞ番号,ﾎﾙﾀﾞ全体高さ#1,ｽﾋﾟﾝﾄﾞﾙ全体高さ#1", NC_Report.My.MySettings.Default.ViewTool)
                Assert.Equal({"25|EM10|10|BT40-C20|60|200", "12|BEM6|6|BT40-C12|50|", "40|DR8.5|8.5|||"}, Cells(w.DG2))
            End Sub)
    End Sub

End Class
