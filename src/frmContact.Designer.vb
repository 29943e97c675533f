<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContact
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
        Me.edittool1 = New System.Windows.Forms.ToolStripButton()
        Me.deletetool1 = New System.Windows.Forms.ToolStripButton()
        Me.canceltool1 = New System.Windows.Forms.ToolStripButton()
        Me.closetool1 = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtfname = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtlname = New System.Windows.Forms.TextBox()
        Me.chkactive = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtmobile = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbgroup = New System.Windows.Forms.ComboBox()
        Me.lsvcontact = New System.Windows.Forms.ListView()
        Me.cmdclose = New System.Windows.Forms.Button()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.addtool1, Me.savetool1, Me.edittool1, Me.deletetool1, Me.canceltool1, Me.closetool1})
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
        'edittool1
        '
        Me.edittool1.Image = My.Resources.Resources.Document_Edit1
        Me.edittool1.Name = "edittool1"
        Me.edittool1.Text = "Edit"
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
        Me.Label1.Text = "First Name :"
        '
        'txtfname
        '
        Me.txtfname.Location = New System.Drawing.Point(212, 41)
        Me.txtfname.Name = "txtfname"
        Me.txtfname.Size = New System.Drawing.Size(250, 22)
        Me.txtfname.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(100, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Last Name :"
        '
        'txtlname
        '
        Me.txtlname.Location = New System.Drawing.Point(212, 69)
        Me.txtlname.Name = "txtlname"
        Me.txtlname.Size = New System.Drawing.Size(250, 22)
        Me.txtlname.TabIndex = 1
        '
        'chkactive
        '
        Me.chkactive.AutoSize = True
        Me.chkactive.Checked = True
        Me.chkactive.Location = New System.Drawing.Point(490, 125)
        Me.chkactive.Name = "chkactive"
        Me.chkactive.TabIndex = 5
        Me.chkactive.Text = "Active"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(100, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Mobile No :"
        '
        'txtmobile
        '
        Me.txtmobile.Location = New System.Drawing.Point(212, 97)
        Me.txtmobile.Name = "txtmobile"
        Me.txtmobile.Size = New System.Drawing.Size(250, 22)
        Me.txtmobile.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(100, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Group :"
        '
        'cmbgroup
        '
        Me.cmbgroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbgroup.Location = New System.Drawing.Point(212, 125)
        Me.cmbgroup.Name = "cmbgroup"
        Me.cmbgroup.Size = New System.Drawing.Size(250, 22)
        Me.cmbgroup.TabIndex = 4
        '
        'lsvcontact
        '
        Me.lsvcontact.CheckBoxes = True
        Me.lsvcontact.FullRowSelect = True
        Me.lsvcontact.Location = New System.Drawing.Point(13, 165)
        Me.lsvcontact.Name = "lsvcontact"
        Me.lsvcontact.Size = New System.Drawing.Size(1002, 329)
        Me.lsvcontact.TabIndex = 5
        Me.lsvcontact.UseCompatibleStateImageBehavior = False
        Me.lsvcontact.View = System.Windows.Forms.View.Details
        '
        'cmdclose
        '
        Me.cmdclose.Location = New System.Drawing.Point(479, 500)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(75, 23)
        Me.cmdclose.TabIndex = 6
        Me.cmdclose.Text = "Close"
        '
        'frmContact
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(1028, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.lsvcontact)
        Me.Controls.Add(Me.cmbgroup)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtmobile)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.chkactive)
        Me.Controls.Add(Me.txtlname)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtfname)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmContact"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Contacts"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents addtool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents savetool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents edittool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents deletetool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents canceltool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents closetool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtfname As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtlname As System.Windows.Forms.TextBox
    Friend WithEvents chkactive As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtmobile As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbgroup As System.Windows.Forms.ComboBox
    Friend WithEvents lsvcontact As System.Windows.Forms.ListView
    Friend WithEvents cmdclose As System.Windows.Forms.Button
End Class
