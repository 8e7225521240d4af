' Edits named element lists kept in a tree under three scope headings. Selecting a node looks up
' the element by its name and scope and fills the text box with its items, one per line. Saving
' turns the text box lines back into an XML item list and stores it as bytes on the same record.
' New asks for a name, creates an empty element under the selected heading and rebuilds the tree.
Imports DB.His.EMR.CTL.Client
Imports DB.His.EMR.ENT.Client
Imports DB.HIS.AppGlobal.Client
Imports DB.Base.AppGlobal.Client
Imports modEMR

Public Class DefElements


    ''' <summary>
    ''' Writes only when the selected node has a non-empty NodeID and QueryData succeeds for that
    ''' name and scope, so the record must be found first; the stored item list is replaced by the
    ''' text box's lines.
    ''' </summary>
    Private Sub SaveElements()
        If Not tvElements.CurNode Is Nothing AndAlso _
        Not tvElements.CurNode.NodeID Is Nothing AndAlso _
        tvElements.CurNode.NodeID.Length > 0 Then
            Dim ee = New EnEmrElements
            ee.NAME = tvElements.CurNode.Text
            ' The parent heading sets the scope: All with an empty info id, Dept with the
            ' department id, Emp with the employee id. Any other text leaves both unset.
            Select Case tvElements.CurNode.ParentNode.Text
                Case "全院"
                    ee.TYPE = modEMR.enumModelType.All
                    ee.TYPE_INFOID = ""
                Case "本科"
                    ee.TYPE = modEMR.enumModelType.Dept
                    ee.TYPE_INFOID = modEMR.LogInfo.DeptId
                Case "个人"
                    ee.TYPE = modEMR.enumModelType.Emp
                    ee.TYPE_INFOID = modEMR.LogInfo.EmpId
            End Select
            If ee.QueryData() Then
                Dim myDoc = New Xml.XmlDocument
                ' The declaration is the document's first child, so LastChild is the type root,
                ' and name and items are its children.
                myDoc.LoadXml("<?xml version='1.0' encoding='utf-8' ?> " & _
                              "<type>   <name></name>   <items>   </items> </type>")
                myDoc.LastChild.SelectSingleNode("name").InnerText = ee.NAME
                Dim rt = myDoc.LastChild.SelectSingleNode("items")
                Dim items As String()
                items = textElementsItems.Lines
                Dim i As Integer = 0
                Dim itemText As String
                Dim node As Xml.XmlNode
                Dim childnode As Xml.XmlNode
                ' Each text box line becomes one item with a single name child, blank lines
                ' included: lines a, blank, b give three items, the middle one empty.
                While i < items.Length
                    itemText = items(i)
                    node = myDoc.CreateNode(Xml.XmlNodeType.Element, "item", "")
                    childnode = myDoc.CreateNode(Xml.XmlNodeType.Element, "name", "")
                    node.AppendChild(childnode)
                    rt.AppendChild(node)
                    childnode.InnerText = IIf(itemText Is Nothing Or itemText.Length = 0, "", itemText)
                    i += 1
                End While
                ' Stored as bytes; the NodeSelected handler reads them back with GetXMLDocFromByte
                ' and GetElementsByTagName.
                ee.XML = GetByteFromXmlDoc(myDoc)
                ee.Save()
            End If
        End If
    End Sub

    Private Sub DefElements_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Organisation id and operator id are joined with a semicolon, for example 12 and 34 give
        ' "12;34", and must be set before Init fills the tree.
        tvElements.GetStringPara = gHisApp.LocOrgID & ";" & gApp.gOperID
        tvElements.Init()
    End Sub

    Private Sub tvElements_NodeSelected(ByVal sender As Object, ByVal e As DB.WinForm.Control.KFTreeNode) Handles tvElements.NodeSelected
        Try
            ' Fixed nodes are not loaded, and the text box keeps its current text.
            If Not e.IsFixNode Then
                textElementsItems.Clear()
                Dim ee = New EnEmrElements
                ee.NAME = e.Text
                Select Case e.ParentNode.Text
                    Case "全院"
                        ee.TYPE = modEMR.enumModelType.All
                        ee.TYPE_INFOID = ""
                    Case "本科"
                        ee.TYPE = modEMR.enumModelType.Dept
                        ee.TYPE_INFOID = modEMR.LogInfo.DeptId
                    Case "个人"
                        ee.TYPE = modEMR.enumModelType.Emp
                        ee.TYPE_INFOID = modEMR.LogInfo.EmpId
                End Select
                If ee.QueryData() Then
                    If Not ee.XML Is Nothing Then
                        Dim myDoc = GetXMLDocFromByte(ee.XML)
                        Dim rt = myDoc.GetElementsByTagName("item")
                        For Each nd As Xml.XmlNode In rt
                            ' Reads the first child of each item, the name written by
                            ' SaveElements, and puts one item on each line, with no line break
                            ' after the last, so that saving again gives the same items.
                            textElementsItems.AppendText(nd.FirstChild.InnerText)
                            If nd IsNot rt(rt.Count - 1) Then textElementsItems.AppendText(vbCrLf)
                        Next
                    End If
                End If
            End If
        Catch ex As Exception
            ' A failed lookup or parse is only reported, and any items already appended stay in
            ' the text box.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub tlsbSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlsbSave.Click
        SaveElements()
    End Sub

    Private Sub tlsbNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlsbNew.Click
        Dim ee As New ENT.Client.EnEmrElements
        ' '获取术语名称
        Dim frm As New FrmInputName
        frm.Caption = "元素名称"
        ' Cancelling the dialog returns before anything is saved or the tree is rebuilt.
        If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ee.NAME = frm.InputName.Trim
        Else
            Return
        End If
        frm.Close()
        ''获取术语类别
        Select Case tvElements.CurNode.Text
            Case "全院"
                ee.TYPE = modEMR.enumModelType.All
                ee.Save()
            Case "本科"
                ee.TYPE = modEMR.enumModelType.Dept
                ee.TYPE_INFOID = gHisApp.LocOrgID
                ee.Save()
            Case "个人"
                ee.TYPE = modEMR.enumModelType.Emp
                ee.TYPE_INFOID = gApp.gOperID
                ee.Save()
        End Select
        ' Init reloads the tree so the new element appears, and SelectNode then picks it by the
        ' trimmed name.
        tvElements.Init()
        tvElements.ExpFixSubNode()
        tvElements.SelectNode(ee.NAME)
    End Sub
End Class
