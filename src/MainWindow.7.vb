Imports System.Xml

Partial Public Class MainWindow
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns cell Getp from the first row whose cell 0 matches the tool type, or Nothing unless
    ''' the tool's first child has cell 5 equal to 1 and a cell 3.
    ''' </summary>
    Private Function GetHolder(ByVal HLevel As String, ByVal hs As String, ByVal Getp As String, ByVal xmlNode1 As XmlNode, ByVal xmlNode3 As XmlNode, ByVal xns As XmlNamespaceManager) As XmlNode

        Dim xNode As XmlNode

        xNode = xmlNode1.ChildNodes(0).SelectSingleNode("Cim:Cl[@N=""5""][text()=""1""]", xns)

        If xNode Is Nothing Then Return xNode

        xNode = xmlNode1.ChildNodes(0).SelectSingleNode("Cim:Cl[@N=""3""]", xns)

        If xNode Is Nothing Then Return xNode

        Dim Type As String = xNode.InnerText

        Dim cNodes As XmlNodeList

        cNodes = xmlNode3.SelectNodes("Cim:Row/Cim:Cl_list/Cim:Cl[@N=""0""][text()=""" & Type & """]", xns)

        If cNodes Is Nothing Then Return xNode

        Dim a As Integer

        For a = 0 To cNodes.Count - 1

            If hs = "Holder" Then
                ' Holder rows must match both the level in cell 2 and "Holder" in cell 1.
                xNode = cNodes(a).ParentNode.SelectSingleNode("Cim:Cl[@N=""2""][text()=""" & HLevel & """]", xns)

                If xNode IsNot Nothing Then xNode = xNode.ParentNode.SelectSingleNode("Cim:Cl[@N=""1""][text()=""" & hs & """]", xns)

            ElseIf hs = "Spindle" Then

                xNode = cNodes(a).ParentNode.SelectSingleNode("Cim:Cl[@N=""1""][text()=""" & hs & """]", xns)

            End If

            If xNode IsNot Nothing Then
                ' The value comes from the same row that matched, and the first such row wins.
                xNode = xNode.ParentNode.SelectSingleNode("Cim:Cl[@N=""" & Getp & """]", xns)
                Return xNode : End If
        Next

        Return Nothing

    End Function

End Class
