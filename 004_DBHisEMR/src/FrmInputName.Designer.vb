<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmInputName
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
        Me.txtInputName = New System.Windows.Forms.TextBox()
        Me.lbInputName = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtInputName
        '
        Me.txtInputName.Location = New System.Drawing.Point(90, 24)
        Me.txtInputName.Name = "txtInputName"
        Me.txtInputName.Size = New System.Drawing.Size(119, 21)
        Me.txtInputName.TabIndex = 0
        '
        'lbInputName
        '
        Me.lbInputName.AutoSize = True
        Me.lbInputName.Location = New System.Drawing.Point(23, 27)
        Me.lbInputName.Name = "lbInputName"
        Me.lbInputName.Size = New System.Drawing.Size(65, 12)
        Me.lbInputName.TabIndex = 1
        Me.lbInputName.Text = "模版名称："
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(89, 61)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "确定"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'FrmInputName
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(245, 105)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lbInputName)
        Me.Controls.Add(Me.txtInputName)
        Me.Name = "FrmInputName"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "模版名称录入"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtInputName As System.Windows.Forms.TextBox
    Friend WithEvents lbInputName As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
End Class
