''' <summary>
''' A dialog for choosing which tool fields to display and in what order. The right list holds the
''' chosen fields in display order, restored on load from a comma-separated setting. The left list
''' is rebuilt from a fixed catalogue and leaves out anything already on the right. The add, delete
''' and move buttons shift entries between and within the lists. OK saves the right list back to the
''' setting and asks MainWindow to reopen the current tool file so the new layout is used.
''' </summary>
Public Class ToolViewSetting

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Call Me.Close()
    End Sub

    Private Sub ButtonOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOK.Click
        Dim cnt As Int32
        'リストの値・文字列に
        Dim ToolDataIDSave As String = ""
        For cnt = 0 To ListRightItem.Items.Count - 1
            ' Each entry gets a trailing comma. For example, items A and B build "A,B,".
            ToolDataIDSave += (ListRightItem.Items.Item(cnt) & ",")
        Next
        ' TrimEnd strips every trailing comma, so "A,B," becomes "A,B". An empty right list saves
        ' an empty string.
        ToolDataIDSave = ToolDataIDSave.TrimEnd(",")
        '保存
        My.Settings.ViewTool = ToolDataIDSave
        ' Saving here persists the order, so the next Load restores the same order.
        My.Settings.Save()

        '表示の更新
        MainWindow.OpenTool(MainWindow.OpenFileDialog3.FileName)

        Call Me.Close()
    End Sub


    ''' <summary>
    ''' Rebuilds the left list from the catalogue. It depends on the current right list, so call it
    ''' after the right list changes.
    ''' </summary>
    Private Sub CreateLst()  'リスト生成
        Dim DataItemLst() As String = {
        "DZ送り(%)",
        "DZ送り開始",
        "Vc",
        "ｱﾌﾟﾛｰﾁ長さ",
        "ｱﾌﾟﾛｰﾁ半径",
        "ｴﾝﾄﾘ角度",
        "ｴﾝﾄﾘ送り(%)",
        "ｸｰﾗﾝﾄ",
        "ｹﾞｰｼﾞ長",
        "ｺｰﾅｰR",
        "ｺｰﾅｰ送り(%)",
        "ｻｲﾄﾞｽﾃｯﾌﾟ",
        "ｻｲﾄﾞ送り(%)",
        "ｼｬﾝｸ円錐高さ",
        "ｼｬﾝｸ下部径",
        "ｼｬﾝｸ上部径",
        "ｼｬﾝｸ全体高さ",
        "ｽﾋﾟﾝﾄﾞﾙ円錐高さ#1",
        "ｽﾋﾟﾝﾄﾞﾙ下部径#1",
        "ｽﾋﾟﾝﾄﾞﾙ上部径#1",
        "ｽﾋﾟﾝﾄﾞﾙ全体高さ#1",
        "ﾀﾞｳﾝｽﾃｯﾌﾟ",
        "ﾀﾞｳﾝ送り(%)",
        "ﾃｰﾊﾟ角度",
        "ﾌﾟﾗﾝｼﾞｻｲｽﾞ",
        "ﾌﾟﾗﾝｼﾞ送り(%)",
        "ﾎﾙﾀﾞ円錐高さ#1",
        "ﾎﾙﾀﾞ円錐高さ#2",
        "ﾎﾙﾀﾞ円錐高さ#3",
        "ﾎﾙﾀﾞ円錐高さ#4",
        "ﾎﾙﾀﾞ下部径#1",
        "ﾎﾙﾀﾞ下部径#2",
        "ﾎﾙﾀﾞ下部径#3",
        "ﾎﾙﾀﾞ下部径#4",
        "ﾎﾙﾀﾞ上部径#1",
        "ﾎﾙﾀﾞ上部径#2",
        "ﾎﾙﾀﾞ上部径#3",
        "ﾎﾙﾀﾞ上部径#4",
        "ﾎﾙﾀﾞ全体高さ#1",
        "ﾎﾙﾀﾞ全体高さ#2",
        "ﾎﾙﾀﾞ全体高さ#3",
        "ﾎﾙﾀﾞ全体高さ#4",
        "ﾎﾙﾀﾞ番号",
        "加工方向",
        "回転数",
        "公差",
        "工具ｺﾒﾝﾄ",
        "工具径",
        "工具寿命",
        "工具名",
        "止まり穴径",
        "主軸回転方向",
        "終了送り(%)",
        "刃数",
        "刃長",
        "切削ﾓｰﾄﾞ",
        "切削方法",
        "接続",
        "先端",
        "前進ｽﾃｯﾌﾟ",
        "送り",
        "有効長"
    } '選択項目
        'リストに項目をセット
        Call AddItem(DataItemLst)
    End Sub


    Private Sub AddItem(ByVal ItemLst() As String)
        '全項目一旦クリア
        ListLeftItem.Items.Clear()
        'リストの項目
        For i = 0 To ItemLst.Length - 1
            ' Catalogue order is kept. A saved name that is not in the catalogue stays only on the
            ' right.
            If ListRightItem.Items.Contains(ItemLst(i)) = False Then '選択済みの項目を非表示
                ListLeftItem.Items.Add(ItemLst(i))
            End If
        Next i
    End Sub

    Private Sub ButtonAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddItem.Click
        Dim idx = ListLeftItem.SelectedIndex
        If idx > -1 Then '未選択でない場合
            ListRightItem.Items.Add(ListLeftItem.Items(idx)) '選択されている項目を｢項目を表示する｣に追加
            ListLeftItem.Items.RemoveAt(idx)    '選択されている項目を削除
            If ListLeftItem.Items.Count = 0 Then Exit Sub
            ' Keeps a selection near the removed row. For example, removing idx 2 of 3 leaves a
            ' count of 2, so row 1 is selected.
            If ListLeftItem.Items.Count <= idx Then
                ListLeftItem.SelectedIndex = idx - 1
            Else
                ListLeftItem.SelectedIndex = idx
            End If
        End If
    End Sub

    Private Sub ButtonDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDeleteItem.Click
        Dim idx = ListRightItem.SelectedIndex
        If idx > -1 Then '未選択でない場合
            ListRightItem.Items.RemoveAt(idx)    '選択されている項目を削除
            ' Rebuilding, rather than appending, puts the removed field back in its catalogue
            ' position.
            Call CreateLst() '元に戻す

            If ListRightItem.Items.Count = 0 Then Exit Sub

            If ListRightItem.Items.Count <= idx Then
                ListRightItem.SelectedIndex = idx - 1
            Else
                ListRightItem.SelectedIndex = idx
            End If
        End If
    End Sub

    Private Sub ButtonUpItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUpItem.Click
        Dim idx = ListRightItem.SelectedIndex
        ' Using idx > 0 skips both the no-selection case and the top row.
        If idx > 0 Then '未選択でない場合
            ListRightItem.Items.Insert(idx - 1, ListRightItem.Items(idx))
            ' The original row was pushed down by the insert, so it is now at idx+1. For example,
            ' moving B up in [A,B,C] gives [B,A,B,C] after the insert, then [B,A,C].
            ListRightItem.Items.RemoveAt(idx + 1)
            ListRightItem.SelectedIndex = idx - 1
        End If
    End Sub

    Private Sub ButtonDownItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDownItem.Click
        Dim idx = ListRightItem.SelectedIndex
        If idx > -1 AndAlso idx < ListRightItem.Items.Count - 1 Then '未選択でない場合
            ' Inserting at idx+2 places a copy after the next row. For example, moving A down in
            ' [A,B,C] gives [A,B,A,C], and removing idx 0 gives [B,A,C].
            ListRightItem.Items.Insert(idx + 2, ListRightItem.Items(idx))
            ListRightItem.Items.RemoveAt(idx)
            ListRightItem.SelectedIndex = idx + 1
        End If
    End Sub

    Private Sub ToolViewSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        '表示する項目の設定値をコピー
        ListRightItem.Items.Clear()
        ' RemoveEmptyEntries turns an empty setting into no items rather than one blank item.
        Dim TempLst() As String = My.Settings.ViewTool.Split({","c}, StringSplitOptions.RemoveEmptyEntries)
        For i = 0 To TempLst.Length - 1
            ListRightItem.Items.Add(TempLst(i))
        Next
        ' This must run after the right list is filled so that chosen fields are excluded from the
        ' left list.
        Call CreateLst()
    End Sub

End Class
