Imports System.Text
Imports System.Text.RegularExpressions
Imports DB.His.EMR
Imports DB.His.EMR.ENT.Client
Imports DB.WinForm.Control

''' <summary>
''' The editor's jobs, each started as the hosting client starts the program (modStart.Login) by an
''' operator of its own, whose rows are removed afterwards.
''' </summary>
Public Class EmrJobsTest
    Implements IDisposable

    ''' <summary>
    ''' Mod binds tighter than &amp;, so the ID is T4E followed by the last eight digits of the tick
    ''' count; ticks ending 12345678 give T4E12345678. xUnit builds a new instance for each test, so
    ''' each test has its own operator and department, and Dispose deletes rows by these IDs.
    ''' </summary>
    Private ReadOnly Emp As String = "T4E" & Now.Ticks Mod 100000000
    Private ReadOnly Dept As String = "T4D" & Now.Ticks Mod 100000000
    ''' <summary>
    ''' The editor's main window for this operator; the tests click its toolbar items by name.
    ''' </summary>
    Private ReadOnly Main As FromEmr

    Public Sub New()
        ' The array gives operator ID, operator name, department ID and department name; later
        ' queries find personal rows by Emp and department templates by Dept.
        Main = modStart.Login({Emp, "测试医生", Dept, "测试科"})
        ' Show is not modal, so the test thread goes on while the dialogs it opens are answered
        ' from the Application.Idle handlers that OnDialog registers.
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Main may already be disposed, for example after tlspExit in the close and exit test.
        If Not Main.IsDisposed Then Main.Close()
        ' TempFilePath is Nothing when no document is loaded, for example after tlspClose.
        If modEMR.TempFilePath IsNot Nothing Then File.Delete(modEMR.TempFilePath)
        ' ToList takes a copy first, because closing a form removes it from OpenForms during the
        ' loop.
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        ' Model rows are found through the join on their templates, so they must be deleted before
        ' Emr_Temp; in the other order the join would match nothing.
        Exec("Delete m From Emr_Model m Join Emr_Temp t On t.EMR_T_ID=m.EMR_T_ID Where t.TYPE_INFOID In (@p0, @p1)", Emp, Dept)
        ' Templates of both owners go: personal ones carry Emp and department ones carry Dept.
        Exec("Delete From Emr_Temp Where TYPE_INFOID In (@p0, @p1)", Emp, Dept)
        Exec("Delete From Emr_Previous_Records Where EMR_T_CREATERID=@p0", Emp)
        Exec("Delete From Emr_Records_History Where MODIFY_EMPID=@p0", Emp)
        Exec("Delete From Emr_Elements Where TYPE_INFOID In (@p0, @p1)", Emp, Dept)
        ' Patients are found through their visits, so they are deleted before the Pai_Visit rows.
        Exec("Delete p From Pa_Info p Join Pai_Visit v On v.PatiID=p.PatiID Where v.EmpID_Doctor=@p0", Emp)
        Exec("Delete From Pai_Visit Where EmpID_Doctor=@p0", Emp)
    End Sub

    ''' <summary>A personal template of this operator holding doc.</summary>
    Private Function AddTemplate(ByVal name As String, ByVal doc As Byte()) As String
        Dim t As New EnEmrTemp
        ' A new GUID as a 32-digit hex key, so templates made within one test do not share a key.
        t.EMR_T_ID = Guid.NewGuid.ToString("N")
        t.EMR_T_NAME = name
        ' TYPE 2 with the operator as TYPE_INFOID makes a personal template, the kind NewRecord
        ' picks from the type tree.
        t.TYPE = "2"
        t.TYPE_INFOID = Emp
        t.CREATERNAME = "测试医生"
        t.DOC = doc
        Assert.True(t.Save(), t.ErrDes)
        Return t.EMR_T_ID
    End Function

    ''' <summary>FromEmr New: the template is picked among the personal ones in FrmSelectTemplate.</summary>
    Private Sub NewRecord(ByVal name As String)
        ' The handler is registered before the click because the picker is modal: Click returns
        ' only after it closes, and the handler runs from the picker's own message loop.
        OnDialog(Of FrmSelectTemplate)(
            Sub(f)
                Dim tv As TreeView = Ctl(Of TreeView)(f, "tvEmrType")
                ' The third type node is chosen; Single below fails if the template is not listed
                ' there or is listed twice.
                tv.SelectedNode = tv.Nodes(2)
                Dim lv As ListView = Ctl(Of ListView)(f, "ListEmrTemplate")
                Dim item As ListViewItem = lv.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = name)
                Assert.Equal("测试医生", item.SubItems(1).Text) ' 所有者
                item.Selected = True
                ' The double-click is raised through the protected OnDoubleClick, and the test
                ' relies on it to accept the selected template.
                Raise(lv, "OnDoubleClick", EventArgs.Empty)
            End Sub)
        Click(Main, "tslbNew")
        ' Rethrows any failure caught inside the dialog handler, which OnForm stored after closing
        ' the dialog.
        Check()
    End Sub

    <Fact>
    Public Sub NewRecordLoadsTheTemplateAndSaveStoresItWithHistory()
        Dim doc As Byte() = Encoding.UTF8.GetBytes("<doc>入院记录 " & Emp & "</doc>")
        Dim tid As String = AddTemplate("入院记录" & Emp, doc)

        NewRecord("入院记录" & Emp)
        ' The temp file of the new record must hold exactly the template's bytes.
        Assert.Equal(doc, File.ReadAllBytes(modEMR.TempFilePath))
        ' Save is available once a document is loaded; the close test checks that it is hidden
        ' again.
        Assert.True(Ctl(Of ToolStripItem)(Main, "tlspSave").Available)

        ' Save writes the document back over the file before its bytes are stored.
        File.WriteAllText(modEMR.TempFilePath, "")
        Click(Main, "tlspSave")
        ' Single fails unless exactly one record was stored for this operator.
        Dim rec As DataRow = Rows("Select * From Emr_Previous_Records Where EMR_T_CREATERID=@p0", Emp).Cast(Of DataRow)().Single()
        ' Because the file was emptied just before, this equality holds only if the document was
        ' written back first; the empty file alone would give no bytes.
        Assert.Equal(doc, CType(rec("DOC"), Byte()))
        Assert.Equal(tid, rec("EMR_T_ID"))
        Assert.Equal("测试医生", rec("EMR_T_CREATERNAME"))
        ' The one save also leaves exactly one history row with the operator's ID and name.
        Assert.Equal(1, Rows("Select * From Emr_Records_History Where MODIFY_EMPID=@p0 And MODIFY_EMPNAME=@p1", Emp, "测试医生").Count)
    End Sub

    <Fact>
    Public Sub OpenRecordListsThePatientsRecordsAndLoadsTheChosenOne()
        Dim tid As String = AddTemplate("病程记录" & Emp, Encoding.UTF8.GetBytes("<doc/>"))
        Dim pati As String = "P" & Emp
        Exec("Insert Into Pa_Info (PatiID, PatiName) Values (@p0, @p1)", pati, "王五")
        Exec("Insert Into Pai_Visit (SerialNo, PatiID, InPatiID, OrgID_Loc, EmpID_Doctor) Values (@p0, @p0, @p1, @p2, @p3)", pati, "I" & Emp, Dept, Emp)
        For i As Integer = 1 To 2
            Dim r As New EnEmrPreviousRecords
            r.EMR_T_ID = tid
            r.INPATIID = "I" & Emp
            r.DOC = Encoding.UTF8.GetBytes("<doc>第" & i & "次</doc>")
            r.EMR_T_CREATERID = Emp
            ' The creation times differ only by i, which gives the two records a known order in
            ' the list.
            r.EMR_T_CREATEDATETIME = "2026-01-0" & i
            Assert.True(r.Save(), r.ErrDes)
        Next

        Dim listed As String() = Nothing
        OnDialog(Of FrmOpenEMR)(
            Sub(f)
                Dim tv As KFTreeView = Ctl(Of KFTreeView)(f, "tvPati")
                ' The patient is looked up by NodeID among the children of the first root node;
                ' Single fails if the visit is missing or shown twice.
                tv.SelectedNode = tv.Nodes(0).Nodes.Cast(Of KFTreeNode)().Single(Function(n) n.NodeID = "I" & Emp)
                Dim lv As ListView = Ctl(Of ListView)(f, "lvEMR")
                ' Each item is kept as its text, a bar and its third column, the creation time,
                ' before the dialog closes.
                listed = lv.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & "|" & i.SubItems(2).Text).ToArray()
                ' Items(1) is the second, later record; the last assertion checks that its body
                ' was the one loaded.
                lv.Items(1).Selected = True
                Raise(lv, "OnDoubleClick", EventArgs.Empty)
            End Sub)
        Click(Main, "tslbOpen")
        Check()

        ' Both records share one template name, so only the time column tells them apart, and it
        ' must run in ascending order.
        Assert.Equal({"病程记录" & Emp & "|2026-01-01", "病程记录" & Emp & "|2026-01-02"}, listed)
        Assert.Equal("<doc>第2次</doc>", File.ReadAllText(modEMR.TempFilePath))
    End Sub

    <Fact>
    Public Sub ClosePrintPreviewAndExitOnTheLoadedDocument()
        AddTemplate("出院记录" & Emp, Encoding.UTF8.GetBytes("<doc/>"))
        NewRecord("出院记录" & Emp)
        ' The path is kept because Close clears TempFilePath, and the file must be gone
        ' afterwards.
        Dim path As String = modEMR.TempFilePath

        Click(Main, "tlspPrint")
        ' Reads the private static field wd of WordContainer by reflection to see whether print
        ' preview is on in that Word instance.
        Dim wd As Microsoft.Office.Interop.Word.ApplicationClass = GetType(WordContainer).GetField("wd", Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic).GetValue(Nothing)
        Assert.True(wd.PrintPreview)

        Click(Main, "tlspClose")
        Assert.False(File.Exists(path))
        Assert.Null(modEMR.TempFilePath)
        Assert.False(Ctl(Of ToolStripItem)(Main, "tlspSave").Available)

        ' A document is loaded again so that Exit runs with a document open, and it must dispose
        ' the main window; Dispose then skips Close.
        NewRecord("出院记录" & Emp)
        Click(Main, "tlspExit")
        Assert.True(Main.IsDisposed)
    End Sub

    <Fact>
    Public Sub DefModelMakesATemplateWithSectionsAndTermsAndOpensItAgain()
        Dim term As New EnEmrElements
        term.NAME = "发热" & Emp
        ' TYPE 2 with the operator as TYPE_INFOID makes a personal term, looked up later under the
        ' tree node with the text 个人.
        term.TYPE = "2"
        term.TYPE_INFOID = Emp
        Assert.True(term.Save(), term.ErrDes)
        Dim name As String = "模版" & Emp

        Click(Main, "tlspOpenDefModel")
        ' DefModel opens without blocking, so it is found among open forms; Single also checks
        ' that only one is open.
        Dim dm As DefModel = Application.OpenForms.OfType(Of DefModel)().Single()
        OnDialog(Of FrmTempInfo)(
            Sub(f)
                Ctl(Of TextBox)(f, "txtTempName").Text = name
                ' rbDept makes a department template, stored with TYPE 1 and TYPE_INFOID Dept as
                ' the query below checks.
                Ctl(Of RadioButton)(f, "rbDept").Checked = True
                ' The path is the test assembly's own file, which exists.
                Ctl(Of TextBox)(f, "txtTempPath").Text = GetType(DefModel).Assembly.Location
                Ctl(Of Button)(f, "btnOK").PerformClick()
            End Sub)
        Click(dm, "tlsbNewTemp")
        Check()
        Dim sections As Panel = Ctl(Of Panel)(dm, "pModelList")
        ' New makes five section buttons; the same count of Emr_Model rows is checked after
        ' saving.
        Assert.Equal(5, sections.Controls.Count)

        ' Edit the first section and insert the term by double-click.
        sections.Controls.Cast(Of Button)().Single(Function(b) b.Text = "主诉").PerformClick()
        Dim edit As RichTextBox = Ctl(Of RichTextBox)(dm, "EditText")
        edit.Text = "患者自述"
        ' The caret moves to the end so the term is inserted after the typed text, in brackets, as
        ' asserted.
        edit.SelectionStart = edit.TextLength
        Dim tv As KFTreeView = Ctl(Of KFTreeView)(dm, "tvElements")
        tv.SelectedNode = tv.Nodes.Cast(Of KFTreeNode)().Single(Function(n) n.Text = "个人").Nodes.Cast(Of KFTreeNode)().Single(Function(n) n.Text = term.NAME)
        Raise(tv, "OnDoubleClick", EventArgs.Empty)
        Assert.Equal("患者自述[" & term.NAME & "]", edit.Text)

        ' The answer is queued before Save, because the message box is modal and Click would not
        ' return until it is closed.
        OnMessageBox(DialogResult.OK)
        Click(dm, "tlsbSave")
        Check()
        Dim temp As DataRow = Rows("Select * From Emr_Temp Where EMR_T_NAME=@p0 And TYPE='1' And TYPE_INFOID=@p1", name, Dept).Cast(Of DataRow)().Single()
        Assert.Equal(5, Rows("Select * From Emr_Model Where EMR_T_ID=@p0", temp("EMR_T_ID")).Count)
        ' The text of the first section is in the stored XML bytes of its model row, read as
        ' UTF-8.
        Assert.Contains("患者自述", Encoding.UTF8.GetString(CType(Rows("Select XML From Emr_Model Where EMR_T_ID=@p0 And NAME=@p1", temp("EMR_T_ID"), "主诉")(0)("XML"), Byte())))

        ' More text, kept by switching sections; Exit asks to save it.
        edit.AppendText("三天")
        ' No answer is queued yet, so switching sections must not show a message box, or the click
        ' would never return.
        sections.Controls.Cast(Of Button)().Single(Function(b) b.Text = "诊断").PerformClick()
        OnMessageBox(DialogResult.Yes)
        Click(dm, "tlsbExit")
        Check()
        Assert.True(dm.IsDisposed)

        ' Open the saved template through the template picker, twice in the same window.
        Dim dm2 As New DefModel
        dm2.Show()
        Dim sections2 As Panel = Ctl(Of Panel)(dm2, "pModelList")
        Dim edit2 As RichTextBox = Ctl(Of RichTextBox)(dm2, "EditText")
        ' Opening twice in one window checks that the second load replaces the first: still five
        ' buttons and the same text.
        For n As Integer = 1 To 2
            OnDialog(Of FrmSelectTemplate)(
                Sub(f)
                    Dim types As TreeView = Ctl(Of TreeView)(f, "tvEmrType")
                    ' Nodes(1) here, not Nodes(2) as in NewRecord, is where the department
                    ' template is expected.
                    types.SelectedNode = types.Nodes(1)
                    Dim lv As ListView = Ctl(Of ListView)(f, "ListEmrTemplate")
                    lv.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = name).Selected = True
                    Raise(lv, "OnDoubleClick", EventArgs.Empty)
                End Sub)
            Click(dm2, "tlsbOpen")
            Check()
            Assert.Equal(5, sections2.Controls.Count)
            ' Before any section is clicked, the editor already shows the first section, with the
            ' text appended before Exit.
            Assert.Equal("患者自述[" & term.NAME & "]三天", edit2.Text)
            sections2.Controls.Cast(Of Button)().Single(Function(b) b.Text = "主诉").PerformClick()
            Assert.Equal("患者自述[" & term.NAME & "]三天", edit2.Text)
        Next
    End Sub

    ''' <summary>DefModel from the main window, with a new department template made by New.</summary>
    Private Function NewTemplate(ByVal name As String) As DefModel
        Click(Main, "tlspOpenDefModel")
        Dim dm As DefModel = Application.OpenForms.OfType(Of DefModel)().Single()
        OnDialog(Of FrmTempInfo)(
            Sub(f)
                Ctl(Of TextBox)(f, "txtTempName").Text = name
                Ctl(Of RadioButton)(f, "rbDept").Checked = True
                Ctl(Of TextBox)(f, "txtTempPath").Text = GetType(DefModel).Assembly.Location
                Ctl(Of Button)(f, "btnOK").PerformClick()
            End Sub)
        ' Returns with five sections made and no section button clicked yet.
        Click(dm, "tlsbNewTemp")
        Check()
        Return dm
    End Function

    ''' <summary>The stored text of section 主诉 of the department template named name.</summary>
    Private Function StoredSection(ByVal name As String) As String
        ' Indexing row 0 throws if no section 主诉 is stored for this name under Dept.
        Return Encoding.UTF8.GetString(CType(Rows("Select m.XML From Emr_Model m Join Emr_Temp t On t.EMR_T_ID=m.EMR_T_ID Where t.EMR_T_NAME=@p0 And t.TYPE_INFOID=@p1 And m.NAME=@p2", name, Dept, "主诉")(0)("XML"), Byte()))
    End Function

    <Fact>
    Public Sub DefModelExitAnsweredYesSavesTheSectionBeingEdited()
        Dim name As String = "模版" & Emp
        Dim dm As DefModel = NewTemplate(name)
        Ctl(Of Panel)(dm, "pModelList").Controls.Cast(Of Button)().Single(Function(b) b.Text = "主诉").PerformClick()
        ' The text is set but no other section is clicked, so only the save that Exit offers can
        ' store it.
        Ctl(Of RichTextBox)(dm, "EditText").Text = "咳嗽两周"

        OnMessageBox(DialogResult.Yes)
        Click(dm, "tlsbExit")
        Check()
        Assert.True(dm.IsDisposed)
        Assert.Contains("咳嗽两周", StoredSection(name))
    End Sub

    <Fact>
    Public Sub DefModelNewCancelledKeepsTheTemplateBeingEdited()
        Dim name As String = "模版" & Emp
        Dim dm As DefModel = NewTemplate(name)
        Dim sections As Panel = Ctl(Of Panel)(dm, "pModelList")
        sections.Controls.Cast(Of Button)().Single(Function(b) b.Text = "主诉").PerformClick()
        Dim edit As RichTextBox = Ctl(Of RichTextBox)(dm, "EditText")
        edit.Text = "咳嗽两周"

        ' btnNO cancels the new-template dialog; the open template and its unsaved text must stay
        ' as they were.
        OnDialog(Of FrmTempInfo)(Sub(f) Ctl(Of Button)(f, "btnNO").PerformClick())
        Click(dm, "tlsbNewTemp")
        Check()
        Assert.Equal(5, sections.Controls.Count)
        Assert.Equal("咳嗽两周", edit.Text)

        OnMessageBox(DialogResult.OK)
        Click(dm, "tlsbSave")
        Check()
        Assert.Contains("咳嗽两周", StoredSection(name))
    End Sub

    <Fact>
    Public Sub DefModelOpenShowsTheFirstSectionSoAnEditThereKeepsItsText()
        Dim name As String = "模版" & Emp
        Dim dm As DefModel = NewTemplate(name)
        Dim sections As Panel = Ctl(Of Panel)(dm, "pModelList")
        Dim edit As RichTextBox = Ctl(Of RichTextBox)(dm, "EditText")
        ' TabIndex 0 picks the first section button by position and not by its text.
        sections.Controls.Cast(Of Button)().Single(Function(b) b.TabIndex = 0).PerformClick()
        edit.Text = "咳嗽两周"
        OnMessageBox(DialogResult.OK)
        Click(dm, "tlsbSave")
        Check()

        OnDialog(Of FrmSelectTemplate)(
            Sub(f)
                Dim types As TreeView = Ctl(Of TreeView)(f, "tvEmrType")
                types.SelectedNode = types.Nodes(1)
                Dim lv As ListView = Ctl(Of ListView)(f, "ListEmrTemplate")
                lv.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = name).Selected = True
                Raise(lv, "OnDoubleClick", EventArgs.Empty)
            End Sub)
        Click(dm, "tlsbOpen")
        Check()
        ' No section is clicked after Open, so this append only works if Open shows the first
        ' section; clicking TabIndex 1 then keeps the text before saving.
        edit.AppendText("，三天")
        sections.Controls.Cast(Of Button)().Single(Function(b) b.TabIndex = 1).PerformClick()
        OnMessageBox(DialogResult.OK)
        Click(dm, "tlsbSave")
        Check()
        Assert.Contains("咳嗽两周，三天", StoredSection(name))
    End Sub

    <Fact>
    Public Sub DocumentsWrittenTogetherGetTheirOwnTempFiles()
        ' Two documents written one after the other must get different files; the first still
        ' holds its own byte after the second is written.
        Dim paths As String() = {GetDocFromByte({1}), GetDocFromByte({2})}
        Try
            Assert.Equal({1}, File.ReadAllBytes(paths(0)))
            Assert.NotEqual(MakeRandomString(8), MakeRandomString(8))
        Finally
            File.Delete(paths(0))
            File.Delete(paths(1))
        End Try
    End Sub

    <Fact>
    Public Sub UpLoadToServerCopiesTheFileAndOverwritesItWhenConfirmed()
        ' GetTempFileName makes an empty client file; the server path is the same name plus .srv,
        ' and Finally deletes both.
        Dim client As String = Path.GetTempFileName(), server As String = client & ".srv"
        Try
            File.WriteAllText(client, "一")
            ' The server file does not exist yet, and the test expects this first upload to copy
            ' without any prompt.
            Assert.True(UpLoadToServer(client, server))
            File.WriteAllText(client, "二")
            ' The second upload finds the server file and asks to overwrite it; Yes must make it
            ' copy the new text.
            OnMessageBox(DialogResult.Yes)
            Assert.True(UpLoadToServer(client, server))
            Check()
            Assert.Equal("二", File.ReadAllText(server))
        Finally
            File.Delete(client)
            File.Delete(server)
        End Try
    End Sub

    <Fact>
    Public Sub DefModelExitsWithNoTemplateOpen()
        Click(Main, "tlspOpenDefModel")
        Dim dm As DefModel = Application.OpenForms.OfType(Of DefModel)().Single()
        ' Exit with no template open must close without a message box, since none is answered
        ' here.
        Click(dm, "tlsbExit")
        Assert.True(dm.IsDisposed)
    End Sub

    ''' <summary>DefElements: the personal term name is shown, set to edit unless that is Nothing, and saved. Returns what was shown.</summary>
    Private Function SaveTerm(ByVal name As String, ByVal edit As String) As String
        Dim shown As String = Nothing
        OnDialog(Of DefElements)(
            Sub(de)
                ' Selecting the term by name is expected to load its items into the text box read
                ' next.
                Ctl(Of KFTreeView)(de, "tvElements").SelectNode(name)
                Dim items As RichTextBox = Ctl(Of RichTextBox)(de, "textElementsItems")
                shown = items.Text
                If edit IsNot Nothing Then items.Text = edit
                ' Save and Close run inside the handler because DefElements is modal, and
                ' Click(Main, "tlsbElements") returns only after it closes.
                Click(de, "tlsbSave")
                de.Close()
            End Sub)
        Click(Main, "tlsbElements")
        Check()
        Return shown
    End Function

    Private Function AddTerm(ByVal name As String) As String
        Dim term As New EnEmrElements
        term.NAME = name
        term.TYPE = "2"
        term.TYPE_INFOID = Emp
        Assert.True(term.Save(), term.ErrDes)
        Return name
    End Function

    Private Function StoredTerm(ByVal name As String) As String
        Return Encoding.UTF8.GetString(CType(Rows("Select XML From Emr_Elements Where NAME=@p0 And TYPE_INFOID=@p1", name, Emp)(0)("XML"), Byte()))
    End Function

    <Fact>
    Public Sub DefElementsSavesAShownTermWithTheSameItems()
        Dim name As String = AddTerm("体征" & Emp)
        SaveTerm(name, "体温正常" & vbLf & "血压正常")
        ' Saving the shown items unchanged, twice, must leave exactly two item entries and add no
        ' copies.
        SaveTerm(name, Nothing)
        ' Replace makes the comparison the same whether the box gives CRLF or LF line breaks.
        Assert.Equal("体温正常" & vbLf & "血压正常", SaveTerm(name, Nothing).Replace(vbCrLf, vbLf))
        Assert.Equal(2, Regex.Matches(StoredTerm(name), "<item>").Count)
    End Sub

    <Fact>
    Public Sub DefElementsStoresTheItemsAsTheXmlAlone()
        Dim name As String = AddTerm("体征" & Emp)
        SaveTerm(name, "体温正常")
        ' The stored value must end with the closing type tag, so nothing may follow the XML.
        Assert.EndsWith("</type>", StoredTerm(name), StringComparison.Ordinal)
    End Sub

    <Fact>
    Public Sub DefElementsAddsATermWithItemsAndShowsThemAgain()
        Dim name As String = "查体" & Emp
        Dim shown As String = Nothing
        OnDialog(Of DefElements)(
            Sub(de)
                Dim tv As KFTreeView = Ctl(Of KFTreeView)(de, "tvElements")
                ' The new term goes under the tree node with the text 本科.
                tv.SelectedNode = tv.Nodes.Cast(Of KFTreeNode)().Single(Function(n) n.Text = "本科")
                OnDialog(Of FrmInputName)(
                    Sub(f)
                        Ctl(Of TextBox)(f, "txtInputName").Text = name
                        Ctl(Of Button)(f, "btnOK").PerformClick()
                    End Sub)
                Click(de, "tlsbNew")
                Check()
                ' After New, the tree's current node is the new term.
                Assert.Equal(name, tv.CurNode.Text)
                Ctl(Of RichTextBox)(de, "textElementsItems").Text = "体温正常" & vbLf & "血压正常"
                Click(de, "tlsbSave")

                ' Moving to the first root and clearing the box means the text read next has to be
                ' reloaded from the saved term.
                tv.SelectedNode = tv.Nodes(0)
                Ctl(Of RichTextBox)(de, "textElementsItems").Clear()
                tv.SelectNode(name)
                shown = Ctl(Of RichTextBox)(de, "textElementsItems").Text
                de.Close()
            End Sub)
        Click(Main, "tlsbElements")
        Check()
        Assert.Equal("体温正常" & vbLf & "血压正常", shown.Replace(vbCrLf, vbLf))
    End Sub
End Class
