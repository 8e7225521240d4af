'常用术语
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DefElements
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DefElements))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.textElementsItems = New System.Windows.Forms.RichTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tvElements = New DB.WinForm.Control.KFTreeView()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tlsbNew = New System.Windows.Forms.ToolStripButton()
        Me.tlsbSave = New System.Windows.Forms.ToolStripButton()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.textElementsItems)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(274, 283)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "术语项"
        '
        'textElementsItems
        '
        Me.textElementsItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.textElementsItems.Location = New System.Drawing.Point(3, 17)
        Me.textElementsItems.Name = "textElementsItems"
        Me.textElementsItems.Size = New System.Drawing.Size(268, 263)
        Me.textElementsItems.TabIndex = 0
        Me.textElementsItems.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tvElements)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(138, 283)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "可用术语"
        '
        'tvElements
        '
        Me.tvElements.BindingProperty = ""
        Me.tvElements.BindingShowProperty = ""
        Me.tvElements.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvElements.GetStringPara = ""
        Me.tvElements.IsAllFixNode = False
        Me.tvElements.KFNodes.Add(CType(resources.GetObject("tvElements.KFNodes"), DB.WinForm.Control.KFTreeCustomNode))
        Me.tvElements.KFNodes.Add(CType(resources.GetObject("tvElements.KFNodes1"), DB.WinForm.Control.KFTreeCustomNode))
        Me.tvElements.KFNodes.Add(CType(resources.GetObject("tvElements.KFNodes2"), DB.WinForm.Control.KFTreeCustomNode))
        Me.tvElements.Location = New System.Drawing.Point(3, 17)
        Me.tvElements.Name = "tvElements"
        Me.tvElements.Size = New System.Drawing.Size(132, 263)
        Me.tvElements.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlsbNew, Me.tlsbSave})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(416, 25)
        Me.ToolStrip1.TabIndex = 8
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tlsbNew
        '
        Me.tlsbNew.Image = CType(resources.GetObject("tlsbNew.Image"), System.Drawing.Image)
        Me.tlsbNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsbNew.Name = "tlsbNew"
        Me.tlsbNew.Size = New System.Drawing.Size(49, 22)
        Me.tlsbNew.Text = "添加"
        '
        'tlsbSave
        '
        Me.tlsbSave.Image = CType(resources.GetObject("tlsbSave.Image"), System.Drawing.Image)
        Me.tlsbSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsbSave.Name = "tlsbSave"
        Me.tlsbSave.Size = New System.Drawing.Size(49, 22)
        Me.tlsbSave.Text = "保存"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 25)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.GroupBox2)
        Me.SplitContainer1.Size = New System.Drawing.Size(416, 283)
        Me.SplitContainer1.SplitterDistance = 138
        Me.SplitContainer1.TabIndex = 9
        '
        'DefElements
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(416, 308)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "DefElements"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "常用术语定义"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents textElementsItems As System.Windows.Forms.RichTextBox
    Friend WithEvents tvElements As DB.WinForm.Control.KFTreeView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tlsbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
End Class
