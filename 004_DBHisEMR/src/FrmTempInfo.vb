''' <summary>
''' Form that gathers a template's name, a .doc file path and a scope chosen by radio buttons. The
''' properties read the controls when the caller asks for them. The browse button and direct typing
''' both fill the path box, and leaving that box checks that the file exists.
''' </summary>
Public Class FrmTempInfo

    ''' <summary>
    ''' The setter is empty, so assigned values never reach the radio buttons.
    ''' </summary>
    Public Property TempType() As modEMR.enumModelType
        Set(ByVal value As modEMR.enumModelType)

        End Set
        Get
            If rbAll.Checked = True Then
                ' Assigning to the property name sets the getter's return value, so if no button
                ' is checked the enum's default value comes back.
                TempType = modEMR.enumModelType.All
            ElseIf rbDept.Checked = True Then
                TempType = modEMR.enumModelType.Dept
            ElseIf rbEmp.Checked = True Then
                TempType = modEMR.enumModelType.Emp
            End If
        End Get
    End Property

    Public Property TempName() As String
        Set(ByVal value As String)
            Me.txtTempName.Text = value
        End Set
        Get
            Return txtTempName.Text
        End Get
    End Property

    Public Property TempPath() As String
        Set(ByVal value As String)
            Me.txtTempPath.Text = value
        End Set
        Get
            Return txtTempPath.Text
        End Get
    End Property

    Private Sub btnSelectTempFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectTempFile.Click
        Dim dlg As New OpenFileDialog
        ' The dialog lists only files ending in .doc.
        dlg.Filter = "*.doc|*.doc"

        If dlg.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            Me.txtTempPath.Text = dlg.FileName
        End If
    End Sub

    Private Sub FrmTempInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        txtTempName.Focus()
    End Sub

    Private Sub txtTempPath_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTempPath.Leave
        If System.IO.File.Exists(txtTempPath.Text) = False Then
            MessageBox.Show("请确认输入正确的文件名路径！", "文件不存在", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            ' Focus returns to the path box with the entered text kept, so the user can correct
            ' it.
            txtTempPath.Focus()
        End If
    End Sub
End Class
