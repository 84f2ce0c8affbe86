''' <summary>
''' Lets the user pick and order a set of items, stored as a comma-separated ID list in
''' My.Settings.ViewID. Two pairs of list boxes work in parallel: the left pair holds the items of
''' the selected category that are not yet chosen, and the right pair holds the chosen items, with
''' display text in one list and the ID at the same index in the other. Every add, remove and move
''' changes both lists of a pair the same way so their indexes stay aligned. On load, the right pair
''' is filled from the setting, then category 0 is selected, which fills the left pair. OK saves the
''' right IDs in their order and reloads MainWindow's current file.
''' </summary>
Public Class ViewSetting

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click

        Dim i As Integer
        Dim NewViewid As String

        NewViewid = ""
        ' Joins the right-hand IDs in their displayed order, each followed by a comma; for "00264"
        ' and "00015" this builds "00264,00015," before the trim.
        For i = 0 To ListRightID.Items.Count - 1
            NewViewid += ListRightID.Items(i) & ","
        Next

        ' Drops the trailing comma, so the example becomes "00264,00015".
        NewViewid = NewViewid.TrimEnd(",")

        My.Settings.ViewID = NewViewid
        ' The setting is saved before OpenXML runs, so the reload comes after the new list is
        ' stored.
        My.Settings.Save()
        MainWindow.OpenXML(MainWindow.OpenFileDialog1.FileName)
        Me.Close()
    End Sub


    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    Private Sub ViewSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListRightItem.Items.Clear()
        ListRightID.Items.Clear()
        ' Each piece of the stored list becomes a resource key with "s" in front; "00264,00015"
        ' looks up "s00264" and then "s00015".
        Dim Viewid = Split(My.Settings.ViewID, ",")
        For i = 0 To Viewid.Length - 1
            ' An ID with no resource string is skipped, so it is left out of both right lists and
            ' is not written back on OK.
            If My.Resources.ResourceManager.GetString("s" & Viewid(i)) <> Nothing Then
                ListRightItem.Items.Add(My.Resources.ResourceManager.GetString("s" & Viewid(i)))
                ListRightID.Items.Add(Viewid(i))
            End If
        Next
        ' Changing the index raises SelectedIndexChanged, which fills the left lists. This must
        ' run after the right lists are filled, because AddItem leaves out names that are already
        ' chosen.
        ComboCategory.SelectedIndex = 0 'Initialize
    End Sub

    Private Sub ComboCategory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboCategory.SelectedIndexChanged
        Dim ItemID() As String
        ' Each category index has its own fixed ID array that is handed to AddItem. Any index not
        ' listed here leaves the left lists as they were.
        Select Case ComboCategory.SelectedIndex
            Case 0 'アプローチおよびリトラクト
                ItemID = {"00264", "20012", "00015", "00017", "00240", "00260", "00230", "00232"}
                AddItem(ItemID)
            Case 1 '安全共通点
                ItemID = {"00366", "00367", "00368", "03303", "03217"}
                AddItem(ItemID)
            Case 2 'エントリ点と終了点
                ItemID = {"00016", "00314", "20191", "20195", "00030", "00451", "00086"}
                AddItem(ItemID)
            Case 3 '加工パラメータ
                ItemID = {"20116", "03222", "03224", "03209", "03203", "20117", "20118", "03206", "03201", "03211", _
                            "00618", "20174", "03204", "03205", "03207", "03208", "03202"}
                AddItem(ItemID)
            Case 4 '境界設定
                ItemID = {"00020", "00262", "00022", "00241"}
                AddItem(ItemID)
            Case 5 '工具軌道
                ItemID = {"00200", "00256", "03403", "00023", "00024", "03320", "00274", "20197", "20273", "20178", _
                            "20146", "20141", "00471", "20142", "00027", "03405", "20140", "00026", "00319", "00224", _
                            "00040", "00080", "20104", "20102", "20013", "00028", "20133", "00269", "20260", "00050", _
                            "00125", "20145", "00079", "20124", "20190", "20189", "20147", "20136", "00460", "00012", _
                            "00011", "03406"}
                AddItem(ItemID)
            Case 6 '工具とホルダ
                ItemID = {"03001", "03021", "03023", "03024", "03025", "03041", "03026", "03031", "03039", "03038", _
                            "03040", "03042", "03052", "03057", "03058", "03059"}
                AddItem(ItemID)
            Case 7 '公差およびオフセット
                ItemID = {"00063", "00218", "00025", "00225", "20568", "00257", "00055", "00057", "20391"}
                AddItem(ItemID)
            Case 8 '高速加工
                ItemID = {"20572"}
                AddItem(ItemID)
            Case 9 '最適化
                ItemID = {"20015"}
                AddItem(ItemID)
            Case 10 'ジオメトリ
                ItemID = {"00035", "20069", "00044", "00043", "00373"}
                AddItem(ItemID)
            Case 11 'ストック・シャンク・ホルダの管理
                ItemID = {"00374", "00467", "20304", "20574"}
                AddItem(ItemID)
            Case 12 '手続きパラメータ
                ItemID = {"99999", "99998", "30005", "30007", "30008", "30010", "30011", "30012", "30013", "30014", "30015", "30016", "30017", "30018", "30019", "30020", "30021", "30022"}
                AddItem(ItemID)
            Case 13 '電極加工
                ItemID = {"20571"}
                AddItem(ItemID)
            Case 14 '補助輪郭作成
                ItemID = {"20460"}
                AddItem(ItemID)
            Case 15 'レベル間加工
                ItemID = {"00327", "00068", "00336", "20530", "00461", "00505", "00501", "00503", "00297", "00334", _
                            "00502", "00013", "00345"}
                AddItem(ItemID)
            Case 16 'レベル接続
                ItemID = {"20569"}
                AddItem(ItemID)
            Case 17 'Z制限
                ItemID = {"20573"}
                AddItem(ItemID)
            Case 18 'ドリルパラメータ
                ItemID = {"30023", "30024", "30026", "30027", "30028", "30029", "30030", "30031", "30032", "30033", "30034", "30035", "30036", "30037", "30038", "30039", "30040", "30041", "30042", "30043", "30044", "30045"}
                AddItem(ItemID)
        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds both left lists from the given IDs and skips any item whose display name is already
    ''' in the right list. The check is by name, not by ID.
    ''' </summary>
    Private Sub AddItem(ByVal ItemID() As String)
        ListLeftItem.Items.Clear()
        ListLeftID.Items.Clear()
        For i = 0 To ItemID.Length - 1
            Dim ItemName As String
            ItemName = My.Resources.ResourceManager.GetString("s" & ItemID(i))
            If ListRightItem.Items.Contains(ItemName) = False Then
                ListLeftItem.Items.Add(ItemName)
                ListLeftID.Items.Add(ItemID(i))
            End If
        Next
    End Sub

    Private Sub ButtonAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddItem.Click
        Dim SelectIndex As Integer
        SelectIndex = ListLeftItem.SelectedIndex
        ' A SelectedIndex of -1 means nothing is selected, so the click does nothing.
        If SelectIndex > -1 Then
            ' The item is appended to the end of the right lists and removed from both left lists
            ' at the same index.
            ListRightItem.Items.Add(ListLeftItem.Items(SelectIndex))
            ListRightID.Items.Add(ListLeftID.Items(SelectIndex))
            ListLeftItem.Items.RemoveAt(SelectIndex)
            ListLeftID.Items.RemoveAt(SelectIndex)


            If ListLeftItem.Items.Count = 0 Then
                Exit Sub
            ElseIf ListLeftItem.Items.Count <= SelectIndex Then
                ListLeftItem.SelectedIndex = SelectIndex - 1
            Else
                ListLeftItem.SelectedIndex = SelectIndex
            End If
        End If
    End Sub

    Private Sub ButtonDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteItem.Click
        Dim SelectIndex As Integer
        SelectIndex = ListRightItem.SelectedIndex
        If SelectIndex > -1 Then
            ListRightItem.Items.RemoveAt(SelectIndex)
            ListRightID.Items.RemoveAt(SelectIndex)
            ' Calls the category handler directly to rebuild the left lists, so the removed item
            ' shows up there again if it belongs to the current category.
            ComboCategory_SelectedIndexChanged(ComboCategory, System.EventArgs.Empty)

            ' Uses the same rule as adding: the selection stays at the removed item's position, or
            ' moves to the new last item when the old last item was removed.
            If ListRightItem.Items.Count = 0 Then
                Exit Sub
            ElseIf ListRightItem.Items.Count <= SelectIndex Then
                ListRightItem.SelectedIndex = SelectIndex - 1
            Else
                ListRightItem.SelectedIndex = SelectIndex
            End If
        End If
    End Sub

    Private Sub ButtonUpItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUpItem.Click
        Dim SelectIndex As Integer
        SelectIndex = ListRightItem.SelectedIndex

        ' Index 0 is excluded because the top item cannot move up.
        If SelectIndex > 0 Then
            ' A copy is inserted one place above, which pushes the original down to SelectIndex +
            ' 1, where it is then removed. From index 3, the copy goes to 2 and the original at 4
            ' is deleted.
            ListRightItem.Items.Insert(SelectIndex - 1, ListRightItem.Items(SelectIndex))
            ListRightID.Items.Insert(SelectIndex - 1, ListRightID.Items(SelectIndex))
            ListRightItem.Items.RemoveAt(SelectIndex + 1)
            ListRightID.Items.RemoveAt(SelectIndex + 1)
            ListRightItem.SelectedIndex = SelectIndex - 1
        End If

    End Sub

    Private Sub ButtonDownItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDownItem.Click
        Dim SelectIndex As Integer
        SelectIndex = ListRightItem.SelectedIndex

        ' The last item is excluded because there is nothing below it.
        If SelectIndex > -1 AndAlso SelectIndex < ListRightItem.Items.Count - 1 Then
            ' Inserting at SelectIndex + 2 puts the copy after the next item. Removing the
            ' original then shifts it to SelectIndex + 1. From index 1 in four items, the copy
            ' goes to 3, index 1 is removed, and the item ends up at 2.
            ListRightItem.Items.Insert(SelectIndex + 2, ListRightItem.Items(SelectIndex))
            ListRightID.Items.Insert(SelectIndex + 2, ListRightID.Items(SelectIndex))
            ListRightItem.Items.RemoveAt(SelectIndex)
            ListRightID.Items.RemoveAt(SelectIndex)
            ListRightItem.SelectedIndex = SelectIndex + 1
        End If

    End Sub
End Class
