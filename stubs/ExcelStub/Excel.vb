' A plain stand-in for Excel's automation object, which these machines lack. It has only the
' members that SaveExcel calls: cells keep what is written to them, and SaveAs writes the workbook
' as plain text, a line [name] per sheet, a line per row that holds a value (the row number, then
' the values by column, separated by tabs) and a line per picture. Colours and borders are kept
' but not written.
Imports System.IO
Imports System.Runtime.InteropServices

<ProgId("Excel.Application")>
Public Class Application
    Public ReadOnly Property Workbooks As New Workbooks
    Public Property Visible As Boolean

    Public ReadOnly Property Application As Application
        Get
            Return Me
        End Get
    End Property

    Public Sub Quit()
    End Sub
End Class

Public Class Workbooks
    ''' <summary>A new workbook with three sheets, Sheet1 to Sheet3, as Excel makes it.</summary>
    Public Function Add(Optional ByVal template As Object = Nothing) As Workbook
        Dim book As New Workbook
        For i = 1 To 3
            book.Sheets.List.Add(New Worksheet With {.Name = "Sheet" & i})
        Next
        Return book
    End Function

    Public Function Open(ByVal file As String) As Workbook
        If Not IO.File.Exists(file) Then Throw New FileNotFoundException(file)
        Return New Workbook
    End Function
End Class

Public Class Workbook
    Public ReadOnly Property Sheets As New Sheets

    Public Sub SaveAs(ByVal file As String)
        Using w As New StreamWriter(file)
            For Each sheet In Sheets.List
                w.WriteLine("[" & sheet.Name & "]")
                For Each row In sheet.Rows
                    Dim last = 0
                    For Each cell In row.Value
                        If cell.Value.Value IsNot Nothing Then last = cell.Key
                    Next
                    If last = 0 Then Continue For
                    Dim line = row.Key.ToString()
                    For column = 1 To last
                        Dim cell As Range = Nothing
                        line &= vbTab
                        If row.Value.TryGetValue(column, cell) AndAlso cell.Value IsNot Nothing Then line &= cell.Value.ToString()
                    Next
                    w.WriteLine(line)
                Next
                For Each picture In sheet.Shapes.Pictures
                    w.WriteLine(picture)
                Next
            Next
        End Using
    End Sub

    Public Sub Close(Optional ByVal saveChanges As Object = Nothing)
    End Sub
End Class

Public Class Sheets
    Friend ReadOnly List As New List(Of Worksheet)

    ''' <summary>The sheet at index, counted from 1.</summary>
    Public Function Item(ByVal index As Integer) As Worksheet
        Return List(index - 1)
    End Function
End Class

Public Class Worksheet
    Public Property Name As String
    Public ReadOnly Property Shapes As New Shapes
    Friend ReadOnly Rows As New SortedDictionary(Of Integer, SortedDictionary(Of Integer, Range))

    ''' <summary>The cell at row and column, both counted from 1.</summary>
    Public ReadOnly Property Cells(ByVal row As Integer, ByVal column As Integer) As Range
        Get
            If Not Rows.ContainsKey(row) Then Rows(row) = New SortedDictionary(Of Integer, Range)
            If Not Rows(row).ContainsKey(column) Then Rows(row)(column) = New Range
            Return Rows(row)(column)
        End Get
    End Property
End Class

Public Class Shapes
    Friend ReadOnly Pictures As New List(Of String)

    Public Sub AddPicture(ByVal file As String, ByVal linkToFile As Object, ByVal saveWithDocument As Object, ByVal left As Double, ByVal top As Double, ByVal width As Double, ByVal height As Double)
        If Not IO.File.Exists(file) Then Throw New FileNotFoundException(file)
        Pictures.Add("picture" & vbTab & file & vbTab & width & vbTab & height)
    End Sub
End Class

Public Class Range
    Public Property Value As Object
    Public Property ShrinkToFit As Boolean
    Public ReadOnly Property Interior As New Interior
    Public ReadOnly Property Borders As New Borders
End Class

Public Class Interior
    Public Property Color As Object
End Class

''' <summary>
''' A cell's edges: Borders(index).Weight sets one edge, Borders.Weight sets them all.
''' </summary>
Public Class Borders
    Private ReadOnly Edges As New Dictionary(Of Integer, Border)

    Default Public ReadOnly Property Item(ByVal index As Integer) As Border
        Get
            If Not Edges.ContainsKey(index) Then Edges(index) = New Border
            Return Edges(index)
        End Get
    End Property

    Public Property Weight As Object
        Get
            Return Item(7).Weight
        End Get
        Set(ByVal value As Object)
            For index = 7 To 10
                Item(index).Weight = value
            Next
        End Set
    End Property
End Class

Public Class Border
    Public Property Weight As Object
End Class
