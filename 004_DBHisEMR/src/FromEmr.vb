' Hosts an embedded document control (WinWordControl1) for editing a medical record whose content
' is kept as document bytes in EnEmrPreviousRecords.DOC. New and Open each take a record from a
' modal picker, write its bytes to a temporary file through modEMR.GetDocFromByte, load that file,
' and reveal the Save, Print, Exit and model buttons. Save writes the control back to that same
' temporary file, reads its bytes into the record, saves the record, then adds a history row. The
' temporary path lives in modEMR.TempFilePath and is shared by every handler. Close deletes that
' file and hides the buttons again.
Imports System.IO
Imports Microsoft.Office.Core
Imports DB.HIS.EMR.ENT.Client

Public Class FromEmr
    ''' <summary>
    ''' Created once with the form and reused by every save. Clear in tlspSave_Click empties it
    ''' before each new history row is filled.
    ''' </summary>
    Dim ObjEnEmrRecordsHistory As New EnEmrRecordsHistory
    ''' <summary>
    ''' Stays Nothing until New or Open accepts a dialog. Save only becomes visible after that, so
    ''' tlspSave_Click reads DOC from a loaded record.
    ''' </summary>
    Dim ObjEnEmrPreviousRecords As EnEmrPreviousRecords
    Private Sub tlspExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlspExit.Click
        Me.Close()
    End Sub

    Private Sub tslbNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tslbNew.Click
        Dim frm As New FrmSelectTemplate

        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' The control loads from a path, so the record's bytes are first written to a new
            ' temporary file, and that path is kept for Save and Close.
            modEMR.TempFilePath = modEMR.GetDocFromByte(frm.ObjEnEmrPreviousRecords.DOC)

            WinWordControl1.LoadDocument(modEMR.TempFilePath)
            ObjEnEmrPreviousRecords = frm.ObjEnEmrPreviousRecords
            tlspSave.Visible = True
            tlspPrint.Visible = True
            tlspExit.Visible = True
            tlspOpenDefModel.Visible = True
        End If
        ' Runs whether the dialog was accepted or cancelled.
        WinWordControl1.RestoreWord()
        frm.Close()
    End Sub

    Private Sub tlspOpenDefModel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlspOpenDefModel.Click
        Dim frm As New DefModel
        ' Shown modelessly, so this form stays usable while the model form is open.
        frm.Show()

    End Sub

    Private Sub tlspPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlspPrint.Click
        Me.WinWordControl1.PrintPreview()
    End Sub

    Private Sub tlspClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlspClose.Click
        Me.WinWordControl1.CloseControl()
        ' Nothing means no record was loaded, so there is no temporary file to delete.
        If modEMR.TempFilePath IsNot Nothing Then
            Dim deleteFile As New FileInfo(modEMR.TempFilePath)
            deleteFile.Delete()
        End If


        ' Reset so later handlers do not reuse the deleted path. Hiding Save below keeps it from
        ' running until another record is loaded.
        modEMR.TempFilePath = Nothing
        tlspSave.Visible = False
        tlspPrint.Visible = False
        tlspExit.Visible = False
        tlspOpenDefModel.Visible = False
    End Sub

    ''' <summary>
    ''' Order matters. SaveAs must write the edited content to the temporary file before its bytes
    ''' are read back into DOC. A failure is shown to the user, and a record that fails to save
    ''' gets no history row.
    ''' </summary>
    Private Sub tlspSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlspSave.Click
        Try
            WinWordControl1.SaveAs(modEMR.TempFilePath)

            '保存文档到EnEmrPreviousRecords表
            ' DOC receives the file bytes through the ByRef parameter.
            If Not GetByteFromDoc(ObjEnEmrPreviousRecords.DOC, modEMR.TempFilePath) OrElse Not ObjEnEmrPreviousRecords.Save() Then
                MessageBox.Show("数据保存失败,Msg:" & ObjEnEmrPreviousRecords.ErrDes)
                Exit Sub
            End If

            ' The history object is shared across saves, so its old values are cleared before the
            ' new fields are set.
            ObjEnEmrRecordsHistory.Clear()

            ' NewOpen is True for a newly created record. In that case the serial number, row
            ' number, modify type and note start blank.
            If modEMR.NewOpen = True Then
                ObjEnEmrRecordsHistory.SERIALNUMBER = ""
                ObjEnEmrRecordsHistory.ROWNO = 0
                ObjEnEmrRecordsHistory.MODIFY_TYPE = ""
                ObjEnEmrRecordsHistory.NOTE = ""
            Else

            End If

            ObjEnEmrRecordsHistory.MODIFY_EMPID = modEMR.LogInfo.EmpId
            ObjEnEmrRecordsHistory.MODIFY_EMPNAME = modEMR.LogInfo.EmpName
            ' Stored as text in the current culture's date format.
            ObjEnEmrRecordsHistory.MODIFY_DATETIME = Now.ToString

            ' The record itself is already saved at this point, so a failure here leaves it
            ' without a history row.
            If Not ObjEnEmrRecordsHistory.Save() Then
                MessageBox.Show("数据保存失败,Msg:" & ObjEnEmrRecordsHistory.ErrDes)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Follows the same steps as tslbNew_Click, with FrmOpenEMR picking an existing record. Keep
    ''' the two handlers in step.
    ''' </summary>
    Private Sub tslbOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tslbOpen.Click
        Dim frm As New FrmOpenEMR

        If frm.ShowDialog = Windows.Forms.DialogResult.OK Then

            modEMR.TempFilePath = modEMR.GetDocFromByte(frm.ObjEnEmrPreviousRecords.DOC)

            WinWordControl1.LoadDocument(modEMR.TempFilePath)
            ObjEnEmrPreviousRecords = frm.ObjEnEmrPreviousRecords
            tlspSave.Visible = True
            tlspPrint.Visible = True
            tlspExit.Visible = True
            tlspOpenDefModel.Visible = True
        End If
        WinWordControl1.RestoreWord()
        frm.Close()
    End Sub

    Private Sub tlsbElements_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlsbElements.Click
        Dim frm As New DefElements
        ' Modal, unlike the model form opened from tlspOpenDefModel.
        frm.ShowDialog()
    End Sub


End Class
