<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmOpenEMR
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmOpenEMR))
        Me.lvEMR = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.tvPati = New DB.WinForm.Control.KFTreeView
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvEMR
        '
        Me.lvEMR.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvEMR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvEMR.Location = New System.Drawing.Point(0, 0)
        Me.lvEMR.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.lvEMR.Name = "lvEMR"
        Me.lvEMR.Size = New System.Drawing.Size(503, 371)
        Me.lvEMR.TabIndex = 2
        Me.lvEMR.UseCompatibleStateImageBehavior = False
        Me.lvEMR.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "病历名称"
        Me.ColumnHeader1.Width = 160
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "创建人名称"
        Me.ColumnHeader2.Width = 165
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "创建时间"
        Me.ColumnHeader3.Width = 186
        '
        'tvPati
        '
        Me.tvPati.BindingProperty = ""
        Me.tvPati.BindingShowProperty = ""
        Me.tvPati.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvPati.GetStringPara = ""
        Me.tvPati.IsAllFixNode = False
        Me.tvPati.KFNodes.Add(CType(resources.GetObject("tvPati.KFNodes"), DB.WinForm.Control.KFTreeCustomNode))
        Me.tvPati.Location = New System.Drawing.Point(0, 0)
        Me.tvPati.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.tvPati.Name = "tvPati"
        Me.tvPati.Size = New System.Drawing.Size(252, 371)
        Me.tvPati.TabIndex = 3
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.tvPati)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.lvEMR)
        Me.SplitContainer1.Size = New System.Drawing.Size(760, 371)
        Me.SplitContainer1.SplitterDistance = 252
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 4
        '
        'FrmOpenEMR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 371)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "FrmOpenEMR"
        Me.Text = "电子病历－打开病历"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lvEMR As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents tvPati As DB.WinForm.Control.KFTreeView
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
End Class
