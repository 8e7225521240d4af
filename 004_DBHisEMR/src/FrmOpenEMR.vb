' Lets the user pick a patient from a tree, lists that patient's previous EMR records, and returns
' the record that is double-clicked. On load, the tree gets the operator ID and the local
' organization ID joined by ";" and is then initialized. Selecting a patient node queries the
' records using the node ID and looks up each record's template name separately. A double-click
' stores the chosen record in the public ObjEnEmrPreviousRecords and closes with OK, so the caller
' reads that field afterwards.
Imports DB.Base
Public Class FrmOpenEMR
    Public ObjEnEmrPreviousRecords As New ENT.Client.EnEmrPreviousRecords
    Private ObjEnEmrTemp As ENT.Client.EnEmrTemp
    Private Sub lvEMR_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvEMR.DoubleClick
        ' The Tag holds the collection entry that tvPati_NodeSelected attached to this row.
        ObjEnEmrPreviousRecords = Me.lvEMR.SelectedItems(0).Tag
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub FrmOpenEMR_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The parameter must be set before Init, which consumes it.
        Me.tvPati.GetStringPara = Global.DB.Base.AppGlobal.Client.gApp.gOperID + ";" + HIS.AppGlobal.Client.gHisApp.LocOrgID
        Me.tvPati.Init()
        Me.lvEMR.Items.Clear()
    End Sub

    Private Sub tvPati_NodeSelected(ByVal sender As Object, ByVal e As WinForm.Control.KFTreeNode) Handles tvPati.NodeSelected
        Me.lvEMR.Items.Clear()
        Dim ObjEnEmrPreviousRecordsC As New CTL.Client.EmrPreviousRecordsCollection
        ObjEnEmrPreviousRecordsC.InPatiID = e.NodeID
        If ObjEnEmrPreviousRecordsC.QueryData() Then
            Dim EMRItem As ListViewItem
            For I As Integer = 0 To ObjEnEmrPreviousRecordsC.Count - 1
                EMRItem = New ListViewItem
                ObjEnEmrTemp = New ENT.Client.EnEmrTemp
                ObjEnEmrTemp.EMR_T_ID = ObjEnEmrPreviousRecordsC(I).EMR_T_ID
                ' If the template lookup fails, the row's first column stays blank, but the
                ' creator and time columns are still filled.
                If ObjEnEmrTemp.QueryData() Then
                    EMRItem.Text = ObjEnEmrTemp.EMR_T_NAME
                End If
                ObjEnEmrTemp.Clear()
                EMRItem.SubItems.Add(ObjEnEmrPreviousRecordsC(I).EMR_T_CREATERNAME)
                EMRItem.SubItems.Add(ObjEnEmrPreviousRecordsC(I).EMR_T_CREATEDATETIME)

                EMRItem.Tag = ObjEnEmrPreviousRecordsC(I)
                lvEMR.Items.Add(EMRItem)
            Next

        End If
    End Sub

   
End Class
