<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DefModel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DefModel))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tlsbNewTemp = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tlsbOpen = New System.Windows.Forms.ToolStripButton
        Me.tlsbSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tlsbExit = New System.Windows.Forms.ToolStripButton
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.pTextElements = New System.Windows.Forms.Panel
        Me.Splitter2 = New System.Windows.Forms.Splitter
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.EditText = New System.Windows.Forms.RichTextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.tvElements = New DB.WinForm.Control.KFTreeView
        Me.pModelList = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pTextElements.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ToolStrip1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(675, 33)
        Me.Panel1.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlsbNewTemp, Me.ToolStripSeparator1, Me.tlsbOpen, Me.tlsbSave, Me.ToolStripSeparator2, Me.tlsbExit})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(675, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tlsbNewTemp
        '
        Me.tlsbNewTemp.Image = CType(resources.GetObject("tlsbNewTemp.Image"), System.Drawing.Image)
        Me.tlsbNewTemp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsbNewTemp.Name = "tlsbNewTemp"
        Me.tlsbNewTemp.Size = New System.Drawing.Size(97, 22)
        Me.tlsbNewTemp.Text = "新建病历模版"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tlsbOpen
        '
        Me.tlsbOpen.Image = CType(resources.GetObject("tlsbOpen.Image"), System.Drawing.Image)
        Me.tlsbOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsbOpen.Name = "tlsbOpen"
        Me.tlsbOpen.Size = New System.Drawing.Size(49, 22)
        Me.tlsbOpen.Text = "打开"
        '
        'tlsbSave
        '
        Me.tlsbSave.Image = CType(resources.GetObject("tlsbSave.Image"), System.Drawing.Image)
        Me.tlsbSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsbSave.Name = "tlsbSave"
        Me.tlsbSave.Size = New System.Drawing.Size(49, 22)
        Me.tlsbSave.Text = "保存"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tlsbExit
        '
        Me.tlsbExit.Image = CType(resources.GetObject("tlsbExit.Image"), System.Drawing.Image)
        Me.tlsbExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsbExit.Name = "tlsbExit"
        Me.tlsbExit.Size = New System.Drawing.Size(49, 22)
        Me.tlsbExit.Text = "退出"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.pModelList)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 33)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(675, 495)
        Me.Panel2.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.pTextElements)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(57, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(618, 495)
        Me.Panel3.TabIndex = 4
        '
        'pTextElements
        '
        Me.pTextElements.Controls.Add(Me.Splitter2)
        Me.pTextElements.Controls.Add(Me.GroupBox2)
        Me.pTextElements.Controls.Add(Me.GroupBox1)
        Me.pTextElements.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pTextElements.Location = New System.Drawing.Point(0, 0)
        Me.pTextElements.Name = "pTextElements"
        Me.pTextElements.Size = New System.Drawing.Size(618, 495)
        Me.pTextElements.TabIndex = 3
        '
        'Splitter2
        '
        Me.Splitter2.Location = New System.Drawing.Point(193, 0)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(3, 495)
        Me.Splitter2.TabIndex = 3
        Me.Splitter2.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.EditText)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(193, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(425, 495)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "常用语定义"
        '
        'EditText
        '
        Me.EditText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EditText.Location = New System.Drawing.Point(3, 17)
        Me.EditText.Name = "EditText"
        Me.EditText.Size = New System.Drawing.Size(419, 475)
        Me.EditText.TabIndex = 0
        Me.EditText.Text = ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tvElements)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupBox1.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(193, 495)
        Me.GroupBox1.TabIndex = 2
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
        Me.tvElements.Size = New System.Drawing.Size(187, 475)
        Me.tvElements.TabIndex = 1
        '
        'pModelList
        '
        Me.pModelList.Dock = System.Windows.Forms.DockStyle.Left
        Me.pModelList.Location = New System.Drawing.Point(0, 0)
        Me.pModelList.Name = "pModelList"
        Me.pModelList.Size = New System.Drawing.Size(57, 495)
        Me.pModelList.TabIndex = 0
        '
        'DefModel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(675, 528)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "DefModel"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "电子病历-模版维护"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.pTextElements.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pModelList As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tlsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsbExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents EditText As System.Windows.Forms.RichTextBox
    Friend WithEvents pTextElements As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents tlsbNewTemp As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsbOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tvElements As DB.WinForm.Control.KFTreeView
End Class
