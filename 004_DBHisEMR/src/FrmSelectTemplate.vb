' Lets the user choose an EMR template by scope (whole hospital, department or personal) and
' builds a new previous-record entity from it. Load sets modEMR.NewOpen, adds three fixed scope
' nodes and lists every template. Selecting a node re-queries the shared ObjEmrTempCollection with
' that scope and, for department or personal, the logged-in user's department or employee ID. A
' double-click copies the template's DOC and ID into ObjEnEmrPreviousRecords, stamps it with the
' current user and time, and closes with OK.
Imports DB.HIS
Public Class FrmSelectTemplate

    Public ObjEnEmrTemp As New ENT.Client.EnEmrTemp
    Public ObjEmrTempCollection As New CTL.Client.EmrTempCollection

    Public ObjEnEmrPreviousRecords As New ENT.Client.EnEmrPreviousRecords
    Private Sub ListEmrTemplate_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListEmrTemplate.DoubleClick
        ObjEnEmrTemp = Me.ListEmrTemplate.SelectedItems(0).Tag
        ' Clearing first leaves no fields from an earlier selection; only DOC, creator ID and
        ' name, creation time and template ID are then set.
        ObjEnEmrPreviousRecords.Clear()
        ObjEnEmrPreviousRecords.DOC = ObjEnEmrTemp.DOC
        ObjEnEmrPreviousRecords.EMR_T_CREATERID = modEMR.LogInfo.EmpId
        ObjEnEmrPreviousRecords.EMR_T_CREATERNAME = modEMR.LogInfo.EmpName
        ' Now.ToString formats the time with the current culture's date format.
        ObjEnEmrPreviousRecords.EMR_T_CREATEDATETIME = Now.ToString
        ObjEnEmrPreviousRecords.EMR_T_ID = ObjEnEmrTemp.EMR_T_ID
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub FrmSelectTemplate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        modEMR.NewOpen = True
        Me.tvEmrType.Nodes.Clear()
        Me.ListEmrTemplate.Items.Clear()
        Me.tvEmrType.Nodes.Add("全院病历模板")
        Me.tvEmrType.Nodes.Add("科室模板")
        Me.tvEmrType.Nodes.Add("个人模板")
        ' The first list matches the hospital-wide scope, although no tree node is selected yet.
        ObjEmrTempCollection.TYPE = modEMR.enumModelType.All
        If ObjEmrTempCollection.QueryData() Then

            For I As Integer = 0 To ObjEmrTempCollection.Count - 1
                Dim ObjEmrTempItem As New ListViewItem
                ObjEmrTempItem.Text = ObjEmrTempCollection(I).EMR_T_NAME
                ObjEmrTempItem.SubItems.Add(ObjEmrTempCollection(I).CREATERNAME)
                ObjEmrTempItem.SubItems.Add(ObjEmrTempCollection(I).CREATEDATETIME)
                ObjEmrTempItem.Tag = ObjEmrTempCollection(I)
                ListEmrTemplate.Items.Add(ObjEmrTempItem)
            Next
        End If

    End Sub

    Private Sub tvEmrType_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvEmrType.AfterSelect
        Me.ListEmrTemplate.Items.Clear()
        ' The branch compares node text, so these strings must match the ones added in Load; the
        ' personal node, the only remaining one, falls to the Else branch.
        If tvEmrType.SelectedNode.Text = "全院病历模板" Then
            ' TYPE_INFOID is not reset here, so it keeps the department or employee ID left by an
            ' earlier selection.
            ObjEmrTempCollection.TYPE = modEMR.enumModelType.All
        ElseIf tvEmrType.SelectedNode.Text = "科室模板" Then
            ObjEmrTempCollection.TYPE = modEMR.enumModelType.Dept
            ObjEmrTempCollection.TYPE_INFOID = modEMR.LogInfo.DeptId
        Else
            ObjEmrTempCollection.TYPE = modEMR.enumModelType.Emp
            ObjEmrTempCollection.TYPE_INFOID = modEMR.LogInfo.EmpId
        End If
        ' The list was already cleared above, so a failed query leaves it empty.
        If ObjEmrTempCollection.QueryData() Then
            For I As Integer = 0 To ObjEmrTempCollection.Count - 1
                Dim ObjEmrTempItem As New ListViewItem
                ObjEmrTempItem.Text = ObjEmrTempCollection(I).EMR_T_NAME
                ObjEmrTempItem.SubItems.Add(ObjEmrTempCollection(I).CREATERNAME)
                ObjEmrTempItem.SubItems.Add(ObjEmrTempCollection(I).CREATEDATETIME)
                ObjEmrTempItem.Tag = ObjEmrTempCollection(I)
                ListEmrTemplate.Items.Add(ObjEmrTempItem)
            Next
        End If
    End Sub
End Class
