<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTempInfo
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnSelectTempFile = New System.Windows.Forms.Button()
        Me.txtTempPath = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtTempName = New System.Windows.Forms.TextBox()
        Me.lbTempName = New System.Windows.Forms.Label()
        Me.btnNO = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.rbEmp = New System.Windows.Forms.RadioButton()
        Me.rbDept = New System.Windows.Forms.RadioButton()
        Me.rbAll = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'btnSelectTempFile
        '
        Me.btnSelectTempFile.Location = New System.Drawing.Point(272, 89)
        Me.btnSelectTempFile.Name = "btnSelectTempFile"
        Me.btnSelectTempFile.Size = New System.Drawing.Size(30, 23)
        Me.btnSelectTempFile.TabIndex = 5
        Me.btnSelectTempFile.Text = "…"
        Me.btnSelectTempFile.UseVisualStyleBackColor = True
        '
        'txtTempPath
        '
        Me.txtTempPath.Location = New System.Drawing.Point(71, 90)
        Me.txtTempPath.Name = "txtTempPath"
        Me.txtTempPath.Size = New System.Drawing.Size(202, 21)
        Me.txtTempPath.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 94)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "选择模版"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 57)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 12)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "类   型"
        '
        'txtTempName
        '
        Me.txtTempName.Location = New System.Drawing.Point(71, 19)
        Me.txtTempName.Name = "txtTempName"
        Me.txtTempName.Size = New System.Drawing.Size(202, 21)
        Me.txtTempName.TabIndex = 0
        '
        'lbTempName
        '
        Me.lbTempName.AutoSize = True
        Me.lbTempName.Location = New System.Drawing.Point(12, 22)
        Me.lbTempName.Name = "lbTempName"
        Me.lbTempName.Size = New System.Drawing.Size(47, 12)
        Me.lbTempName.TabIndex = 16
        Me.lbTempName.Text = "名   称"
        '
        'btnNO
        '
        Me.btnNO.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnNO.Location = New System.Drawing.Point(227, 133)
        Me.btnNO.Name = "btnNO"
        Me.btnNO.Size = New System.Drawing.Size(75, 23)
        Me.btnNO.TabIndex = 7
        Me.btnNO.Text = "取消"
        Me.btnNO.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(145, 133)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "确定"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'rbEmp
        '
        Me.rbEmp.AutoSize = True
        Me.rbEmp.Checked = True
        Me.rbEmp.Location = New System.Drawing.Point(226, 56)
        Me.rbEmp.Name = "rbEmp"
        Me.rbEmp.Size = New System.Drawing.Size(47, 16)
        Me.rbEmp.TabIndex = 3
        Me.rbEmp.TabStop = True
        Me.rbEmp.Text = "个人"
        Me.rbEmp.UseVisualStyleBackColor = True
        '
        'rbDept
        '
        Me.rbDept.AutoSize = True
        Me.rbDept.Location = New System.Drawing.Point(145, 56)
        Me.rbDept.Name = "rbDept"
        Me.rbDept.Size = New System.Drawing.Size(47, 16)
        Me.rbDept.TabIndex = 2
        Me.rbDept.Text = "本科"
        Me.rbDept.UseVisualStyleBackColor = True
        '
        'rbAll
        '
        Me.rbAll.AutoSize = True
        Me.rbAll.Location = New System.Drawing.Point(71, 56)
        Me.rbAll.Name = "rbAll"
        Me.rbAll.Size = New System.Drawing.Size(47, 16)
        Me.rbAll.TabIndex = 1
        Me.rbAll.Text = "全院"
        Me.rbAll.UseVisualStyleBackColor = True
        '
        'FrmTempInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(317, 170)
        Me.Controls.Add(Me.btnSelectTempFile)
        Me.Controls.Add(Me.txtTempPath)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtTempName)
        Me.Controls.Add(Me.lbTempName)
        Me.Controls.Add(Me.btnNO)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.rbEmp)
        Me.Controls.Add(Me.rbDept)
        Me.Controls.Add(Me.rbAll)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmTempInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "模版"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSelectTempFile As System.Windows.Forms.Button
    Friend WithEvents txtTempPath As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTempName As System.Windows.Forms.TextBox
    Friend WithEvents lbTempName As System.Windows.Forms.Label
    Friend WithEvents btnNO As System.Windows.Forms.Button
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents rbEmp As System.Windows.Forms.RadioButton
    Friend WithEvents rbDept As System.Windows.Forms.RadioButton
    Friend WithEvents rbAll As System.Windows.Forms.RadioButton
End Class
