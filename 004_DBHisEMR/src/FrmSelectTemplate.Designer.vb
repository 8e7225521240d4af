<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSelectTemplate
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tvEmrType = New System.Windows.Forms.TreeView
        Me.ListEmrTemplate = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.SuspendLayout()
        '
        'tvEmrType
        '
        Me.tvEmrType.Dock = System.Windows.Forms.DockStyle.Left
        Me.tvEmrType.Location = New System.Drawing.Point(0, 0)
        Me.tvEmrType.Margin = New System.Windows.Forms.Padding(4)
        Me.tvEmrType.Name = "tvEmrType"
        Me.tvEmrType.Size = New System.Drawing.Size(221, 354)
        Me.tvEmrType.TabIndex = 0
        '
        'ListEmrTemplate
        '
        Me.ListEmrTemplate.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.ListEmrTemplate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListEmrTemplate.Location = New System.Drawing.Point(221, 0)
        Me.ListEmrTemplate.Margin = New System.Windows.Forms.Padding(4)
        Me.ListEmrTemplate.Name = "ListEmrTemplate"
        Me.ListEmrTemplate.Size = New System.Drawing.Size(594, 354)
        Me.ListEmrTemplate.TabIndex = 1
        Me.ListEmrTemplate.UseCompatibleStateImageBehavior = False
        Me.ListEmrTemplate.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "名称"
        Me.ColumnHeader1.Width = 176
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "所有者"
        Me.ColumnHeader2.Width = 122
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "创建时间"
        Me.ColumnHeader3.Width = 114
        '
        'FrmSelectTemplate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(815, 354)
        Me.Controls.Add(Me.ListEmrTemplate)
        Me.Controls.Add(Me.tvEmrType)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmSelectTemplate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "电子病历-病历选择"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tvEmrType As System.Windows.Forms.TreeView
    Friend WithEvents ListEmrTemplate As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
End Class
