<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FromEmr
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FromEmr))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tslbNew = New System.Windows.Forms.ToolStripButton
        Me.tslbOpen = New System.Windows.Forms.ToolStripButton
        Me.tlspClose = New System.Windows.Forms.ToolStripButton
        Me.tlspSave = New System.Windows.Forms.ToolStripButton
        Me.tlspPrint = New System.Windows.Forms.ToolStripButton
        Me.tlspExit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tlspOpenDefModel = New System.Windows.Forms.ToolStripButton
        Me.WinWordControl1 = New WordContainer
        Me.tlsbElements = New System.Windows.Forms.ToolStripButton
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslbNew, Me.tslbOpen, Me.tlspClose, Me.tlspSave, Me.tlspPrint, Me.tlspExit, Me.ToolStripSeparator1, Me.tlspOpenDefModel, Me.tlsbElements})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(703, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tslbNew
        '
        Me.tslbNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tslbNew.Name = "tslbNew"
        Me.tslbNew.Size = New System.Drawing.Size(33, 22)
        Me.tslbNew.Text = "新建"
        '
        'tslbOpen
        '
        Me.tslbOpen.Image = CType(resources.GetObject("tslbOpen.Image"), System.Drawing.Image)
        Me.tslbOpen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tslbOpen.Name = "tslbOpen"
        Me.tslbOpen.Size = New System.Drawing.Size(49, 22)
        Me.tslbOpen.Text = "打开"
        '
        'tlspClose
        '
        Me.tlspClose.Image = CType(resources.GetObject("tlspClose.Image"), System.Drawing.Image)
        Me.tlspClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlspClose.Name = "tlspClose"
        Me.tlspClose.Size = New System.Drawing.Size(49, 22)
        Me.tlspClose.Text = "关闭"
        '
        'tlspSave
        '
        Me.tlspSave.Image = CType(resources.GetObject("tlspSave.Image"), System.Drawing.Image)
        Me.tlspSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlspSave.Name = "tlspSave"
        Me.tlspSave.Size = New System.Drawing.Size(49, 22)
        Me.tlspSave.Text = "保存"
        Me.tlspSave.Visible = False
        '
        'tlspPrint
        '
        Me.tlspPrint.Image = CType(resources.GetObject("tlspPrint.Image"), System.Drawing.Image)
        Me.tlspPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlspPrint.Name = "tlspPrint"
        Me.tlspPrint.Size = New System.Drawing.Size(73, 22)
        Me.tlspPrint.Text = "打印预览"
        Me.tlspPrint.Visible = False
        '
        'tlspExit
        '
        Me.tlspExit.Image = CType(resources.GetObject("tlspExit.Image"), System.Drawing.Image)
        Me.tlspExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlspExit.Name = "tlspExit"
        Me.tlspExit.Size = New System.Drawing.Size(49, 22)
        Me.tlspExit.Text = "退出"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        Me.ToolStripSeparator1.Visible = False
        '
        'tlspOpenDefModel
        '
        Me.tlspOpenDefModel.Image = CType(resources.GetObject("tlspOpenDefModel.Image"), System.Drawing.Image)
        Me.tlspOpenDefModel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlspOpenDefModel.Name = "tlspOpenDefModel"
        Me.tlspOpenDefModel.Size = New System.Drawing.Size(73, 22)
        Me.tlspOpenDefModel.Text = "模版定义"
        '
        'WinWordControl1
        '
        Me.WinWordControl1.BackColor = System.Drawing.Color.AliceBlue
        Me.WinWordControl1.BackgroundImage = CType(resources.GetObject("WinWordControl1.BackgroundImage"), System.Drawing.Image)
        Me.WinWordControl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.WinWordControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WinWordControl1.Location = New System.Drawing.Point(0, 25)
        Me.WinWordControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.WinWordControl1.Name = "WinWordControl1"
        Me.WinWordControl1.Size = New System.Drawing.Size(703, 404)
        Me.WinWordControl1.TabIndex = 1
        '
        'tlsbElements
        '
        Me.tlsbElements.Image = CType(resources.GetObject("tlsbElements.Image"), System.Drawing.Image)
        Me.tlsbElements.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsbElements.Name = "tlsbElements"
        Me.tlsbElements.Size = New System.Drawing.Size(73, 22)
        Me.tlsbElements.Text = "元素维护"
        '
        'FromEmr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(703, 429)
        Me.Controls.Add(Me.WinWordControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "FromEmr"
        Me.Text = "中软电子病历系统"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tslbOpen As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlspSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlspExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents WinWordControl1 As DB.His.EMR.WordContainer
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tlspOpenDefModel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlspPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlspClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tslbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsbElements As System.Windows.Forms.ToolStripButton

End Class
