' Exports the form's data to a new Excel workbook through late-bound COM automation and saves it
' as .xls. Excel is started first, and its first sheet gets either only the tables or a "Picture"
' layout. That layout has provider and project boxes and the PictureBox image, and the tables go
' below it or onto the second sheet, depending on settings. DG is written as a header row plus
' data, with DG2 after it when it has rows. The workbook is then saved, closed and Excel quit,
' optionally reopened, and the COM objects are released.
Partial Public Class MainWindow
    Inherits System.Windows.Forms.Form

#Region "Save excel"
    Private Function SaveExcel() As Integer

        ' Typed as Object so that every Excel call binds at run time.
        Dim NewXL, books, newBook As Object
        NewXL = Nothing
        books = Nothing
        newBook = Nothing
        Dim sheets As Object
        Dim inc As Integer
        Dim sheet As Object = Nothing

        Try
            NewXL = CreateObject("Excel.Application")
            books = NewXL.Workbooks
            newBook = books.Add(Type.Missing)
            sheets = newBook.Sheets
        Catch ex As Exception
            ' If Excel cannot be started, the error is shown and the function leaves before any
            ' sheet work, with nothing yet to release.
            MessageBox.Show("Excelアプリケーションを起動できませんでした。" + vbCrLf + _
            "Excel形式での保存は、Excelがインストールされているマシンのみ実行可能です", "NC Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End Try

        If My.Settings.OnlyTable = True Then
            ' inc is the row offset above the table header; zero puts the header in row 1.
            inc = 0
            sheet = sheets.Item(1)
            sheet.Name = "Table"
        Else
            Dim b As Integer
            sheet = sheets.Item(1)
            sheet.Name = "Picture"

            Dim Addr() As String
            ' CRLF is normalized to LF first so each text line becomes one row.
            Addr = Split(Me.ProviderInfo1.Text.Replace(vbCrLf, vbLf), vbLf)

            ' Columns 1–7 form the provider box and 9–15 the project box, with row 27 as their
            ' grey heading. Border indexes 7–10 are Excel's left, top, bottom and right edges. The
            ' provider box ends at 27 + Addr.Length, while the project box always ends at row 33
            ' because it has six rows (28–33).
            For b = 1 To 7
                sheet.Cells(27, b).Interior.Color = RGB(200, 200, 200)
                sheet.Cells(27, b).Borders(8).Weight = 3
                sheet.Cells(27, b).Borders(9).Weight = 3
                sheet.Cells(27 + Addr.Length, b).Borders(9).Weight = 3

                sheet.Cells(27, 8 + b).Interior.Color = RGB(200, 200, 200)
                sheet.Cells(27, 8 + b).Borders(8).Weight = 3
                sheet.Cells(27, 8 + b).Borders(9).Weight = 3
                sheet.Cells(33, 8 + b).Borders(9).Weight = 3
            Next
            sheet.Cells(27, 1).Borders(7).Weight = 3
            sheet.Cells(27, 7).Borders(10).Weight = 3
            sheet.Cells(27, 9).Borders(7).Weight = 3
            sheet.Cells(27, 15).Borders(10).Weight = 3

            sheet.Cells(27, 1).Value = "プロバイダ情報"
            For b = 0 To Addr.Length - 1
                sheet.Cells(28 + b, 1).Value = Addr(b)
                sheet.Cells(28 + b, 1).Borders(7).Weight = 3
                sheet.Cells(28 + b, 7).Borders(10).Weight = 3
            Next
            sheet.Cells(27, 9).Value = "プロジェクト情報"

            sheet.Cells(28, 9).Value = Me.ProjectInfo1.Text + " " + Me.ProjectInfo11.Text
            sheet.Cells(29, 9).Value = Me.ProjectInfo2.Text + " " + Me.ProjectInfo12.Text
            sheet.Cells(30, 9).Value = Me.ProjectInfo3.Text + " " + Me.ProjectInfo13.Text
            sheet.Cells(31, 9).Value = Me.ProjectInfo4.Text + " " + Me.ProjectInfo14.Text
            sheet.Cells(32, 9).Value = Me.ProjectInfo5.Text + " " + Me.ProjectInfo15.Text
            sheet.Cells(33, 9).Value = Me.ProjectInfo6.Text + " " + Me.ProjectInfo16.Text

            For b = 27 To 33
                sheet.Cells(b, 9).Borders(7).Weight = 3
                sheet.Cells(b, 15).Borders(10).Weight = 3
            Next
            Dim pic As String = ""
            Dim picName As String = ""

            ' Any failure here, such as no image, only skips the picture.
            Try
                ' The image is written as a timestamped PNG beside the chosen save path, and that
                ' file stays there.
                picName = Format(Now, "yyyyMMdd_HHmmss") + ".png"
                pic = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(Me.SaveFileDialog1.FileName), picName)
                Me.PictureBox1.Image.Save(pic, System.Drawing.Imaging.ImageFormat.Png)
                ' The height is fixed at 300 and the width keeps the aspect ratio, so an 800×600
                ' image becomes 400×300, placed at the top left.
                sheet.Shapes.AddPicture(pic, False, True, 1, 1, CDbl(Me.PictureBox1.Image.Width / Me.PictureBox1.Image.Height * 300), 300)
            Catch
            End Try
            If My.Settings.SaveType = 1 Then
                ' The table goes below the boxes. With three address lines the provider box ends
                ' at row 30, inc is 37, and the header lands in row 38.
                inc = 34 + Addr.Length
            Else
                inc = 0
                ' Otherwise the table goes on the workbook's second sheet, starting at row 1.
                sheet = sheets.Item(2)
                sheet.Name = "Table"
            End If
        End If
        For i As Integer = 0 To Me.DG.ColumnCount - 1
            sheet.Cells(inc + 1, i + 1).Value = Me.DG.Columns(i).HeaderText
            sheet.Cells(inc + 1, i + 1).Borders.Weight = 3
            sheet.Cells(inc + 1, i + 1).Interior.Color = RGB(200, 200, 200)
            sheet.Cells(inc + 1, i + 1).ShrinkToFit = True
        Next

        For i As Integer = 0 To Me.DG.RowCount - 1
            For j As Integer = 0 To Me.DG.ColumnCount - 1

                ' Data rows start one row below the header.
                sheet.Cells(inc + i + 2, j + 1).Value = Me.DG.Rows(i).Cells(j).Value

                sheet.Cells(inc + i + 2, j + 1).Borders.Weight = 3
            Next
        Next

        If Me.DG2.Rows.Count > 0 Then
            For i As Integer = 0 To Me.DG2.ColumnCount - 1
                ' One blank row separates the tables. With inc 0 and five DG rows, DG fills rows
                ' 1–6, row 7 stays empty, the DG2 header goes in row 8, and its data starts at row
                ' 9.
                sheet.Cells(inc + Me.DG.RowCount + 3, i + 1).Value = Me.DG2.Columns(i).HeaderText
                sheet.Cells(inc + Me.DG.RowCount + 3, i + 1).Borders.Weight = 3
                sheet.Cells(inc + Me.DG.RowCount + 3, i + 1).Interior.Color = RGB(200, 200, 200)
                sheet.Cells(inc + Me.DG.RowCount + 3, i + 1).ShrinkToFit = True
            Next

            For i As Integer = 0 To Me.DG2.RowCount - 1
                For j As Integer = 0 To Me.DG2.ColumnCount - 1

                    sheet.Cells(inc + Me.DG.RowCount + i + 4, j + 1).Value = Me.DG2.Rows(i).Cells(j).Value

                    sheet.Cells(inc + Me.DG.RowCount + i + 4, j + 1).Borders.Weight = 3
                Next
            Next
        End If

        Dim FNAME As String = ""
        ' "report" becomes "report.xls", while "a.XLS" is kept as is.
        If Me.SaveFileDialog1.FileName.EndsWith(".xls", StringComparison.OrdinalIgnoreCase) Then
            FNAME = Me.SaveFileDialog1.FileName
        Else
            FNAME = Me.SaveFileDialog1.FileName & ".xls"
        End If
        Try
            newBook.SaveAs(FNAME)

        Finally
            ' Runs even when SaveAs throws, so Excel is closed and quit before the exception
            ' leaves the function.
            newBook.Close(False)
            NewXL.Quit()
        End Try

        Try
            MessageBox.Show(FNAME + " に出力しました", "NC Report", MessageBoxButtons.OK)
            If My.Settings.OpenFile Then
                NewXL.Application.Visible = True
                books.Open(FNAME)
            End If
        Catch
        End Try
        Try
            ' Releases the COM references in reverse order of acquisition, and any failure is
            ' ignored.
            System.Runtime.InteropServices.Marshal.ReleaseComObject(sheet)
            System.Runtime.InteropServices.Marshal.ReleaseComObject(sheets)
            System.Runtime.InteropServices.Marshal.ReleaseComObject(newBook)
            System.Runtime.InteropServices.Marshal.ReleaseComObject(books)
            System.Runtime.InteropServices.Marshal.ReleaseComObject(NewXL)
        Catch
        End Try
    End Function
#End Region

End Class
