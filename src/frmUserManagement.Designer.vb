<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserManagement
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.addtool1 = New System.Windows.Forms.ToolStripButton
        Me.savetool1 = New System.Windows.Forms.ToolStripButton
        Me.edittool1 = New System.Windows.Forms.ToolStripButton
        Me.deletetool1 = New System.Windows.Forms.ToolStripButton
        Me.canceltool1 = New System.Windows.Forms.ToolStripButton
        Me.SearchTool1 = New System.Windows.Forms.ToolStripButton
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.cmbChannel = New System.Windows.Forms.ComboBox
        Me.lblChannel = New System.Windows.Forms.Label
        Me.cmbpriority = New System.Windows.Forms.ComboBox
        Me.chkcheck = New System.Windows.Forms.CheckBox
        Me.txtcredit = New System.Windows.Forms.TextBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtuname = New System.Windows.Forms.TextBox
        Me.txtpword = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtvalidity = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lsvsearch = New System.Windows.Forms.ListView
        Me.chkall = New System.Windows.Forms.CheckBox
        Me.cmdclose = New System.Windows.Forms.Button
        Me.pnlSearch = New System.Windows.Forms.Panel
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.txtToDate = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtsearchname = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdreset = New System.Windows.Forms.Button
        Me.txtFromDate = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmdcancel = New System.Windows.Forms.Button
        Me.cmdsearch = New System.Windows.Forms.Button
        Me.cmbprofile = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ToolStrip1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.pnlSearch.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.addtool1, Me.savetool1, Me.edittool1, Me.deletetool1, Me.canceltool1, Me.SearchTool1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1028, 25)
        Me.ToolStrip1.TabIndex = 17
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
        'edittool1
        '
        Me.edittool1.Image = My.Resources.Resources.Document_Edit1
        Me.edittool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.edittool1.Name = "edittool1"
        Me.edittool1.Size = New System.Drawing.Size(45, 22)
        Me.edittool1.Text = "Edit"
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
        'SearchTool1
        '
        Me.SearchTool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SearchTool1.Name = "SearchTool1"
        Me.SearchTool1.Size = New System.Drawing.Size(44, 22)
        Me.SearchTool1.Text = "Search"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Panel5.Controls.Add(Me.cmbprofile)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.cmbChannel)
        Me.Panel5.Controls.Add(Me.lblChannel)
        Me.Panel5.Controls.Add(Me.cmbpriority)
        Me.Panel5.Controls.Add(Me.chkcheck)
        Me.Panel5.Controls.Add(Me.txtcredit)
        Me.Panel5.Controls.Add(Me.DateTimePicker1)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.txtuname)
        Me.Panel5.Controls.Add(Me.txtpword)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Panel5.Controls.Add(Me.txtvalidity)
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Controls.Add(Me.Label4)
        Me.Panel5.Location = New System.Drawing.Point(13, 28)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(800, 255)
        Me.Panel5.TabIndex = 18
        '
        'cmbChannel
        '
        Me.cmbChannel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbChannel.FormattingEnabled = True
        Me.cmbChannel.Items.AddRange(New Object() {"Flexible", "Any", "Channel1", "Channel2", "Channel3", "Channel4", "Channel5", "Channel6", "Channel7", "Channel8", "Channel9", "Channel10"})
        Me.cmbChannel.Location = New System.Drawing.Point(124, 175)
        Me.cmbChannel.Name = "cmbChannel"
        Me.cmbChannel.Size = New System.Drawing.Size(114, 22)
        Me.cmbChannel.TabIndex = 217
        '
        'lblChannel
        '
        Me.lblChannel.AutoSize = True
        Me.lblChannel.Location = New System.Drawing.Point(48, 178)
        Me.lblChannel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblChannel.Name = "lblChannel"
        Me.lblChannel.Size = New System.Drawing.Size(68, 14)
        Me.lblChannel.TabIndex = 216
        Me.lblChannel.Text = "Channel :"
        '
        'cmbpriority
        '
        Me.cmbpriority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbpriority.FormattingEnabled = True
        Me.cmbpriority.Items.AddRange(New Object() {"Flexible", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.cmbpriority.Location = New System.Drawing.Point(124, 145)
        Me.cmbpriority.Name = "cmbpriority"
        Me.cmbpriority.Size = New System.Drawing.Size(114, 22)
        Me.cmbpriority.TabIndex = 215
        '
        'chkcheck
        '
        Me.chkcheck.AutoSize = True
        Me.chkcheck.Location = New System.Drawing.Point(124, 204)
        Me.chkcheck.Name = "chkcheck"
        Me.chkcheck.Size = New System.Drawing.Size(15, 14)
        Me.chkcheck.TabIndex = 213
        Me.chkcheck.UseVisualStyleBackColor = True
        '
        'txtcredit
        '
        Me.txtcredit.Location = New System.Drawing.Point(124, 89)
        Me.txtcredit.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtcredit.Name = "txtcredit"
        Me.txtcredit.Size = New System.Drawing.Size(224, 22)
        Me.txtcredit.TabIndex = 212
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CalendarFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.CustomFormat = ""
        Me.DateTimePicker1.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(326, 61)
        Me.DateTimePicker1.MinDate = New Date(2007, 1, 1, 0, 0, 0, 0)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(22, 22)
        Me.DateTimePicker1.TabIndex = 211
        Me.DateTimePicker1.Value = New Date(2012, 4, 19, 0, 0, 0, 0)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(56, 148)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 14)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Priority :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(62, 203)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 14)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Check :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(62, 92)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 14)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Credit :"
        '
        'txtuname
        '
        Me.txtuname.Location = New System.Drawing.Point(124, 5)
        Me.txtuname.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtuname.Name = "txtuname"
        Me.txtuname.Size = New System.Drawing.Size(224, 22)
        Me.txtuname.TabIndex = 2
        '
        'txtpword
        '
        Me.txtpword.Location = New System.Drawing.Point(124, 33)
        Me.txtpword.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtpword.Name = "txtpword"
        Me.txtpword.Size = New System.Drawing.Size(224, 22)
        Me.txtpword.TabIndex = 3
        Me.txtpword.UseSystemPasswordChar = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(55, 64)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Validity :"
        '
        'txtvalidity
        '
        Me.txtvalidity.Location = New System.Drawing.Point(124, 61)
        Me.txtvalidity.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtvalidity.MaxLength = 12
        Me.txtvalidity.Name = "txtvalidity"
        Me.txtvalidity.Size = New System.Drawing.Size(203, 22)
        Me.txtvalidity.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(38, 36)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 14)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Password :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(31, 8)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 14)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "User Name :"
        '
        'lsvsearch
        '
        Me.lsvsearch.CheckBoxes = True
        Me.lsvsearch.FullRowSelect = True
        Me.lsvsearch.Location = New System.Drawing.Point(13, 289)
        Me.lsvsearch.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lsvsearch.Name = "lsvsearch"
        Me.lsvsearch.Size = New System.Drawing.Size(800, 253)
        Me.lsvsearch.TabIndex = 215
        Me.lsvsearch.UseCompatibleStateImageBehavior = False
        '
        'chkall
        '
        Me.chkall.AutoSize = True
        Me.chkall.BackColor = System.Drawing.Color.Transparent
        Me.chkall.Location = New System.Drawing.Point(22, 295)
        Me.chkall.Name = "chkall"
        Me.chkall.Size = New System.Drawing.Size(15, 14)
        Me.chkall.TabIndex = 5
        Me.chkall.UseVisualStyleBackColor = False
        '
        'cmdclose
        '
        Me.cmdclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdclose.Location = New System.Drawing.Point(375, 563)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(75, 23)
        Me.cmdclose.TabIndex = 23
        Me.cmdclose.Text = "Close"
        Me.cmdclose.UseVisualStyleBackColor = True
        '
        'pnlSearch
        '
        Me.pnlSearch.Controls.Add(Me.DateTimePicker3)
        Me.pnlSearch.Controls.Add(Me.DateTimePicker2)
        Me.pnlSearch.Controls.Add(Me.txtToDate)
        Me.pnlSearch.Controls.Add(Me.Label11)
        Me.pnlSearch.Controls.Add(Me.Label10)
        Me.pnlSearch.Controls.Add(Me.txtsearchname)
        Me.pnlSearch.Controls.Add(Me.Label1)
        Me.pnlSearch.Controls.Add(Me.cmdreset)
        Me.pnlSearch.Controls.Add(Me.txtFromDate)
        Me.pnlSearch.Controls.Add(Me.Label9)
        Me.pnlSearch.Controls.Add(Me.cmdcancel)
        Me.pnlSearch.Controls.Add(Me.cmdsearch)
        Me.pnlSearch.Location = New System.Drawing.Point(178, 324)
        Me.pnlSearch.Name = "pnlSearch"
        Me.pnlSearch.Size = New System.Drawing.Size(441, 182)
        Me.pnlSearch.TabIndex = 216
        Me.pnlSearch.Visible = False
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker3.Location = New System.Drawing.Point(358, 93)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(26, 22)
        Me.DateTimePicker3.TabIndex = 232
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(358, 64)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(26, 22)
        Me.DateTimePicker2.TabIndex = 231
        '
        'txtToDate
        '
        Me.txtToDate.Location = New System.Drawing.Point(237, 93)
        Me.txtToDate.Name = "txtToDate"
        Me.txtToDate.Size = New System.Drawing.Size(121, 22)
        Me.txtToDate.TabIndex = 230
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(150, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(65, 14)
        Me.Label11.TabIndex = 229
        Me.Label11.Text = "To Date :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(150, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 14)
        Me.Label10.TabIndex = 228
        Me.Label10.Text = "From Date :"
        '
        'txtsearchname
        '
        Me.txtsearchname.Location = New System.Drawing.Point(153, 17)
        Me.txtsearchname.Name = "txtsearchname"
        Me.txtsearchname.Size = New System.Drawing.Size(231, 22)
        Me.txtsearchname.TabIndex = 226
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(67, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 14)
        Me.Label1.TabIndex = 227
        Me.Label1.Text = "User Name :"
        '
        'cmdreset
        '
        Me.cmdreset.Location = New System.Drawing.Point(171, 139)
        Me.cmdreset.Name = "cmdreset"
        Me.cmdreset.Size = New System.Drawing.Size(75, 23)
        Me.cmdreset.TabIndex = 225
        Me.cmdreset.Text = "Reset"
        Me.cmdreset.UseVisualStyleBackColor = True
        '
        'txtFromDate
        '
        Me.txtFromDate.Location = New System.Drawing.Point(237, 64)
        Me.txtFromDate.Name = "txtFromDate"
        Me.txtFromDate.Size = New System.Drawing.Size(121, 22)
        Me.txtFromDate.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(91, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 14)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Validity :"
        '
        'cmdcancel
        '
        Me.cmdcancel.Location = New System.Drawing.Point(347, 139)
        Me.cmdcancel.Name = "cmdcancel"
        Me.cmdcancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdcancel.TabIndex = 3
        Me.cmdcancel.Text = "Cancel"
        Me.cmdcancel.UseVisualStyleBackColor = True
        '
        'cmdsearch
        '
        Me.cmdsearch.Location = New System.Drawing.Point(16, 139)
        Me.cmdsearch.Name = "cmdsearch"
        Me.cmdsearch.Size = New System.Drawing.Size(75, 23)
        Me.cmdsearch.TabIndex = 2
        Me.cmdsearch.Text = "Search"
        Me.cmdsearch.UseVisualStyleBackColor = True
        '
        'cmbprofile
        '
        Me.cmbprofile.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbprofile.FormattingEnabled = True
        Me.cmbprofile.Items.AddRange(New Object() {"Flexible", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100"})
        Me.cmbprofile.Location = New System.Drawing.Point(124, 117)
        Me.cmbprofile.Name = "cmbprofile"
        Me.cmbprofile.Size = New System.Drawing.Size(114, 22)
        Me.cmbprofile.TabIndex = 219
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(62, 120)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 14)
        Me.Label8.TabIndex = 218
        Me.Label8.Text = "Profile :"
        '
        'frmUserManagement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(1028, 707)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlSearch)
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.chkall)
        Me.Controls.Add(Me.lsvsearch)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "frmUserManagement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "User Management"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.pnlSearch.ResumeLayout(False)
        Me.pnlSearch.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents addtool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents savetool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents edittool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents deletetool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents canceltool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents txtuname As System.Windows.Forms.TextBox
    Friend WithEvents txtpword As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtvalidity As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtcredit As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkcheck As System.Windows.Forms.CheckBox
    Friend WithEvents lsvsearch As System.Windows.Forms.ListView
    Friend WithEvents cmbpriority As System.Windows.Forms.ComboBox
    Friend WithEvents chkall As System.Windows.Forms.CheckBox
    Friend WithEvents cmdclose As System.Windows.Forms.Button
    Friend WithEvents cmbChannel As System.Windows.Forms.ComboBox
    Friend WithEvents lblChannel As System.Windows.Forms.Label
    Friend WithEvents SearchTool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlSearch As System.Windows.Forms.Panel
    Friend WithEvents txtsearchname As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdreset As System.Windows.Forms.Button
    Friend WithEvents txtFromDate As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmdcancel As System.Windows.Forms.Button
    Friend WithEvents cmdsearch As System.Windows.Forms.Button
    Friend WithEvents txtToDate As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbprofile As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
