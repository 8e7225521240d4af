' Edits a template as a list of sections: each section of the CEmrTemp gets a button in
' pModelList, and the selected section's XML appears in EditText as lines of plain text with
' bracketed element names. mCurrEmrTemp and mModelSelectedIndex are the shared state. Open or
' NewTemp set the template, FillView and AddModel build the buttons, and TextShow and TextSave
' convert between a section's XML bytes and the editor text. TextSave must run while
' mModelSelectedIndex still points at the section on screen, so switching sections, saving and
' closing with Yes all call it first. Double-clicking an element in tvElements inserts its
' bracketed name at the caret.
Imports DB.His.EMR.CTL.Client
Imports DB.HIS.AppGlobal.Client
Imports DB.Base.AppGlobal.Client
Imports System.Xml

Public Class DefModel

    ''' <summary>
    ''' Template being edited; Nothing until Open or NewTemp assigns one.
    ''' </summary>
    Dim mCurrEmrTemp As CEmrTemp
    ''' <summary>
    ''' Index into objEmrModelCollection of the section the editor shows, or -1 when there is none;
    ''' it equals the TabIndex of that section's button.
    ''' </summary>
    Dim mModelSelectedIndex As Integer = -1
    ''' <summary>
    ''' Setting this swaps the template without rebuilding the buttons, the editor text or
    ''' mModelSelectedIndex; Open does all three.
    ''' </summary>
    Public Property CurrEmrTemp() As CEmrTemp
        Get
            Return mCurrEmrTemp
        End Get
        Set(ByVal value As CEmrTemp)
            mCurrEmrTemp = value
        End Set
    End Property
    ''' <summary>
    ''' Rebuilds the editor from a section's XML, one editor line per item node. Text children are
    ''' black bold, and name children appear as [name] with black bold brackets and a blue bold
    ''' name. A section with no XML leaves the editor empty.
    ''' </summary>
    Private Sub TextShow(ByVal currModel As EMR.ENT.Client.EnEmrModel)
        EditText.Clear()
        If currModel.XML IsNot Nothing Then
            Dim Xdoc As XmlDocument = GetXMLDocFromByte(currModel.XML)
            ' LastChild is the root element, since the XML declaration is the document's first
            ' child.
            Dim xText As XmlNode = Xdoc.LastChild.SelectSingleNode("text")
            ' pos is the editor offset where the next appended piece starts, so each Select call
            ' formats just that piece; j counts items to find the last one.
            Dim pos As Integer = 0, j As Integer = 0
            For Each node As XmlNode In xText.ChildNodes
                For Each subnode As Xml.XmlNode In node.ChildNodes
                    Select Case subnode.Name
                        Case "text"
                            EditText.AppendText(subnode.InnerText)

                            EditText.Select(pos, subnode.InnerText.Length)
                            EditText.SelectionColor = Color.Black
                            EditText.SelectionBackColor = Color.White
                            EditText.SelectionFont = New Font(EditText.SelectionFont, FontStyle.Bold)
                            pos += subnode.InnerText.Length
                        ' Example: with pos 5 and name 'age', '[age]' is appended; offsets 5 and 9
                        ' are the brackets, 6 to 8 the blue name, and pos moves to 10.
                        Case "name"
                            '打印左括号
                            EditText.AppendText("[" & subnode.InnerText & "]")
                            EditText.Select(pos, 1)
                            EditText.SelectionColor = Color.Black
                            EditText.SelectionBackColor = Color.White
                            EditText.SelectionFont = New Font(EditText.SelectionFont, FontStyle.Bold)

                            '打印右括号
                            EditText.Select(pos + subnode.InnerText.Length + 1, 1)
                            EditText.SelectionColor = Color.Black
                            EditText.SelectionBackColor = Color.White
                            EditText.SelectionFont = New Font(EditText.SelectionFont, FontStyle.Bold)

                            '打印内容
                            EditText.Select(pos + 1, subnode.InnerText.Length)
                            EditText.SelectionColor = Color.Blue
                            EditText.SelectionBackColor = Color.White
                            EditText.SelectionFont = New Font(EditText.SelectionFont, FontStyle.Bold)
                            pos += subnode.InnerText.Length + 2
                    End Select
                Next
                ' There is no break after the last item, so a save and reload does not add a
                ' trailing empty line and an extra item.
                If j <> xText.ChildNodes.Count - 1 Then
                    EditText.AppendText(vbNewLine)
                End If
                j += 1
                ' Adding one to pos assumes each line break takes a single character of editor
                ' text.
                pos += 1
            Next
        End If
    End Sub
    ''' <summary>
    ''' Writes the editor into the selected section as XML: each editor line becomes an item, plain
    ''' runs become text nodes, and bracketed runs become name nodes with a type attribute equal to
    ''' the name. Blank editor text returns early and leaves the section's stored XML unchanged.
    ''' </summary>
    Private Sub TextSave()
        If EditText.Lines.Length = 0 Then Exit Sub
        If EditText.Text.Trim().Length = 0 Then Exit Sub
        Dim XDoc As New XmlDocument
        XDoc.LoadXml("<?xml version='1.0' encoding='utf-8' ?> " & _
                     "<xml> " & _
                     "<text> " & _
                     "</text> " & _
                     "</xml> ")

        Dim xText As XmlNode = XDoc.LastChild.SelectSingleNode("text")

        For Each strText As String In EditText.Lines
            Dim xtextItem As XmlNode = XDoc.CreateNode(XmlNodeType.Element, "item", "")
            Dim strPlainText As String = ""
            Dim strName As String = ""
            Dim IsName As Boolean = False
            ' Example: 'Age: [age]' yields a text node 'Age: ' when '[' is met and a name node
            ' 'age' at ']'; 'x' alone, being the last character, yields one text node 'x'.
            For j As Integer = 0 To strText.Length - 1
                ' Text gathered so far is flushed even when it is empty, so a line starting with
                ' '[' gets an empty text node first.
                If strText.Substring(j, 1) = "[" Then
                    IsName = True
                    Dim xt As XmlNode = XDoc.CreateNode(XmlNodeType.Element, "text", "")
                    xt.InnerText = strPlainText
                    xtextItem.AppendChild(xt)
                    strPlainText = ""
                ElseIf (j = strText.Length - 1) And strText.Substring(j, 1) <> "]" Then
                    IsName = True
                    If strPlainText.Length > 0 Then
                        strPlainText &= strText.Substring(j, 1)
                    Else
                        strPlainText = strText.Substring(j, 1)
                    End If
                    Dim xt As XmlNode = XDoc.CreateNode(XmlNodeType.Element, "text", "")
                    xt.InnerText = strPlainText
                    xtextItem.AppendChild(xt)
                ElseIf strText.Substring(j, 1) = "]" Then
                    IsName = False
                    ' Empty brackets '[]' produce no name node.
                    If strName.Length > 0 Then
                        Dim xn As XmlNode = XDoc.CreateNode(XmlNodeType.Element, "name", "")
                        xn.InnerText = strName
                        Dim xa As XmlAttribute = XDoc.CreateNode(XmlNodeType.Attribute, "type", "")
                        xa.InnerText = strName
                        xn.Attributes.Append(xa)
                        xtextItem.AppendChild(xn)
                    End If
                    strName = ""
                Else
                    If IsName Then
                        strName &= strText.Substring(j, 1)
                    Else
                        strPlainText &= strText.Substring(j, 1)
                    End If
                End If
            Next
            ' An empty line still adds an empty item, which keeps the line count when the section
            ' is shown again.
            xText.AppendChild(xtextItem)
        Next
        ' The result goes to whichever section mModelSelectedIndex points at, so callers must run
        ' this before changing the index.
        mCurrEmrTemp.objEmrModelCollection.Item(mModelSelectedIndex).XML = GetByteFromXmlDoc(XDoc)
    End Sub
    ''' <summary>
    ''' Sets the caption from the template name and adds one button per section in collection order.
    ''' When pModelList starts empty, each button's TabIndex then matches its section index.
    ''' </summary>
    Private Sub FillView()
        If mCurrEmrTemp IsNot Nothing Then
            If mCurrEmrTemp.EMR_T_NAME IsNot Nothing Then
                Me.Text = "模版维护－－［" & mCurrEmrTemp.EMR_T_NAME & "］"
            End If
        End If

        For i As Integer = 0 To mCurrEmrTemp.objEmrModelCollection.Count - 1
            AddModel(mCurrEmrTemp.objEmrModelCollection.Item(i))
        Next
    End Sub
    ''' <summary>
    ''' Adds a 24-wide button docked to the top for one section. Its height is the measured text
    ''' height less 2, times the character count: a 4-character name measuring 17 high gives 60.
    ''' TabIndex comes from the number of buttons already present, and modelButton_Click reads it as
    ''' the section index.
    ''' </summary>
    Public Sub AddModel(ByVal aEmrModel As EMR.ENT.Client.EnEmrModel)
        Dim btn As New Button()
        btn.AutoSizeMode = AutoSizeMode.GrowAndShrink
        btn.FlatAppearance.BorderColor = Color.LightCyan
        btn.FlatStyle = FlatStyle.Flat
        btn.Location = New System.Drawing.Point(0, 0)
        btn.Name = "btn" & aEmrModel.NAME.ToLower
        btn.Size = New System.Drawing.Size(24, (System.Windows.Forms.TextRenderer.MeasureText(aEmrModel.NAME.ToLower, btn.Font).Height - 2) * aEmrModel.NAME.ToLower.Length)
        btn.TabIndex = Me.pModelList.Controls.Count
        btn.Text = aEmrModel.NAME.ToLower
        btn.UseVisualStyleBackColor = True
        btn.Dock = DockStyle.Top
        AddHandler btn.Click, AddressOf modelButton_Click
        pModelList.Controls.Add(btn)
    End Sub
    ''' <summary>
    ''' Expects pModelList and the editor to be empty, as both callers arrange, because FillView
    ''' only appends buttons.
    ''' </summary>
    Public Sub Open(ByVal currEmrTemp As CEmrTemp)
        mCurrEmrTemp = currEmrTemp
        FillView()
        ' The first section is selected by default and shown in the editor, and -1 is used when
        ' the template has no sections.
        mModelSelectedIndex = IIf(currEmrTemp.objEmrModelCollection.Count > 0, 0, -1)
        If mModelSelectedIndex = 0 Then TextShow(currEmrTemp.objEmrModelCollection.Item(0))
        Me.Show()
    End Sub
    ''' <summary>
    ''' On OK, builds a new template from the dialog's name, type and path with a placeholder
    ''' document and sets TYPE_INFOID by scope. It then adds one empty section per type in
    ''' DB.HIS.EMR.WordControls.dll that implements an interface named IModel, in the order the
    ''' assembly returns its types. No buttons are created here; the caller opens the result.
    ''' </summary>
    Public Sub NewTemp()
        ' The current template stays until the dialog is confirmed.


        Dim frm As New FrmTempInfo
        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then
            mCurrEmrTemp = New CEmrTemp
            mCurrEmrTemp.EMR_T_NAME = frm.TempName
            mCurrEmrTemp.TYPE = CStr(frm.TempType)
            mCurrEmrTemp.objEnEmrTemp.DOC_PATH = GetServerFilePath_EmrTemp(frm.TempPath, CInt(mCurrEmrTemp.TYPE))

            Dim XmlDoc As New XmlDocument
            XmlDoc.LoadXml("<?xml version='1.0' encoding='utf-8' ?> <xml name='word传输有问题，暂时改为文件方式'/> ")
            mCurrEmrTemp.objEnEmrTemp.DOC = GetByteFromXmlDoc(XmlDoc)
        Else
            Exit Sub
        End If

        ' The scope decides the owner ID: empty for All, the logged-in department for Dept, and
        ' the logged-in employee for Emp.
        Select Case CInt(mCurrEmrTemp.TYPE)
            Case modEMR.enumModelType.All
                mCurrEmrTemp.TYPE_INFOID = ""
            Case modEMR.enumModelType.Dept
                mCurrEmrTemp.TYPE_INFOID = modEMR.LogInfo.DeptId
            Case modEMR.enumModelType.Emp
                mCurrEmrTemp.TYPE_INFOID = modEMR.LogInfo.EmpId
        End Select

        Dim strFileName As String = AppDomain.CurrentDomain.BaseDirectory & "\DB.HIS.EMR.WordControls.dll"
        Dim asm As System.Reflection.Assembly = System.Reflection.Assembly.LoadFile(strFileName)
        For Each t As Type In asm.GetTypes
            If Not t.GetInterface("IModel") Is Nothing Then
                ' The instance is used through late binding, so each matching type needs a
                ' parameterless constructor and ModelName, XPath and Show_Type members, or a
                ' runtime error is raised.
                Dim o As Object = Activator.CreateInstance(t)
                Dim emrmodel As EMR.ENT.Client.EnEmrModel = mCurrEmrTemp.objEmrModelCollection.Add
                emrmodel.NAME = o.ModelName
                emrmodel.XPATH = o.XPath
                ' Each section copies the template's scope and owner ID.
                emrmodel.TYPE = CurrEmrTemp.TYPE
                emrmodel.TYPE_INFOID = CurrEmrTemp.TYPE_INFOID
                Dim XmlDoc As New XmlDocument
                ' New sections start with an empty text node, which TextShow shows as an empty
                ' editor.
                XmlDoc.LoadXml("<?xml version='1.0' encoding='utf-8' ?> <xml> <text> </text> </xml> ")
                emrmodel.XML = GetByteFromXmlDoc(XmlDoc)
                emrmodel.SHOW_TYPE = o.Show_Type
            End If
        Next

    End Sub
    Private Sub modelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Saving here stores the edits into the section being left, because TextSave writes to the
        ' current mModelSelectedIndex.
        If EditText.TextLength > 0 Then
            TextSave()
        End If
        ' Buttons get TabIndex in the order they were added, so TabIndex is the collection index.
        mModelSelectedIndex = DirectCast(sender, Button).TabIndex

        TextShow(mCurrEmrTemp.objEmrModelCollection.Item(mModelSelectedIndex))
        EditText.Focus()

    End Sub
    ''' <summary>
    ''' TextSave moves the editor text into the selected section in memory before Save stores the
    ''' whole template; on failure, ErrDes carries the message.
    ''' </summary>
    Private Sub tlsbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlsbSave.Click
        TextSave()
        If mCurrEmrTemp.Save Then
            MessageBox.Show("保存成功")
        Else
            MessageBox.Show("数据保存失败,Msg:" & mCurrEmrTemp.ErrDes)
        End If
    End Sub
    
    
    Private Sub tlsbExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlsbExit.Click
        ' No template is open until New or Open, and then there is nothing to save.
        If mCurrEmrTemp IsNot Nothing AndAlso (mCurrEmrTemp.IsDirty Or mCurrEmrTemp.IsNew) Then
            Select Case MessageBox.Show("是否保存新的修改", "保存更新", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                Case Windows.Forms.DialogResult.Yes
                    ' As in tlsbSave_Click: the editor goes into the selected model first, and a
                    ' failed save keeps the window open.
                    TextSave()
                    If mCurrEmrTemp.Save Then
                        Me.Close()
                    Else
                        MessageBox.Show("数据保存失败,Msg:" & mCurrEmrTemp.ErrDes)
                    End If
                ' Cancel leaves the form open with its edits.
                Case Windows.Forms.DialogResult.Cancel
                Case Windows.Forms.DialogResult.No
                    Me.Close()
            End Select
        Else
            Me.Close()
        End If
    End Sub

    
    Private Sub tlsbNewTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlsbNewTemp.Click
        ' A cancelled dialog leaves the current template, its buttons and the editor as they are.
        ' Clearing the buttons restarts TabIndex at 0. Clearing the editor stops the old text from
        ' being saved into the new template on the next section switch.
        Dim oldTemp As CEmrTemp = mCurrEmrTemp
        NewTemp()
        ' NewTemp replaces mCurrEmrTemp only on OK, so a different reference means a template was
        ' created.
        If mCurrEmrTemp IsNot oldTemp Then
            Me.pModelList.Controls.Clear()
            EditText.Clear()
            Open(mCurrEmrTemp)
        End If
    End Sub

    ''' <summary>
    ''' Inserts the double-clicked element as '[name]' at the caret, but only when a section is
    ''' selected and the node is not fixed. The parent node's caption maps to the All, Dept or Emp
    ''' scope with the matching owner ID. The insert happens only when QueryData succeeds, and any
    ''' exception is shown as a message.
    ''' </summary>
    Private Sub tvElements_DoubleClick(ByVal Sender As Object, _
                                       ByVal e As System.EventArgs) Handles tvElements.DoubleClick
        If mModelSelectedIndex <= -1 Then
            MessageBox.Show("请选择需要编辑的模组")
            Exit Sub
        End If
        Try
            If Not tvElements.CurNode.IsFixNode Then
                Dim objEnEmrElements As New ENT.Client.EnEmrElements
                objEnEmrElements.NAME = tvElements.CurNode.Text
                Select Case tvElements.CurNode.ParentNode.Text
                    Case "全院"
                        objEnEmrElements.Type = modEMR.enumModelType.All
                        objEnEmrElements.TYPE_INFOID = ""
                    Case "本科"
                        objEnEmrElements.Type = modEMR.enumModelType.Dept
                        objEnEmrElements.TYPE_INFOID = modEMR.LogInfo.DeptId
                    Case "个人"
                        objEnEmrElements.Type = modEMR.enumModelType.Emp
                        objEnEmrElements.TYPE_INFOID = modEMR.LogInfo.EmpId
                End Select
                If objEnEmrElements.QueryData Then
                    ' Example: with the caret at 4 and name 'age', '[age]' replaces any selection
                    ' and fills 4 to 8; 4 to 8 is made black bold, then 5 to 7 blue, matching
                    ' TextShow.
                    Dim pos As Integer = EditText.SelectionStart
                    Dim len As Integer = objEnEmrElements.NAME.Length
                    EditText.SelectedText = "[" & objEnEmrElements.NAME & "]"

                    EditText.Select(pos, len + 2)
                    EditText.SelectionColor = Color.Black
                    EditText.SelectionBackColor = Color.White
                    EditText.SelectionFont = New Font(EditText.SelectionFont, FontStyle.Bold)
                    EditText.Select(pos + 1, len)
                    EditText.SelectionColor = Color.Blue
                    EditText.SelectionBackColor = Color.White
                    EditText.SelectionFont = New Font(EditText.SelectionFont, FontStyle.Bold)
                    ' Returns focus to the editor from the tree.
                    EditText.Select()


                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub DefModel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The organization and operator IDs, joined by ';', are set before Init so they are in
        ' place when the tree initializes.
        tvElements.GetStringPara = gHisApp.LocOrgID & ";" & gApp.gOperID
        tvElements.Init()
    End Sub

    ''' <summary>
    ''' Only the chosen template's ID is copied, and QueryData loads the rest; the template is
    ''' opened only if that succeeds. Buttons and the editor are cleared first so that Open can
    ''' rebuild them.
    ''' </summary>
    Private Sub tlsbOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlsbOpen.Click
        Dim frm As New FrmSelectTemplate
        If frm.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub
        Me.pModelList.Controls.Clear()
        EditText.Clear()
        Dim temp As New CEmrTemp
        temp.objEnEmrTemp.EMR_T_ID = frm.ObjEnEmrTemp.EMR_T_ID
        If temp.QueryData Then Open(temp)
    End Sub
End Class
