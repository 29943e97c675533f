<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompose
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtmobileno = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbgroup = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtaudio = New System.Windows.Forms.TextBox()
        Me.cmdbrowse = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbchannel = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbpriority = New System.Windows.Forms.ComboBox()
        Me.chkschedule = New System.Windows.Forms.CheckBox()
        Me.dtpdate = New System.Windows.Forms.DateTimePicker()
        Me.dtptime = New System.Windows.Forms.DateTimePicker()
        Me.cmdsend = New System.Windows.Forms.Button()
        Me.cmdclose = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(60, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Mobile No :"
        '
        'txtmobileno
        '
        Me.txtmobileno.Location = New System.Drawing.Point(180, 31)
        Me.txtmobileno.Multiline = True
        Me.txtmobileno.Name = "txtmobileno"
        Me.txtmobileno.Size = New System.Drawing.Size(500, 60)
        Me.txtmobileno.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(60, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Group :"
        '
        'cmbgroup
        '
        Me.cmbgroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbgroup.Location = New System.Drawing.Point(180, 101)
        Me.cmbgroup.Name = "cmbgroup"
        Me.cmbgroup.Size = New System.Drawing.Size(250, 22)
        Me.cmbgroup.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(60, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Audio File :"
        '
        'txtaudio
        '
        Me.txtaudio.Location = New System.Drawing.Point(180, 133)
        Me.txtaudio.Name = "txtaudio"
        Me.txtaudio.ReadOnly = True
        Me.txtaudio.Size = New System.Drawing.Size(420, 22)
        Me.txtaudio.TabIndex = 2
        '
        'cmdbrowse
        '
        Me.cmdbrowse.Location = New System.Drawing.Point(605, 132)
        Me.cmdbrowse.Name = "cmdbrowse"
        Me.cmdbrowse.Size = New System.Drawing.Size(75, 23)
        Me.cmdbrowse.TabIndex = 3
        Me.cmdbrowse.Text = "Browse"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(60, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Channel :"
        '
        'cmbchannel
        '
        Me.cmbchannel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbchannel.Location = New System.Drawing.Point(180, 165)
        Me.cmbchannel.Name = "cmbchannel"
        Me.cmbchannel.Size = New System.Drawing.Size(121, 22)
        Me.cmbchannel.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(330, 168)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Priority :"
        '
        'cmbpriority
        '
        Me.cmbpriority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbpriority.Location = New System.Drawing.Point(420, 165)
        Me.cmbpriority.Name = "cmbpriority"
        Me.cmbpriority.Size = New System.Drawing.Size(80, 22)
        Me.cmbpriority.TabIndex = 5
        '
        'chkschedule
        '
        Me.chkschedule.AutoSize = True
        Me.chkschedule.Location = New System.Drawing.Point(60, 200)
        Me.chkschedule.Name = "chkschedule"
        Me.chkschedule.TabIndex = 6
        Me.chkschedule.Text = "Schedule"
        '
        'dtpdate
        '
        Me.dtpdate.Enabled = False
        Me.dtpdate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpdate.Location = New System.Drawing.Point(180, 197)
        Me.dtpdate.Name = "dtpdate"
        Me.dtpdate.Size = New System.Drawing.Size(121, 22)
        Me.dtpdate.TabIndex = 7
        '
        'dtptime
        '
        Me.dtptime.Enabled = False
        Me.dtptime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtptime.Location = New System.Drawing.Point(320, 197)
        Me.dtptime.Name = "dtptime"
        Me.dtptime.ShowUpDown = True
        Me.dtptime.Size = New System.Drawing.Size(121, 22)
        Me.dtptime.TabIndex = 8
        '
        'cmdsend
        '
        Me.cmdsend.Location = New System.Drawing.Point(180, 240)
        Me.cmdsend.Name = "cmdsend"
        Me.cmdsend.Size = New System.Drawing.Size(75, 23)
        Me.cmdsend.TabIndex = 9
        Me.cmdsend.Text = "Send"
        '
        'cmdclose
        '
        Me.cmdclose.Location = New System.Drawing.Point(270, 240)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(75, 23)
        Me.cmdclose.TabIndex = 10
        Me.cmdclose.Text = "Close"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Wave Files (*.wav)|*.wav"
        '
        'frmCompose
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(760, 300)
        Me.Controls.Add(Me.cmdclose)
        Me.Controls.Add(Me.cmdsend)
        Me.Controls.Add(Me.dtptime)
        Me.Controls.Add(Me.dtpdate)
        Me.Controls.Add(Me.chkschedule)
        Me.Controls.Add(Me.cmbpriority)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmbchannel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.cmdbrowse)
        Me.Controls.Add(Me.txtaudio)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbgroup)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtmobileno)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaximizeBox = False
        Me.Name = "frmCompose"
        Me.Text = "Compose"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtmobileno As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbgroup As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtaudio As System.Windows.Forms.TextBox
    Friend WithEvents cmdbrowse As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbchannel As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbpriority As System.Windows.Forms.ComboBox
    Friend WithEvents chkschedule As System.Windows.Forms.CheckBox
    Friend WithEvents dtpdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtptime As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmdsend As System.Windows.Forms.Button
    Friend WithEvents cmdclose As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
