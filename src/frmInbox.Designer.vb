<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInbox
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInbox))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.deletetool = New System.Windows.Forms.ToolStripButton
        Me.replytool = New System.Windows.Forms.ToolStripButton
        Me.forwardtool = New System.Windows.Forms.ToolStripButton
        Me.exporttool = New System.Windows.Forms.ToolStripButton
        Me.searchtool = New System.Windows.Forms.ToolStripButton
        Me.canceltool = New System.Windows.Forms.ToolStripButton
        Me.alltool = New System.Windows.Forms.ToolStripButton
        Me.closetool1 = New System.Windows.Forms.ToolStripButton
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.cmdclose = New System.Windows.Forms.Button
        Me.chkall = New System.Windows.Forms.CheckBox
        Me.lsvinbox = New System.Windows.Forms.ListView
        Me.lblrec = New System.Windows.Forms.Label
        Me.cmdlast = New System.Windows.Forms.Button
        Me.cmdnext = New System.Windows.Forms.Button
        Me.cmdprevious = New System.Windows.Forms.Button
        Me.cmdfirst = New System.Windows.Forms.Button
        Me.lblcnt = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtdtto = New System.Windows.Forms.TextBox
        Me.txtdtfrom = New System.Windows.Forms.TextBox
        Me.dtpto = New System.Windows.Forms.DateTimePicker
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cmdreset = New System.Windows.Forms.Button
        Me.cmbaudio = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.cmbreason = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbchannel = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtmobile = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdcancel = New System.Windows.Forms.Button
        Me.cmdsearch = New System.Windows.Forms.Button
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.deletetool, Me.replytool, Me.forwardtool, Me.exporttool, Me.searchtool, Me.canceltool, Me.alltool, Me.closetool1})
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
        'replytool
        '
        Me.replytool.Image = My.Resources.Resources.Reply
        Me.replytool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.replytool.Name = "replytool"
        Me.replytool.Size = New System.Drawing.Size(54, 22)
        Me.replytool.Text = "Reply"
        Me.replytool.Visible = False
        '
        'forwardtool
        '
        Me.forwardtool.Image = My.Resources.Resources.Forward
        Me.forwardtool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.forwardtool.Name = "forwardtool"
        Me.forwardtool.Size = New System.Drawing.Size(67, 22)
        Me.forwardtool.Text = "Forward"
        Me.forwardtool.Visible = False
        '
        'exporttool
        '
        Me.exporttool.Image = My.Resources.Resources.Export1
        Me.exporttool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.exporttool.Name = "exporttool"
        Me.exporttool.Size = New System.Drawing.Size(59, 22)
        Me.exporttool.Text = "Export"
        '
        'searchtool
        '
        Me.searchtool.Image = CType(resources.GetObject("searchtool.Image"), System.Drawing.Image)
        Me.searchtool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.searchtool.Name = "searchtool"
        Me.searchtool.Size = New System.Drawing.Size(60, 22)
        Me.searchtool.Text = "Search"
        '
        'canceltool
        '
        Me.canceltool.Image = My.Resources.Resources.Document_Cancel
        Me.canceltool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.canceltool.Name = "canceltool"
        Me.canceltool.Size = New System.Drawing.Size(59, 22)
        Me.canceltool.Text = "Cancel"
        '
        'alltool
        '
        Me.alltool.Image = CType(resources.GetObject("alltool.Image"), System.Drawing.Image)
        Me.alltool.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.alltool.Name = "alltool"
        Me.alltool.Size = New System.Drawing.Size(38, 22)
        Me.alltool.Text = "All"
        '
        'closetool1
        '
        Me.closetool1.Image = My.Resources.Resources.close1
        Me.closetool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.closetool1.Name = "closetool1"
        Me.closetool1.Size = New System.Drawing.Size(53, 22)
        Me.closetool1.Text = "Close"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "arrow-down.gif")
        Me.ImageList1.Images.SetKeyName(1, "arrow-up.gif")
        '
        'cmdclose
        '
        Me.cmdclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdclose.Location = New System.Drawing.Point(386, 627)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(75, 23)
        Me.cmdclose.TabIndex = 18
        Me.cmdclose.Text = "Close"
        '
        'chkall
        '
        Me.chkall.AutoSize = True
        Me.chkall.BackColor = System.Drawing.Color.Transparent
        Me.chkall.Location = New System.Drawing.Point(19, 61)
        Me.chkall.Name = "chkall"
        Me.chkall.Size = New System.Drawing.Size(15, 14)
        Me.chkall.TabIndex = 19
        Me.chkall.UseVisualStyleBackColor = False
        '
        'lsvinbox
        '
        Me.lsvinbox.CheckBoxes = True
        Me.lsvinbox.FullRowSelect = True
        Me.lsvinbox.Location = New System.Drawing.Point(12, 58)
        Me.lsvinbox.Name = "lsvinbox"
        Me.lsvinbox.Size = New System.Drawing.Size(820, 567)
        Me.lsvinbox.SmallImageList = Me.ImageList1
        Me.lsvinbox.TabIndex = 17
        Me.lsvinbox.UseCompatibleStateImageBehavior = False
        '
        'lblrec
        '
        Me.lblrec.AutoSize = True
        Me.lblrec.Location = New System.Drawing.Point(551, 29)
        Me.lblrec.Name = "lblrec"
        Me.lblrec.Size = New System.Drawing.Size(0, 14)
        Me.lblrec.TabIndex = 336
        '
        'cmdlast
        '
        Me.cmdlast.BackgroundImage = CType(resources.GetObject("cmdlast.BackgroundImage"), System.Drawing.Image)
        Me.cmdlast.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdlast.Location = New System.Drawing.Point(729, 28)
        Me.cmdlast.Name = "cmdlast"
        Me.cmdlast.Size = New System.Drawing.Size(27, 23)
        Me.cmdlast.TabIndex = 335
        Me.cmdlast.Tag = "Last"
        Me.cmdlast.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cmdlast.UseVisualStyleBackColor = True
        '
        'cmdnext
        '
        Me.cmdnext.BackgroundImage = My.Resources.Resources._next
        Me.cmdnext.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdnext.Location = New System.Drawing.Point(700, 28)
        Me.cmdnext.Name = "cmdnext"
        Me.cmdnext.Size = New System.Drawing.Size(27, 23)
        Me.cmdnext.TabIndex = 334
        Me.cmdnext.Tag = "Next"
        Me.cmdnext.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cmdnext.UseVisualStyleBackColor = True
        '
        'cmdprevious
        '
        Me.cmdprevious.BackgroundImage = My.Resources.Resources.previous
        Me.cmdprevious.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdprevious.Location = New System.Drawing.Point(671, 28)
        Me.cmdprevious.Name = "cmdprevious"
        Me.cmdprevious.Size = New System.Drawing.Size(27, 23)
        Me.cmdprevious.TabIndex = 333
        Me.cmdprevious.Tag = "Previous"
        Me.cmdprevious.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cmdprevious.UseVisualStyleBackColor = True
        '
        'cmdfirst
        '
        Me.cmdfirst.BackgroundImage = CType(resources.GetObject("cmdfirst.BackgroundImage"), System.Drawing.Image)
        Me.cmdfirst.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmdfirst.Location = New System.Drawing.Point(642, 29)
        Me.cmdfirst.Name = "cmdfirst"
        Me.cmdfirst.Size = New System.Drawing.Size(27, 23)
        Me.cmdfirst.TabIndex = 332
        Me.cmdfirst.Tag = "First"
        Me.cmdfirst.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.cmdfirst.UseVisualStyleBackColor = True
        '
        'lblcnt
        '
        Me.lblcnt.AutoSize = True
        Me.lblcnt.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcnt.ForeColor = System.Drawing.Color.Crimson
        Me.lblcnt.Location = New System.Drawing.Point(574, 42)
        Me.lblcnt.Name = "lblcnt"
        Me.lblcnt.Size = New System.Drawing.Size(54, 13)
        Me.lblcnt.TabIndex = 331
        Me.lblcnt.Text = " records"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtdtto)
        Me.Panel1.Controls.Add(Me.txtdtfrom)
        Me.Panel1.Controls.Add(Me.dtpto)
        Me.Panel1.Controls.Add(Me.dtpfrom)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.cmdreset)
        Me.Panel1.Controls.Add(Me.cmbaudio)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.cmbreason)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.cmbchannel)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtmobile)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.cmdcancel)
        Me.Panel1.Controls.Add(Me.cmdsearch)
        Me.Panel1.Location = New System.Drawing.Point(113, 176)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(658, 185)
        Me.Panel1.TabIndex = 337
        Me.Panel1.Visible = False
        '
        'txtdtto
        '
        Me.txtdtto.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdtto.Location = New System.Drawing.Point(264, 18)
        Me.txtdtto.Name = "txtdtto"
        Me.txtdtto.Size = New System.Drawing.Size(100, 22)
        Me.txtdtto.TabIndex = 222
        '
        'txtdtfrom
        '
        Me.txtdtfrom.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdtfrom.Location = New System.Drawing.Point(114, 17)
        Me.txtdtfrom.Name = "txtdtfrom"
        Me.txtdtfrom.Size = New System.Drawing.Size(97, 22)
        Me.txtdtfrom.TabIndex = 221
        '
        'dtpto
        '
        Me.dtpto.CalendarFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpto.CustomFormat = ""
        Me.dtpto.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(363, 18)
        Me.dtpto.MinDate = New Date(2007, 1, 1, 0, 0, 0, 0)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(22, 22)
        Me.dtpto.TabIndex = 217
        Me.dtpto.Value = New Date(2011, 6, 18, 0, 0, 0, 0)
        '
        'dtpfrom
        '
        Me.dtpfrom.CalendarFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpfrom.CustomFormat = ""
        Me.dtpfrom.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(209, 17)
        Me.dtpfrom.MinDate = New Date(2007, 1, 1, 0, 0, 0, 0)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(22, 22)
        Me.dtpfrom.TabIndex = 216
        Me.dtpfrom.Value = New Date(2011, 6, 18, 0, 0, 0, 0)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(237, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(22, 14)
        Me.Label6.TabIndex = 220
        Me.Label6.Text = "To"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(76, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 14)
        Me.Label7.TabIndex = 219
        Me.Label7.Text = "From"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(34, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 14)
        Me.Label4.TabIndex = 218
        Me.Label4.Text = "Date:"
        '
        'cmdreset
        '
        Me.cmdreset.Location = New System.Drawing.Point(290, 152)
        Me.cmdreset.Name = "cmdreset"
        Me.cmdreset.Size = New System.Drawing.Size(75, 23)
        Me.cmdreset.TabIndex = 6
        Me.cmdreset.Text = "Reset"
        Me.cmdreset.UseVisualStyleBackColor = True
        '
        'cmbaudio
        '
        Me.cmbaudio.FormattingEnabled = True
        Me.cmbaudio.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbaudio.Location = New System.Drawing.Point(114, 69)
        Me.cmbaudio.Name = "cmbaudio"
        Me.cmbaudio.Size = New System.Drawing.Size(539, 22)
        Me.cmbaudio.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(4, 72)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(109, 14)
        Me.Label16.TabIndex = 45
        Me.Label16.Text = "Audio File Path :"
        '
        'cmbreason
        '
        Me.cmbreason.FormattingEnabled = True
        Me.cmbreason.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.cmbreason.Location = New System.Drawing.Point(114, 122)
        Me.cmbreason.Name = "cmbreason"
        Me.cmbreason.Size = New System.Drawing.Size(159, 22)
        Me.cmbreason.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(50, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 14)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Reason :"
        '
        'cmbchannel
        '
        Me.cmbchannel.FormattingEnabled = True
        Me.cmbchannel.Items.AddRange(New Object() {"Group Voice Call", "Group Voice Call with Audio File Path"})
        Me.cmbchannel.Location = New System.Drawing.Point(114, 95)
        Me.cmbchannel.Name = "cmbchannel"
        Me.cmbchannel.Size = New System.Drawing.Size(159, 22)
        Me.cmbchannel.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(45, 98)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 14)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Channel :"
        '
        'txtmobile
        '
        Me.txtmobile.Location = New System.Drawing.Point(114, 43)
        Me.txtmobile.Name = "txtmobile"
        Me.txtmobile.Size = New System.Drawing.Size(131, 22)
        Me.txtmobile.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(40, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Mobile No:"
        '
        'cmdcancel
        '
        Me.cmdcancel.Location = New System.Drawing.Point(469, 152)
        Me.cmdcancel.Name = "cmdcancel"
        Me.cmdcancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdcancel.TabIndex = 7
        Me.cmdcancel.Text = "Cancel"
        Me.cmdcancel.UseVisualStyleBackColor = True
        '
        'cmdsearch
        '
        Me.cmdsearch.Location = New System.Drawing.Point(111, 152)
        Me.cmdsearch.Name = "cmdsearch"
        Me.cmdsearch.Size = New System.Drawing.Size(75, 23)
        Me.cmdsearch.TabIndex = 5
        Me.cmdsearch.Text = "Search"
        Me.cmdsearch.UseVisualStyleBackColor = True
        '
        'frmInbox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(1028, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblrec)
        Me.Controls.Add(Me.cmdlast)
        Me.Controls.Add(Me.cmdnext)
        Me.Controls.Add(Me.cmdprevious)
        Me.Controls.Add(Me.cmdfirst)
        Me.Controls.Add(Me.lblcnt)
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.chkall)
        Me.Controls.Add(Me.lsvinbox)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInbox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Inbox"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents deletetool As System.Windows.Forms.ToolStripButton
    Friend WithEvents replytool As System.Windows.Forms.ToolStripButton
    Friend WithEvents forwardtool As System.Windows.Forms.ToolStripButton
    Friend WithEvents exporttool As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents cmdclose As System.Windows.Forms.Button
    Friend WithEvents chkall As System.Windows.Forms.CheckBox
    Friend WithEvents lsvinbox As System.Windows.Forms.ListView
    Friend WithEvents lblrec As System.Windows.Forms.Label
    Friend WithEvents cmdlast As System.Windows.Forms.Button
    Friend WithEvents cmdnext As System.Windows.Forms.Button
    Friend WithEvents cmdprevious As System.Windows.Forms.Button
    Friend WithEvents cmdfirst As System.Windows.Forms.Button
    Friend WithEvents lblcnt As System.Windows.Forms.Label
    Friend WithEvents searchtool As System.Windows.Forms.ToolStripButton
    Friend WithEvents canceltool As System.Windows.Forms.ToolStripButton
    Friend WithEvents alltool As System.Windows.Forms.ToolStripButton
    Friend WithEvents closetool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtdtto As System.Windows.Forms.TextBox
    Friend WithEvents txtdtfrom As System.Windows.Forms.TextBox
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdreset As System.Windows.Forms.Button
    Friend WithEvents cmbaudio As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cmbreason As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbchannel As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtmobile As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdcancel As System.Windows.Forms.Button
    Friend WithEvents cmdsearch As System.Windows.Forms.Button
End Class
