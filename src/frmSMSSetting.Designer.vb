<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSMSSetting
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSMSSetting))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.addtool1 = New System.Windows.Forms.ToolStripButton()
        Me.savetool1 = New System.Windows.Forms.ToolStripButton()
        Me.deletetool1 = New System.Windows.Forms.ToolStripButton()
        Me.canceltool1 = New System.Windows.Forms.ToolStripButton()
        Me.closetool1 = New System.Windows.Forms.ToolStripButton()
        Me.cmbchannel = New System.Windows.Forms.ComboBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtsms = New System.Windows.Forms.TextBox()
        Me.cmdclose = New System.Windows.Forms.Button()
        Me.chkall = New System.Windows.Forms.CheckBox()
        Me.lsvsetting = New System.Windows.Forms.ListView()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.addtool1, Me.savetool1, Me.deletetool1, Me.canceltool1, Me.closetool1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1028, 25)
        Me.ToolStrip1.TabIndex = 330
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'addtool1
        '
        Me.addtool1.Image = My.Resources.Resources.Document_Add
        Me.addtool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.addtool1.Name = "addtool1"
        Me.addtool1.Size = New System.Drawing.Size(48, 22)
        Me.addtool1.Text = "New"
        '
        'savetool1
        '
        Me.savetool1.Image = My.Resources.Resources.Document_Save
        Me.savetool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.savetool1.Name = "savetool1"
        Me.savetool1.Size = New System.Drawing.Size(51, 22)
        Me.savetool1.Text = "Save"
        '
        'deletetool1
        '
        Me.deletetool1.Image = My.Resources.Resources.Document_Delete
        Me.deletetool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.deletetool1.Name = "deletetool1"
        Me.deletetool1.Size = New System.Drawing.Size(58, 22)
        Me.deletetool1.Text = "Delete"
        '
        'canceltool1
        '
        Me.canceltool1.Image = My.Resources.Resources.Document_Cancel
        Me.canceltool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.canceltool1.Name = "canceltool1"
        Me.canceltool1.Size = New System.Drawing.Size(59, 22)
        Me.canceltool1.Text = "Cancel"
        '
        'closetool1
        '
        Me.closetool1.Image = My.Resources.Resources.close1
        Me.closetool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.closetool1.Name = "closetool1"
        Me.closetool1.Size = New System.Drawing.Size(53, 22)
        Me.closetool1.Text = "Close"
        '
        'cmbchannel
        '
        Me.cmbchannel.FormattingEnabled = True
        Me.cmbchannel.Items.AddRange(New Object() {"Default", "Channel1", "Channel2", "Channel3", "Channel4", "Channel5", "Channel6", "Channel7", "Channel8", "Channel9", "Channel10", "Channel11", "Channel12", "Channel13", "Channel14", "Channel15", "Channel16", "Channel17", "Channel18", "Channel19", _
            "Channel20", "Channel21", "Channel22", "Channel23", "Channel24", "Channel25", "Channel26", "Channel27", "Channel28", "Channel29", "Channel30"})
        Me.cmbchannel.Location = New System.Drawing.Point(212, 41)
        Me.cmbchannel.Name = "cmbchannel"
        Me.cmbchannel.Size = New System.Drawing.Size(121, 22)
        Me.cmbchannel.TabIndex = 0
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(136, 41)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(68, 14)
        Me.Label78.TabIndex = 332
        Me.Label78.Text = "Channel :"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(162, 69)
        Me.Label59.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(42, 14)
        Me.Label59.TabIndex = 334
        Me.Label59.Text = "SMS :"
        '
        'txtsms
        '
        Me.txtsms.Location = New System.Drawing.Point(212, 69)
        Me.txtsms.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtsms.Multiline = True
        Me.txtsms.Name = "txtsms"
        Me.txtsms.Size = New System.Drawing.Size(654, 94)
        Me.txtsms.TabIndex = 1
        Me.txtsms.Text = " "
        '
        'cmdclose
        '
        Me.cmdclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdclose.Location = New System.Drawing.Point(479, 500)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(75, 23)
        Me.cmdclose.TabIndex = 3
        Me.cmdclose.Text = "Close"
        '
        'chkall
        '
        Me.chkall.AutoSize = True
        Me.chkall.BackColor = System.Drawing.Color.Transparent
        Me.chkall.Location = New System.Drawing.Point(19, 188)
        Me.chkall.Name = "chkall"
        Me.chkall.Size = New System.Drawing.Size(15, 14)
        Me.chkall.TabIndex = 336
        Me.chkall.UseVisualStyleBackColor = False
        '
        'lsvsetting
        '
        Me.lsvsetting.CheckBoxes = True
        Me.lsvsetting.FullRowSelect = True
        Me.lsvsetting.LabelWrap = False
        Me.lsvsetting.Location = New System.Drawing.Point(13, 185)
        Me.lsvsetting.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lsvsetting.Name = "lsvsetting"
        Me.lsvsetting.Size = New System.Drawing.Size(1002, 309)
        Me.lsvsetting.TabIndex = 2
        Me.lsvsetting.UseCompatibleStateImageBehavior = False
        '
        'frmSMSSetting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(1028, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.chkall)
        Me.Controls.Add(Me.lsvsetting)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.txtsms)
        Me.Controls.Add(Me.cmbchannel)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSMSSetting"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "SMS Settings"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents addtool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents savetool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents deletetool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents canceltool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents closetool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents cmbchannel As System.Windows.Forms.ComboBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents txtsms As System.Windows.Forms.TextBox
    Friend WithEvents cmdclose As System.Windows.Forms.Button
    Friend WithEvents chkall As System.Windows.Forms.CheckBox
    Friend WithEvents lsvsetting As System.Windows.Forms.ListView
End Class
