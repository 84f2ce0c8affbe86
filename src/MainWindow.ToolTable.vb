Imports System.Xml

Partial Public Class MainWindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills DG2 with one row per cutter of the tool table. The first Cim:Table lists the cutters,
    ''' the second the holders and spindles; each header names the columns by their N. A column
    ''' such as ﾎﾙﾀﾞ上部径#2 takes the holder dimension of that level through GetHolder, any other
    ''' the cutter's cell of that name. A name the header lacks leaves the cell empty.
    ''' </summary>
    Private Function GetToolValue(ByVal document As XmlDocument) As Integer

        Dim xns As New XmlNamespaceManager(document.NameTable)
        xns.AddNamespace("Cim", document.DocumentElement.GetNamespaceOfPrefix("Cim"))

        Dim tables As XmlNodeList = document.DocumentElement.SelectNodes("Cim:Table", xns)
        If tables.Count < 2 Then Return 0

        Dim rows As XmlNodeList = tables(0).SelectNodes("Cim:Row", xns)
        If rows.Count > 0 Then DG2.Rows.Add(rows.Count)

        Dim r As Integer
        Dim c As Integer
        Dim m As System.Text.RegularExpressions.Match
        Dim hNode As XmlNode
        Dim xNode As XmlNode

        For r = 0 To rows.Count - 1
            For c = 0 To DG2.ColumnCount - 1
                xNode = Nothing
                m = System.Text.RegularExpressions.Regex.Match(DG2.Columns(c).HeaderText, "^(ﾎﾙﾀﾞ|ｽﾋﾟﾝﾄﾞﾙ)(.+)#(\d+)$")
                If m.Success Then
                    hNode = tables(1).SelectSingleNode("Cim:Header/Cim:Cl_list/Cim:Cl[text()=""" & m.Groups(2).Value & """]", xns)
                    If hNode IsNot Nothing Then xNode = GetHolder(m.Groups(3).Value, If(m.Groups(1).Value = "ﾎﾙﾀﾞ", "Holder", "Spindle"), hNode.Attributes("N").Value, rows(r), tables(1), xns)
                Else
                    hNode = tables(0).SelectSingleNode("Cim:Header/Cim:Cl_list/Cim:Cl[text()=""" & DG2.Columns(c).HeaderText & """]", xns)
                    If hNode IsNot Nothing Then xNode = rows(r).SelectSingleNode("Cim:Cl_list/Cim:Cl[@N=""" & hNode.Attributes("N").Value & """]", xns)
                End If
                If xNode IsNot Nothing Then DG2.Rows(r).Cells(c).Value = xNode.InnerText
            Next
        Next

        Return 0

    End Function

    ''' <summary>
    ''' Returns the cell numbered column from the first row whose cell 0 matches the tool type, or
    ''' Nothing unless the tool's first child has cell 5 equal to 1 and a cell 3.
    ''' </summary>
    Private Function GetHolder(ByVal HLevel As String, ByVal kind As String, ByVal column As String, ByVal toolRow As XmlNode, ByVal holderTable As XmlNode, ByVal xns As XmlNamespaceManager) As XmlNode

        Dim xNode As XmlNode

        xNode = toolRow.ChildNodes(0).SelectSingleNode("Cim:Cl[@N=""5""][text()=""1""]", xns)

        If xNode Is Nothing Then Return xNode

        xNode = toolRow.ChildNodes(0).SelectSingleNode("Cim:Cl[@N=""3""]", xns)

        If xNode Is Nothing Then Return xNode

        Dim toolType As String = xNode.InnerText

        Dim cNodes As XmlNodeList

        cNodes = holderTable.SelectNodes("Cim:Row/Cim:Cl_list/Cim:Cl[@N=""0""][text()=""" & toolType & """]", xns)

        If cNodes Is Nothing Then Return xNode

        Dim a As Integer

        For a = 0 To cNodes.Count - 1

            If kind = "Holder" Then
                ' Holder rows must match both the level in cell 2 and "Holder" in cell 1.
                xNode = cNodes(a).ParentNode.SelectSingleNode("Cim:Cl[@N=""2""][text()=""" & HLevel & """]", xns)

                If xNode IsNot Nothing Then xNode = xNode.ParentNode.SelectSingleNode("Cim:Cl[@N=""1""][text()=""" & kind & """]", xns)

            ElseIf kind = "Spindle" Then

                xNode = cNodes(a).ParentNode.SelectSingleNode("Cim:Cl[@N=""1""][text()=""" & kind & """]", xns)

            End If

            If xNode IsNot Nothing Then
                ' The value comes from the same row that matched, and the first such row wins.
                xNode = xNode.ParentNode.SelectSingleNode("Cim:Cl[@N=""" & column & """]", xns)
                Return xNode
            End If
        Next

        Return Nothing

    End Function

End Class
