<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSchedule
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSchedule))
        Me.lsvschedule = New System.Windows.Forms.ListView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.deletetool = New System.Windows.Forms.ToolStripButton()
        Me.pausetool = New System.Windows.Forms.ToolStripButton()
        Me.resumetool = New System.Windows.Forms.ToolStripButton()
        Me.exporttool = New System.Windows.Forms.ToolStripButton()
        Me.deleteprocesstool = New System.Windows.Forms.ToolStripButton()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.chkall = New System.Windows.Forms.CheckBox()
        Me.cmdclose = New System.Windows.Forms.Button()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lsvschedule
        '
        Me.lsvschedule.CheckBoxes = True
        Me.lsvschedule.FullRowSelect = True
        Me.lsvschedule.Location = New System.Drawing.Point(12, 42)
        Me.lsvschedule.Name = "lsvschedule"
        Me.lsvschedule.Size = New System.Drawing.Size(820, 567)
        Me.lsvschedule.SmallImageList = Me.ImageList1
        Me.lsvschedule.TabIndex = 0
        Me.lsvschedule.UseCompatibleStateImageBehavior = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "arrow-down.gif")
        Me.ImageList1.Images.SetKeyName(1, "arrow-up.gif")
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.deletetool, Me.pausetool, Me.resumetool, Me.exporttool, Me.deleteprocesstool})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1028, 25)
        Me.ToolStrip1.TabIndex = 16
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'deletetool
        '
        Me.deletetool.Image = My.Resources.Resources.Document_Delete
        Me.deletetool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.deletetool.Name = "deletetool"
        Me.deletetool.Size = New System.Drawing.Size(58, 22)
        Me.deletetool.Text = "Delete"
        '
        'pausetool
        '
        Me.pausetool.Image = My.Resources.Resources.Pause
        Me.pausetool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.pausetool.Name = "pausetool"
        Me.pausetool.Size = New System.Drawing.Size(56, 22)
        Me.pausetool.Text = "Pause"
        '
        'resumetool
        '
        Me.resumetool.Image = My.Resources.Resources.Resume1
        Me.resumetool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.resumetool.Name = "resumetool"
        Me.resumetool.Size = New System.Drawing.Size(65, 22)
        Me.resumetool.Text = "Resume"
        '
        'exporttool
        '
        Me.exporttool.Image = My.Resources.Resources.Export1
        Me.exporttool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.exporttool.Name = "exporttool"
        Me.exporttool.Size = New System.Drawing.Size(59, 22)
        Me.exporttool.Text = "Export"
        '
        'deleteprocesstool
        '
        Me.deleteprocesstool.Image = My.Resources.Resources.Document_Delete
        Me.deleteprocesstool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.deleteprocesstool.Name = "deleteprocesstool"
        Me.deleteprocesstool.Size = New System.Drawing.Size(110, 22)
        Me.deleteprocesstool.Text = "Delete Processed"
        '
        'chkall
        '
        Me.chkall.AutoSize = True
        Me.chkall.BackColor = System.Drawing.Color.Transparent
        Me.chkall.Location = New System.Drawing.Point(20, 46)
        Me.chkall.Name = "chkall"
        Me.chkall.Size = New System.Drawing.Size(15, 14)
        Me.chkall.TabIndex = 1
        Me.chkall.UseVisualStyleBackColor = False
        '
        'cmdclose
        '
        Me.cmdclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdclose.Location = New System.Drawing.Point(383, 612)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(75, 23)
        Me.cmdclose.TabIndex = 1
        Me.cmdclose.Text = "Close"
        '
        'frmSchedule
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(1028, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.chkall)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.lsvschedule)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSchedule"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Scheduled Voice Calls"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lsvschedule As System.Windows.Forms.ListView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents deletetool As System.Windows.Forms.ToolStripButton
    Friend WithEvents pausetool As System.Windows.Forms.ToolStripButton
    Friend WithEvents resumetool As System.Windows.Forms.ToolStripButton
    Friend WithEvents exporttool As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents chkall As System.Windows.Forms.CheckBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents deleteprocesstool As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmdclose As System.Windows.Forms.Button
End Class
