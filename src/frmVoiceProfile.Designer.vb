<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVoiceProfile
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.addtool1 = New System.Windows.Forms.ToolStripButton()
        Me.savetool1 = New System.Windows.Forms.ToolStripButton()
        Me.deletetool1 = New System.Windows.Forms.ToolStripButton()
        Me.canceltool1 = New System.Windows.Forms.ToolStripButton()
        Me.closetool1 = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtname = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtaudio = New System.Windows.Forms.TextBox()
        Me.cmdbrowse = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbchannel = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbpriority = New System.Windows.Forms.ComboBox()
        Me.lsvprofile = New System.Windows.Forms.ListView()
        Me.cmdclose = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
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
        '
        'addtool1
        '
        Me.addtool1.Image = My.Resources.Resources.Document_Add
        Me.addtool1.Name = "addtool1"
        Me.addtool1.Text = "New"
        '
        'savetool1
        '
        Me.savetool1.Image = My.Resources.Resources.Document_Save
        Me.savetool1.Name = "savetool1"
        Me.savetool1.Text = "Save"
        '
        'deletetool1
        '
        Me.deletetool1.Image = My.Resources.Resources.Document_Delete
        Me.deletetool1.Name = "deletetool1"
        Me.deletetool1.Text = "Delete"
        '
        'canceltool1
        '
        Me.canceltool1.Image = My.Resources.Resources.Document_Cancel
        Me.canceltool1.Name = "canceltool1"
        Me.canceltool1.Text = "Cancel"
        '
        'closetool1
        '
        Me.closetool1.Image = My.Resources.Resources.close1
        Me.closetool1.Name = "closetool1"
        Me.closetool1.Text = "Close"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(100, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Profile Name :"
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(212, 41)
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(250, 22)
        Me.txtname.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(100, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Audio File :"
        '
        'txtaudio
        '
        Me.txtaudio.Location = New System.Drawing.Point(212, 69)
        Me.txtaudio.Name = "txtaudio"
        Me.txtaudio.Size = New System.Drawing.Size(450, 22)
        Me.txtaudio.TabIndex = 1
        '
        'cmdbrowse
        '
        Me.cmdbrowse.Location = New System.Drawing.Point(668, 68)
        Me.cmdbrowse.Name = "cmdbrowse"
        Me.cmdbrowse.Size = New System.Drawing.Size(75, 23)
        Me.cmdbrowse.TabIndex = 2
        Me.cmdbrowse.Text = "Browse"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(100, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Channel :"
        '
        'cmbchannel
        '
        Me.cmbchannel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbchannel.Location = New System.Drawing.Point(212, 97)
        Me.cmbchannel.Name = "cmbchannel"
        Me.cmbchannel.Size = New System.Drawing.Size(121, 22)
        Me.cmbchannel.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(100, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Priority :"
        '
        'cmbpriority
        '
        Me.cmbpriority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbpriority.Location = New System.Drawing.Point(212, 125)
        Me.cmbpriority.Name = "cmbpriority"
        Me.cmbpriority.Size = New System.Drawing.Size(121, 22)
        Me.cmbpriority.TabIndex = 4
        '
        'lsvprofile
        '
        Me.lsvprofile.CheckBoxes = True
        Me.lsvprofile.FullRowSelect = True
        Me.lsvprofile.Location = New System.Drawing.Point(13, 165)
        Me.lsvprofile.Name = "lsvprofile"
        Me.lsvprofile.Size = New System.Drawing.Size(1002, 329)
        Me.lsvprofile.TabIndex = 5
        Me.lsvprofile.UseCompatibleStateImageBehavior = False
        Me.lsvprofile.View = System.Windows.Forms.View.Details
        '
        'cmdclose
        '
        Me.cmdclose.Location = New System.Drawing.Point(479, 500)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(75, 23)
        Me.cmdclose.TabIndex = 6
        Me.cmdclose.Text = "Close"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Wave Files (*.wav)|*.wav"
        '
        'frmVoiceProfile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(1028, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.lsvprofile)
        Me.Controls.Add(Me.cmbpriority)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmbchannel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmdbrowse)
        Me.Controls.Add(Me.txtaudio)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtname)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmVoiceProfile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Voice Profile"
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtname As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtaudio As System.Windows.Forms.TextBox
    Friend WithEvents cmdbrowse As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbchannel As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbpriority As System.Windows.Forms.ComboBox
    Friend WithEvents lsvprofile As System.Windows.Forms.ListView
    Friend WithEvents cmdclose As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
