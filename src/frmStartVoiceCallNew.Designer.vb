Partial Class frmStartVoiceCallNew
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.cmdstartall = New System.Windows.Forms.Button()
        Me.cmdstopall = New System.Windows.Forms.Button()
        Me.cmdclear1 = New System.Windows.Forms.Button()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.cmdstartall2 = New System.Windows.Forms.Button()
        Me.cmdstopall2 = New System.Windows.Forms.Button()
        Me.cmdclear2 = New System.Windows.Forms.Button()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.TabControl5 = New System.Windows.Forms.TabControl()
        Me.cmdstartall3 = New System.Windows.Forms.Button()
        Me.cmdstopall3 = New System.Windows.Forms.Button()
        Me.cmdclear3 = New System.Windows.Forms.Button()
        Me.TabPage24 = New System.Windows.Forms.TabPage()
        Me.TabControl4 = New System.Windows.Forms.TabControl()
        Me.cmdstartall4 = New System.Windows.Forms.Button()
        Me.cmdstopall4 = New System.Windows.Forms.Button()
        Me.cmdclear4 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblmob1 = New System.Windows.Forms.Label()
        Me.PBSignal1 = New System.Windows.Forms.PictureBox()
        Me.lblmobile1 = New System.Windows.Forms.Label()
        Me.lblaudiofile1 = New System.Windows.Forms.Label()
        Me.lblstatus1 = New System.Windows.Forms.Label()
        Me.lblduration1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbvol1 = New System.Windows.Forms.ComboBox()
        Me.cmdstart1 = New System.Windows.Forms.Button()
        Me.cmdstop1 = New System.Windows.Forms.Button()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.txtlog1 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblmob2 = New System.Windows.Forms.Label()
        Me.PBSignal2 = New System.Windows.Forms.PictureBox()
        Me.lblmobile2 = New System.Windows.Forms.Label()
        Me.lblaudiofile2 = New System.Windows.Forms.Label()
        Me.lblstatus2 = New System.Windows.Forms.Label()
        Me.lblduration2 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbvol2 = New System.Windows.Forms.ComboBox()
        Me.cmdstart2 = New System.Windows.Forms.Button()
        Me.cmdstop2 = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtlog2 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblmob3 = New System.Windows.Forms.Label()
        Me.PBSignal3 = New System.Windows.Forms.PictureBox()
        Me.lblmobile3 = New System.Windows.Forms.Label()
        Me.lblaudiofile3 = New System.Windows.Forms.Label()
        Me.lblstatus3 = New System.Windows.Forms.Label()
        Me.lblduration3 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmbvol3 = New System.Windows.Forms.ComboBox()
        Me.cmdstart3 = New System.Windows.Forms.Button()
        Me.cmdstop3 = New System.Windows.Forms.Button()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.txtlog3 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblmob4 = New System.Windows.Forms.Label()
        Me.PBSignal4 = New System.Windows.Forms.PictureBox()
        Me.lblmobile4 = New System.Windows.Forms.Label()
        Me.lblaudiofile4 = New System.Windows.Forms.Label()
        Me.lblstatus4 = New System.Windows.Forms.Label()
        Me.lblduration4 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbvol4 = New System.Windows.Forms.ComboBox()
        Me.cmdstart4 = New System.Windows.Forms.Button()
        Me.cmdstop4 = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.txtlog4 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lblmob5 = New System.Windows.Forms.Label()
        Me.PBSignal5 = New System.Windows.Forms.PictureBox()
        Me.lblmobile5 = New System.Windows.Forms.Label()
        Me.lblaudiofile5 = New System.Windows.Forms.Label()
        Me.lblstatus5 = New System.Windows.Forms.Label()
        Me.lblduration5 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbvol5 = New System.Windows.Forms.ComboBox()
        Me.cmdstart5 = New System.Windows.Forms.Button()
        Me.cmdstop5 = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.txtlog5 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.lblmob6 = New System.Windows.Forms.Label()
        Me.PBSignal6 = New System.Windows.Forms.PictureBox()
        Me.lblmobile6 = New System.Windows.Forms.Label()
        Me.lblaudiofile6 = New System.Windows.Forms.Label()
        Me.lblstatus6 = New System.Windows.Forms.Label()
        Me.lblduration6 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbvol6 = New System.Windows.Forms.ComboBox()
        Me.cmdstart6 = New System.Windows.Forms.Button()
        Me.cmdstop6 = New System.Windows.Forms.Button()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.txtlog6 = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lblmob7 = New System.Windows.Forms.Label()
        Me.PBSignal7 = New System.Windows.Forms.PictureBox()
        Me.lblmobile7 = New System.Windows.Forms.Label()
        Me.lblaudiofile7 = New System.Windows.Forms.Label()
        Me.lblstatus7 = New System.Windows.Forms.Label()
        Me.lblduration7 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmbvol7 = New System.Windows.Forms.ComboBox()
        Me.cmdstart7 = New System.Windows.Forms.Button()
        Me.cmdstop7 = New System.Windows.Forms.Button()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.txtlog7 = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.lblmob8 = New System.Windows.Forms.Label()
        Me.PBSignal8 = New System.Windows.Forms.PictureBox()
        Me.lblmobile8 = New System.Windows.Forms.Label()
        Me.lblaudiofile8 = New System.Windows.Forms.Label()
        Me.lblstatus8 = New System.Windows.Forms.Label()
        Me.lblduration8 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cmbvol8 = New System.Windows.Forms.ComboBox()
        Me.cmdstart8 = New System.Windows.Forms.Button()
        Me.cmdstop8 = New System.Windows.Forms.Button()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.txtlog8 = New System.Windows.Forms.TextBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.lblmob9 = New System.Windows.Forms.Label()
        Me.PBSignal9 = New System.Windows.Forms.PictureBox()
        Me.lblmobile9 = New System.Windows.Forms.Label()
        Me.lblaudiofile9 = New System.Windows.Forms.Label()
        Me.lblstatus9 = New System.Windows.Forms.Label()
        Me.lblduration9 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmbvol9 = New System.Windows.Forms.ComboBox()
        Me.cmdstart9 = New System.Windows.Forms.Button()
        Me.cmdstop9 = New System.Windows.Forms.Button()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.txtlog9 = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.lblmob10 = New System.Windows.Forms.Label()
        Me.PBSignal10 = New System.Windows.Forms.PictureBox()
        Me.lblmobile10 = New System.Windows.Forms.Label()
        Me.lblaudiofile10 = New System.Windows.Forms.Label()
        Me.lblstatus10 = New System.Windows.Forms.Label()
        Me.lblduration10 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cmbvol10 = New System.Windows.Forms.ComboBox()
        Me.cmdstart10 = New System.Windows.Forms.Button()
        Me.cmdstop10 = New System.Windows.Forms.Button()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.txtlog10 = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.lblmob11 = New System.Windows.Forms.Label()
        Me.PBSignal11 = New System.Windows.Forms.PictureBox()
        Me.lblmobile11 = New System.Windows.Forms.Label()
        Me.lblaudiofile11 = New System.Windows.Forms.Label()
        Me.lblstatus11 = New System.Windows.Forms.Label()
        Me.lblduration11 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cmbvol11 = New System.Windows.Forms.ComboBox()
        Me.cmdstart11 = New System.Windows.Forms.Button()
        Me.cmdstop11 = New System.Windows.Forms.Button()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.txtlog11 = New System.Windows.Forms.TextBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.lblmob12 = New System.Windows.Forms.Label()
        Me.PBSignal12 = New System.Windows.Forms.PictureBox()
        Me.lblmobile12 = New System.Windows.Forms.Label()
        Me.lblaudiofile12 = New System.Windows.Forms.Label()
        Me.lblstatus12 = New System.Windows.Forms.Label()
        Me.lblduration12 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cmbvol12 = New System.Windows.Forms.ComboBox()
        Me.cmdstart12 = New System.Windows.Forms.Button()
        Me.cmdstop12 = New System.Windows.Forms.Button()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.txtlog12 = New System.Windows.Forms.TextBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.lblmob13 = New System.Windows.Forms.Label()
        Me.PBSignal13 = New System.Windows.Forms.PictureBox()
        Me.lblmobile13 = New System.Windows.Forms.Label()
        Me.lblaudiofile13 = New System.Windows.Forms.Label()
        Me.lblstatus13 = New System.Windows.Forms.Label()
        Me.lblduration13 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cmbvol13 = New System.Windows.Forms.ComboBox()
        Me.cmdstart13 = New System.Windows.Forms.Button()
        Me.cmdstop13 = New System.Windows.Forms.Button()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.txtlog13 = New System.Windows.Forms.TextBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.lblmob14 = New System.Windows.Forms.Label()
        Me.PBSignal14 = New System.Windows.Forms.PictureBox()
        Me.lblmobile14 = New System.Windows.Forms.Label()
        Me.lblaudiofile14 = New System.Windows.Forms.Label()
        Me.lblstatus14 = New System.Windows.Forms.Label()
        Me.lblduration14 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.cmbvol14 = New System.Windows.Forms.ComboBox()
        Me.cmdstart14 = New System.Windows.Forms.Button()
        Me.cmdstop14 = New System.Windows.Forms.Button()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.txtlog14 = New System.Windows.Forms.TextBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.lblmob15 = New System.Windows.Forms.Label()
        Me.PBSignal15 = New System.Windows.Forms.PictureBox()
        Me.lblmobile15 = New System.Windows.Forms.Label()
        Me.lblaudiofile15 = New System.Windows.Forms.Label()
        Me.lblstatus15 = New System.Windows.Forms.Label()
        Me.lblduration15 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.cmbvol15 = New System.Windows.Forms.ComboBox()
        Me.cmdstart15 = New System.Windows.Forms.Button()
        Me.cmdstop15 = New System.Windows.Forms.Button()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.txtlog15 = New System.Windows.Forms.TextBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.lblmob16 = New System.Windows.Forms.Label()
        Me.PBSignal16 = New System.Windows.Forms.PictureBox()
        Me.lblmobile16 = New System.Windows.Forms.Label()
        Me.lblaudiofile16 = New System.Windows.Forms.Label()
        Me.lblstatus16 = New System.Windows.Forms.Label()
        Me.lblduration16 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.cmbvol16 = New System.Windows.Forms.ComboBox()
        Me.cmdstart16 = New System.Windows.Forms.Button()
        Me.cmdstop16 = New System.Windows.Forms.Button()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.txtlog16 = New System.Windows.Forms.TextBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.lblmob17 = New System.Windows.Forms.Label()
        Me.PBSignal17 = New System.Windows.Forms.PictureBox()
        Me.lblmobile17 = New System.Windows.Forms.Label()
        Me.lblaudiofile17 = New System.Windows.Forms.Label()
        Me.lblstatus17 = New System.Windows.Forms.Label()
        Me.lblduration17 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.cmbvol17 = New System.Windows.Forms.ComboBox()
        Me.cmdstart17 = New System.Windows.Forms.Button()
        Me.cmdstop17 = New System.Windows.Forms.Button()
        Me.TabPage20 = New System.Windows.Forms.TabPage()
        Me.txtlog17 = New System.Windows.Forms.TextBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.lblmob18 = New System.Windows.Forms.Label()
        Me.PBSignal18 = New System.Windows.Forms.PictureBox()
        Me.lblmobile18 = New System.Windows.Forms.Label()
        Me.lblaudiofile18 = New System.Windows.Forms.Label()
        Me.lblstatus18 = New System.Windows.Forms.Label()
        Me.lblduration18 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.cmbvol18 = New System.Windows.Forms.ComboBox()
        Me.cmdstart18 = New System.Windows.Forms.Button()
        Me.cmdstop18 = New System.Windows.Forms.Button()
        Me.TabPage21 = New System.Windows.Forms.TabPage()
        Me.txtlog18 = New System.Windows.Forms.TextBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.lblmob19 = New System.Windows.Forms.Label()
        Me.PBSignal19 = New System.Windows.Forms.PictureBox()
        Me.lblmobile19 = New System.Windows.Forms.Label()
        Me.lblaudiofile19 = New System.Windows.Forms.Label()
        Me.lblstatus19 = New System.Windows.Forms.Label()
        Me.lblduration19 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.cmbvol19 = New System.Windows.Forms.ComboBox()
        Me.cmdstart19 = New System.Windows.Forms.Button()
        Me.cmdstop19 = New System.Windows.Forms.Button()
        Me.TabPage22 = New System.Windows.Forms.TabPage()
        Me.txtlog19 = New System.Windows.Forms.TextBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.lblmob20 = New System.Windows.Forms.Label()
        Me.PBSignal20 = New System.Windows.Forms.PictureBox()
        Me.lblmobile20 = New System.Windows.Forms.Label()
        Me.lblaudiofile20 = New System.Windows.Forms.Label()
        Me.lblstatus20 = New System.Windows.Forms.Label()
        Me.lblduration20 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.cmbvol20 = New System.Windows.Forms.ComboBox()
        Me.cmdstart20 = New System.Windows.Forms.Button()
        Me.cmdstop20 = New System.Windows.Forms.Button()
        Me.TabPage23 = New System.Windows.Forms.TabPage()
        Me.txtlog20 = New System.Windows.Forms.TextBox()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.lblmob21 = New System.Windows.Forms.Label()
        Me.PBSignal21 = New System.Windows.Forms.PictureBox()
        Me.lblmobile21 = New System.Windows.Forms.Label()
        Me.lblaudiofile21 = New System.Windows.Forms.Label()
        Me.lblstatus21 = New System.Windows.Forms.Label()
        Me.lblduration21 = New System.Windows.Forms.Label()
        Me.Label331 = New System.Windows.Forms.Label()
        Me.cmbvol21 = New System.Windows.Forms.ComboBox()
        Me.cmdstart21 = New System.Windows.Forms.Button()
        Me.cmdstop21 = New System.Windows.Forms.Button()
        Me.TabPage54 = New System.Windows.Forms.TabPage()
        Me.txtlog21 = New System.Windows.Forms.TextBox()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.lblmob22 = New System.Windows.Forms.Label()
        Me.PBSignal22 = New System.Windows.Forms.PictureBox()
        Me.lblmobile22 = New System.Windows.Forms.Label()
        Me.lblaudiofile22 = New System.Windows.Forms.Label()
        Me.lblstatus22 = New System.Windows.Forms.Label()
        Me.lblduration22 = New System.Windows.Forms.Label()
        Me.Label339 = New System.Windows.Forms.Label()
        Me.cmbvol22 = New System.Windows.Forms.ComboBox()
        Me.cmdstart22 = New System.Windows.Forms.Button()
        Me.cmdstop22 = New System.Windows.Forms.Button()
        Me.TabPage55 = New System.Windows.Forms.TabPage()
        Me.txtlog22 = New System.Windows.Forms.TextBox()
        Me.GroupBox33 = New System.Windows.Forms.GroupBox()
        Me.lblmob23 = New System.Windows.Forms.Label()
        Me.PBSignal23 = New System.Windows.Forms.PictureBox()
        Me.lblmobile23 = New System.Windows.Forms.Label()
        Me.lblaudiofile23 = New System.Windows.Forms.Label()
        Me.lblstatus23 = New System.Windows.Forms.Label()
        Me.lblduration23 = New System.Windows.Forms.Label()
        Me.Label347 = New System.Windows.Forms.Label()
        Me.cmbvol23 = New System.Windows.Forms.ComboBox()
        Me.cmdstart23 = New System.Windows.Forms.Button()
        Me.cmdstop23 = New System.Windows.Forms.Button()
        Me.TabPage56 = New System.Windows.Forms.TabPage()
        Me.txtlog23 = New System.Windows.Forms.TextBox()
        Me.GroupBox34 = New System.Windows.Forms.GroupBox()
        Me.lblmob24 = New System.Windows.Forms.Label()
        Me.PBSignal24 = New System.Windows.Forms.PictureBox()
        Me.lblmobile24 = New System.Windows.Forms.Label()
        Me.lblaudiofile24 = New System.Windows.Forms.Label()
        Me.lblstatus24 = New System.Windows.Forms.Label()
        Me.lblduration24 = New System.Windows.Forms.Label()
        Me.Label355 = New System.Windows.Forms.Label()
        Me.cmbvol24 = New System.Windows.Forms.ComboBox()
        Me.cmdstart24 = New System.Windows.Forms.Button()
        Me.cmdstop24 = New System.Windows.Forms.Button()
        Me.TabPage57 = New System.Windows.Forms.TabPage()
        Me.txtlog24 = New System.Windows.Forms.TextBox()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.lblmob25 = New System.Windows.Forms.Label()
        Me.PBSignal25 = New System.Windows.Forms.PictureBox()
        Me.lblmobile25 = New System.Windows.Forms.Label()
        Me.lblaudiofile25 = New System.Windows.Forms.Label()
        Me.lblstatus25 = New System.Windows.Forms.Label()
        Me.lblduration25 = New System.Windows.Forms.Label()
        Me.Label363 = New System.Windows.Forms.Label()
        Me.cmbvol25 = New System.Windows.Forms.ComboBox()
        Me.cmdstart25 = New System.Windows.Forms.Button()
        Me.cmdstop25 = New System.Windows.Forms.Button()
        Me.TabPage58 = New System.Windows.Forms.TabPage()
        Me.txtlog25 = New System.Windows.Forms.TextBox()
        Me.GroupBox36 = New System.Windows.Forms.GroupBox()
        Me.lblmob26 = New System.Windows.Forms.Label()
        Me.PBSignal26 = New System.Windows.Forms.PictureBox()
        Me.lblmobile26 = New System.Windows.Forms.Label()
        Me.lblaudiofile26 = New System.Windows.Forms.Label()
        Me.lblstatus26 = New System.Windows.Forms.Label()
        Me.lblduration26 = New System.Windows.Forms.Label()
        Me.Label371 = New System.Windows.Forms.Label()
        Me.cmbvol26 = New System.Windows.Forms.ComboBox()
        Me.cmdstart26 = New System.Windows.Forms.Button()
        Me.cmdstop26 = New System.Windows.Forms.Button()
        Me.TabPage59 = New System.Windows.Forms.TabPage()
        Me.txtlog26 = New System.Windows.Forms.TextBox()
        Me.GroupBox37 = New System.Windows.Forms.GroupBox()
        Me.lblmob27 = New System.Windows.Forms.Label()
        Me.PBSignal27 = New System.Windows.Forms.PictureBox()
        Me.lblmobile27 = New System.Windows.Forms.Label()
        Me.lblaudiofile27 = New System.Windows.Forms.Label()
        Me.lblstatus27 = New System.Windows.Forms.Label()
        Me.lblduration27 = New System.Windows.Forms.Label()
        Me.Label379 = New System.Windows.Forms.Label()
        Me.cmbvol27 = New System.Windows.Forms.ComboBox()
        Me.cmdstart27 = New System.Windows.Forms.Button()
        Me.cmdstop27 = New System.Windows.Forms.Button()
        Me.TabPage60 = New System.Windows.Forms.TabPage()
        Me.txtlog27 = New System.Windows.Forms.TextBox()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.lblmob28 = New System.Windows.Forms.Label()
        Me.PBSignal28 = New System.Windows.Forms.PictureBox()
        Me.lblmobile28 = New System.Windows.Forms.Label()
        Me.lblaudiofile28 = New System.Windows.Forms.Label()
        Me.lblstatus28 = New System.Windows.Forms.Label()
        Me.lblduration28 = New System.Windows.Forms.Label()
        Me.Label387 = New System.Windows.Forms.Label()
        Me.cmbvol28 = New System.Windows.Forms.ComboBox()
        Me.cmdstart28 = New System.Windows.Forms.Button()
        Me.cmdstop28 = New System.Windows.Forms.Button()
        Me.TabPage61 = New System.Windows.Forms.TabPage()
        Me.txtlog28 = New System.Windows.Forms.TextBox()
        Me.GroupBox39 = New System.Windows.Forms.GroupBox()
        Me.lblmob29 = New System.Windows.Forms.Label()
        Me.PBSignal29 = New System.Windows.Forms.PictureBox()
        Me.lblmobile29 = New System.Windows.Forms.Label()
        Me.lblaudiofile29 = New System.Windows.Forms.Label()
        Me.lblstatus29 = New System.Windows.Forms.Label()
        Me.lblduration29 = New System.Windows.Forms.Label()
        Me.Label395 = New System.Windows.Forms.Label()
        Me.cmbvol29 = New System.Windows.Forms.ComboBox()
        Me.cmdstart29 = New System.Windows.Forms.Button()
        Me.cmdstop29 = New System.Windows.Forms.Button()
        Me.TabPage62 = New System.Windows.Forms.TabPage()
        Me.txtlog29 = New System.Windows.Forms.TextBox()
        Me.GroupBox40 = New System.Windows.Forms.GroupBox()
        Me.lblmob30 = New System.Windows.Forms.Label()
        Me.PBSignal30 = New System.Windows.Forms.PictureBox()
        Me.lblmobile30 = New System.Windows.Forms.Label()
        Me.lblaudiofile30 = New System.Windows.Forms.Label()
        Me.lblstatus30 = New System.Windows.Forms.Label()
        Me.lblduration30 = New System.Windows.Forms.Label()
        Me.Label403 = New System.Windows.Forms.Label()
        Me.cmbvol30 = New System.Windows.Forms.ComboBox()
        Me.cmdstart30 = New System.Windows.Forms.Button()
        Me.cmdstop30 = New System.Windows.Forms.Button()
        Me.TabPage63 = New System.Windows.Forms.TabPage()
        Me.txtlog30 = New System.Windows.Forms.TextBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.lblmob31 = New System.Windows.Forms.Label()
        Me.PBSignal31 = New System.Windows.Forms.PictureBox()
        Me.lblmobile31 = New System.Windows.Forms.Label()
        Me.lblaudiofile31 = New System.Windows.Forms.Label()
        Me.lblstatus31 = New System.Windows.Forms.Label()
        Me.lblduration31 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cmbvol31 = New System.Windows.Forms.ComboBox()
        Me.cmdstart31 = New System.Windows.Forms.Button()
        Me.cmdstop31 = New System.Windows.Forms.Button()
        Me.TabPage25 = New System.Windows.Forms.TabPage()
        Me.txtlog31 = New System.Windows.Forms.TextBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.lblmob32 = New System.Windows.Forms.Label()
        Me.PBSignal32 = New System.Windows.Forms.PictureBox()
        Me.lblmobile32 = New System.Windows.Forms.Label()
        Me.lblaudiofile32 = New System.Windows.Forms.Label()
        Me.lblstatus32 = New System.Windows.Forms.Label()
        Me.lblduration32 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cmbvol32 = New System.Windows.Forms.ComboBox()
        Me.cmdstart32 = New System.Windows.Forms.Button()
        Me.cmdstop32 = New System.Windows.Forms.Button()
        Me.TabPage26 = New System.Windows.Forms.TabPage()
        Me.txtlog32 = New System.Windows.Forms.TextBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabControl5.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.TabControl4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PBSignal1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PBSignal2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PBSignal3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PBSignal4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PBSignal5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PBSignal6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PBSignal7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PBSignal8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.PBSignal9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PBSignal10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.PBSignal11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage14.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.PBSignal12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage15.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PBSignal13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage16.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.PBSignal14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage17.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.PBSignal15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage18.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        CType(Me.PBSignal16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage19.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.PBSignal17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage20.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        CType(Me.PBSignal18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage21.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        CType(Me.PBSignal19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage22.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        CType(Me.PBSignal20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage23.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        CType(Me.PBSignal21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage54.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        CType(Me.PBSignal22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage55.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        CType(Me.PBSignal23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage56.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        CType(Me.PBSignal24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage57.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        CType(Me.PBSignal25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage58.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        CType(Me.PBSignal26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage59.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        CType(Me.PBSignal27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage60.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        CType(Me.PBSignal28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage61.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        CType(Me.PBSignal29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage62.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        CType(Me.PBSignal30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage63.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        CType(Me.PBSignal31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage25.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.PBSignal32, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage26.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage24)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1028, 746)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.GroupBox1)
        Me.TabPage11.Controls.Add(Me.GroupBox2)
        Me.TabPage11.Controls.Add(Me.GroupBox3)
        Me.TabPage11.Controls.Add(Me.GroupBox4)
        Me.TabPage11.Controls.Add(Me.GroupBox5)
        Me.TabPage11.Controls.Add(Me.GroupBox6)
        Me.TabPage11.Controls.Add(Me.GroupBox7)
        Me.TabPage11.Controls.Add(Me.GroupBox8)
        Me.TabPage11.Controls.Add(Me.GroupBox9)
        Me.TabPage11.Controls.Add(Me.GroupBox10)
        Me.TabPage11.Controls.Add(Me.cmdstartall)
        Me.TabPage11.Controls.Add(Me.cmdstopall)
        Me.TabPage11.Controls.Add(Me.cmdclear1)
        Me.TabPage11.Controls.Add(Me.TabControl2)
        Me.TabPage11.Location = New System.Drawing.Point(4, 23)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(1020, 719)
        Me.TabPage11.TabIndex = 0
        Me.TabPage11.Text = "Channel 1-10"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PBSignal1)
        Me.GroupBox1.Controls.Add(Me.cmbvol1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmdstop1)
        Me.GroupBox1.Controls.Add(Me.cmdstart1)
        Me.GroupBox1.Controls.Add(Me.lblduration1)
        Me.GroupBox1.Controls.Add(Me.lblstatus1)
        Me.GroupBox1.Controls.Add(Me.lblaudiofile1)
        Me.GroupBox1.Controls.Add(Me.lblmobile1)
        Me.GroupBox1.Controls.Add(Me.lblmob1)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Channel1"
        '
        'PBSignal1
        '
        Me.PBSignal1.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal1.Name = "PBSignal1"
        Me.PBSignal1.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal1.TabIndex = 31
        Me.PBSignal1.TabStop = False
        '
        'cmbvol1
        '
        Me.cmbvol1.FormattingEnabled = True
        Me.cmbvol1.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol1.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol1.Name = "cmbvol1"
        Me.cmbvol1.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol1.TabIndex = 11
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 170)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 14)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Volume"
        '
        'cmdstop1
        '
        Me.cmdstop1.Enabled = False
        Me.cmdstop1.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop1.Name = "cmdstop1"
        Me.cmdstop1.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop1.TabIndex = 9
        Me.cmdstop1.Text = "Stop"
        Me.cmdstop1.UseVisualStyleBackColor = True
        '
        'cmdstart1
        '
        Me.cmdstart1.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart1.Name = "cmdstart1"
        Me.cmdstart1.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart1.TabIndex = 8
        Me.cmdstart1.Text = "Start"
        Me.cmdstart1.UseVisualStyleBackColor = True
        '
        'lblduration1
        '
        Me.lblduration1.AutoSize = True
        Me.lblduration1.Location = New System.Drawing.Point(7, 143)
        Me.lblduration1.Name = "lblduration1"
        Me.lblduration1.Size = New System.Drawing.Size(61, 14)
        Me.lblduration1.TabIndex = 7
        Me.lblduration1.Text = "Duration"
        '
        'lblstatus1
        '
        Me.lblstatus1.AutoSize = True
        Me.lblstatus1.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus1.Name = "lblstatus1"
        Me.lblstatus1.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus1.TabIndex = 6
        Me.lblstatus1.Text = "Status"
        '
        'lblaudiofile1
        '
        Me.lblaudiofile1.AutoSize = True
        Me.lblaudiofile1.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile1.Name = "lblaudiofile1"
        Me.lblaudiofile1.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile1.TabIndex = 5
        Me.lblaudiofile1.Text = "Audio File"
        '
        'lblmobile1
        '
        Me.lblmobile1.AutoSize = True
        Me.lblmobile1.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile1.Name = "lblmobile1"
        Me.lblmobile1.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile1.TabIndex = 4
        Me.lblmobile1.Text = "Mobile No"
        '
        'lblmob1
        '
        Me.lblmob1.AutoSize = True
        Me.lblmob1.Location = New System.Drawing.Point(7, 17)
        Me.lblmob1.Name = "lblmob1"
        Me.lblmob1.Size = New System.Drawing.Size(61, 14)
        Me.lblmob1.TabIndex = 3
        Me.lblmob1.Text = "Not Mapped"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PBSignal2)
        Me.GroupBox2.Controls.Add(Me.cmbvol2)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.cmdstop2)
        Me.GroupBox2.Controls.Add(Me.cmdstart2)
        Me.GroupBox2.Controls.Add(Me.lblduration2)
        Me.GroupBox2.Controls.Add(Me.lblstatus2)
        Me.GroupBox2.Controls.Add(Me.lblaudiofile2)
        Me.GroupBox2.Controls.Add(Me.lblmobile2)
        Me.GroupBox2.Controls.Add(Me.lblmob2)
        Me.GroupBox2.Location = New System.Drawing.Point(178, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Channel2"
        '
        'PBSignal2
        '
        Me.PBSignal2.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal2.Name = "PBSignal2"
        Me.PBSignal2.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal2.TabIndex = 31
        Me.PBSignal2.TabStop = False
        '
        'cmbvol2
        '
        Me.cmbvol2.FormattingEnabled = True
        Me.cmbvol2.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol2.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol2.Name = "cmbvol2"
        Me.cmbvol2.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol2.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 170)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 14)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Volume"
        '
        'cmdstop2
        '
        Me.cmdstop2.Enabled = False
        Me.cmdstop2.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop2.Name = "cmdstop2"
        Me.cmdstop2.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop2.TabIndex = 9
        Me.cmdstop2.Text = "Stop"
        Me.cmdstop2.UseVisualStyleBackColor = True
        '
        'cmdstart2
        '
        Me.cmdstart2.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart2.Name = "cmdstart2"
        Me.cmdstart2.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart2.TabIndex = 8
        Me.cmdstart2.Text = "Start"
        Me.cmdstart2.UseVisualStyleBackColor = True
        '
        'lblduration2
        '
        Me.lblduration2.AutoSize = True
        Me.lblduration2.Location = New System.Drawing.Point(7, 143)
        Me.lblduration2.Name = "lblduration2"
        Me.lblduration2.Size = New System.Drawing.Size(61, 14)
        Me.lblduration2.TabIndex = 7
        Me.lblduration2.Text = "Duration"
        '
        'lblstatus2
        '
        Me.lblstatus2.AutoSize = True
        Me.lblstatus2.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus2.Name = "lblstatus2"
        Me.lblstatus2.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus2.TabIndex = 6
        Me.lblstatus2.Text = "Status"
        '
        'lblaudiofile2
        '
        Me.lblaudiofile2.AutoSize = True
        Me.lblaudiofile2.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile2.Name = "lblaudiofile2"
        Me.lblaudiofile2.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile2.TabIndex = 5
        Me.lblaudiofile2.Text = "Audio File"
        '
        'lblmobile2
        '
        Me.lblmobile2.AutoSize = True
        Me.lblmobile2.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile2.Name = "lblmobile2"
        Me.lblmobile2.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile2.TabIndex = 4
        Me.lblmobile2.Text = "Mobile No"
        '
        'lblmob2
        '
        Me.lblmob2.AutoSize = True
        Me.lblmob2.Location = New System.Drawing.Point(7, 17)
        Me.lblmob2.Name = "lblmob2"
        Me.lblmob2.Size = New System.Drawing.Size(61, 14)
        Me.lblmob2.TabIndex = 3
        Me.lblmob2.Text = "Not Mapped"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PBSignal3)
        Me.GroupBox3.Controls.Add(Me.cmbvol3)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.cmdstop3)
        Me.GroupBox3.Controls.Add(Me.cmdstart3)
        Me.GroupBox3.Controls.Add(Me.lblduration3)
        Me.GroupBox3.Controls.Add(Me.lblstatus3)
        Me.GroupBox3.Controls.Add(Me.lblaudiofile3)
        Me.GroupBox3.Controls.Add(Me.lblmobile3)
        Me.GroupBox3.Controls.Add(Me.lblmob3)
        Me.GroupBox3.Location = New System.Drawing.Point(349, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Channel3"
        '
        'PBSignal3
        '
        Me.PBSignal3.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal3.Name = "PBSignal3"
        Me.PBSignal3.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal3.TabIndex = 31
        Me.PBSignal3.TabStop = False
        '
        'cmbvol3
        '
        Me.cmbvol3.FormattingEnabled = True
        Me.cmbvol3.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol3.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol3.Name = "cmbvol3"
        Me.cmbvol3.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol3.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 170)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 14)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Volume"
        '
        'cmdstop3
        '
        Me.cmdstop3.Enabled = False
        Me.cmdstop3.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop3.Name = "cmdstop3"
        Me.cmdstop3.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop3.TabIndex = 9
        Me.cmdstop3.Text = "Stop"
        Me.cmdstop3.UseVisualStyleBackColor = True
        '
        'cmdstart3
        '
        Me.cmdstart3.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart3.Name = "cmdstart3"
        Me.cmdstart3.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart3.TabIndex = 8
        Me.cmdstart3.Text = "Start"
        Me.cmdstart3.UseVisualStyleBackColor = True
        '
        'lblduration3
        '
        Me.lblduration3.AutoSize = True
        Me.lblduration3.Location = New System.Drawing.Point(7, 143)
        Me.lblduration3.Name = "lblduration3"
        Me.lblduration3.Size = New System.Drawing.Size(61, 14)
        Me.lblduration3.TabIndex = 7
        Me.lblduration3.Text = "Duration"
        '
        'lblstatus3
        '
        Me.lblstatus3.AutoSize = True
        Me.lblstatus3.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus3.Name = "lblstatus3"
        Me.lblstatus3.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus3.TabIndex = 6
        Me.lblstatus3.Text = "Status"
        '
        'lblaudiofile3
        '
        Me.lblaudiofile3.AutoSize = True
        Me.lblaudiofile3.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile3.Name = "lblaudiofile3"
        Me.lblaudiofile3.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile3.TabIndex = 5
        Me.lblaudiofile3.Text = "Audio File"
        '
        'lblmobile3
        '
        Me.lblmobile3.AutoSize = True
        Me.lblmobile3.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile3.Name = "lblmobile3"
        Me.lblmobile3.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile3.TabIndex = 4
        Me.lblmobile3.Text = "Mobile No"
        '
        'lblmob3
        '
        Me.lblmob3.AutoSize = True
        Me.lblmob3.Location = New System.Drawing.Point(7, 17)
        Me.lblmob3.Name = "lblmob3"
        Me.lblmob3.Size = New System.Drawing.Size(61, 14)
        Me.lblmob3.TabIndex = 3
        Me.lblmob3.Text = "Not Mapped"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.PBSignal4)
        Me.GroupBox4.Controls.Add(Me.cmbvol4)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.cmdstop4)
        Me.GroupBox4.Controls.Add(Me.cmdstart4)
        Me.GroupBox4.Controls.Add(Me.lblduration4)
        Me.GroupBox4.Controls.Add(Me.lblstatus4)
        Me.GroupBox4.Controls.Add(Me.lblaudiofile4)
        Me.GroupBox4.Controls.Add(Me.lblmobile4)
        Me.GroupBox4.Controls.Add(Me.lblmob4)
        Me.GroupBox4.Location = New System.Drawing.Point(520, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Channel4"
        '
        'PBSignal4
        '
        Me.PBSignal4.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal4.Name = "PBSignal4"
        Me.PBSignal4.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal4.TabIndex = 31
        Me.PBSignal4.TabStop = False
        '
        'cmbvol4
        '
        Me.cmbvol4.FormattingEnabled = True
        Me.cmbvol4.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol4.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol4.Name = "cmbvol4"
        Me.cmbvol4.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol4.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 170)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 14)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Volume"
        '
        'cmdstop4
        '
        Me.cmdstop4.Enabled = False
        Me.cmdstop4.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop4.Name = "cmdstop4"
        Me.cmdstop4.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop4.TabIndex = 9
        Me.cmdstop4.Text = "Stop"
        Me.cmdstop4.UseVisualStyleBackColor = True
        '
        'cmdstart4
        '
        Me.cmdstart4.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart4.Name = "cmdstart4"
        Me.cmdstart4.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart4.TabIndex = 8
        Me.cmdstart4.Text = "Start"
        Me.cmdstart4.UseVisualStyleBackColor = True
        '
        'lblduration4
        '
        Me.lblduration4.AutoSize = True
        Me.lblduration4.Location = New System.Drawing.Point(7, 143)
        Me.lblduration4.Name = "lblduration4"
        Me.lblduration4.Size = New System.Drawing.Size(61, 14)
        Me.lblduration4.TabIndex = 7
        Me.lblduration4.Text = "Duration"
        '
        'lblstatus4
        '
        Me.lblstatus4.AutoSize = True
        Me.lblstatus4.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus4.Name = "lblstatus4"
        Me.lblstatus4.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus4.TabIndex = 6
        Me.lblstatus4.Text = "Status"
        '
        'lblaudiofile4
        '
        Me.lblaudiofile4.AutoSize = True
        Me.lblaudiofile4.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile4.Name = "lblaudiofile4"
        Me.lblaudiofile4.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile4.TabIndex = 5
        Me.lblaudiofile4.Text = "Audio File"
        '
        'lblmobile4
        '
        Me.lblmobile4.AutoSize = True
        Me.lblmobile4.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile4.Name = "lblmobile4"
        Me.lblmobile4.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile4.TabIndex = 4
        Me.lblmobile4.Text = "Mobile No"
        '
        'lblmob4
        '
        Me.lblmob4.AutoSize = True
        Me.lblmob4.Location = New System.Drawing.Point(7, 17)
        Me.lblmob4.Name = "lblmob4"
        Me.lblmob4.Size = New System.Drawing.Size(61, 14)
        Me.lblmob4.TabIndex = 3
        Me.lblmob4.Text = "Not Mapped"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.PBSignal5)
        Me.GroupBox5.Controls.Add(Me.cmbvol5)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.cmdstop5)
        Me.GroupBox5.Controls.Add(Me.cmdstart5)
        Me.GroupBox5.Controls.Add(Me.lblduration5)
        Me.GroupBox5.Controls.Add(Me.lblstatus5)
        Me.GroupBox5.Controls.Add(Me.lblaudiofile5)
        Me.GroupBox5.Controls.Add(Me.lblmobile5)
        Me.GroupBox5.Controls.Add(Me.lblmob5)
        Me.GroupBox5.Location = New System.Drawing.Point(691, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Channel5"
        '
        'PBSignal5
        '
        Me.PBSignal5.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal5.Name = "PBSignal5"
        Me.PBSignal5.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal5.TabIndex = 31
        Me.PBSignal5.TabStop = False
        '
        'cmbvol5
        '
        Me.cmbvol5.FormattingEnabled = True
        Me.cmbvol5.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol5.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol5.Name = "cmbvol5"
        Me.cmbvol5.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol5.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(7, 170)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 14)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Volume"
        '
        'cmdstop5
        '
        Me.cmdstop5.Enabled = False
        Me.cmdstop5.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop5.Name = "cmdstop5"
        Me.cmdstop5.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop5.TabIndex = 9
        Me.cmdstop5.Text = "Stop"
        Me.cmdstop5.UseVisualStyleBackColor = True
        '
        'cmdstart5
        '
        Me.cmdstart5.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart5.Name = "cmdstart5"
        Me.cmdstart5.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart5.TabIndex = 8
        Me.cmdstart5.Text = "Start"
        Me.cmdstart5.UseVisualStyleBackColor = True
        '
        'lblduration5
        '
        Me.lblduration5.AutoSize = True
        Me.lblduration5.Location = New System.Drawing.Point(7, 143)
        Me.lblduration5.Name = "lblduration5"
        Me.lblduration5.Size = New System.Drawing.Size(61, 14)
        Me.lblduration5.TabIndex = 7
        Me.lblduration5.Text = "Duration"
        '
        'lblstatus5
        '
        Me.lblstatus5.AutoSize = True
        Me.lblstatus5.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus5.Name = "lblstatus5"
        Me.lblstatus5.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus5.TabIndex = 6
        Me.lblstatus5.Text = "Status"
        '
        'lblaudiofile5
        '
        Me.lblaudiofile5.AutoSize = True
        Me.lblaudiofile5.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile5.Name = "lblaudiofile5"
        Me.lblaudiofile5.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile5.TabIndex = 5
        Me.lblaudiofile5.Text = "Audio File"
        '
        'lblmobile5
        '
        Me.lblmobile5.AutoSize = True
        Me.lblmobile5.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile5.Name = "lblmobile5"
        Me.lblmobile5.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile5.TabIndex = 4
        Me.lblmobile5.Text = "Mobile No"
        '
        'lblmob5
        '
        Me.lblmob5.AutoSize = True
        Me.lblmob5.Location = New System.Drawing.Point(7, 17)
        Me.lblmob5.Name = "lblmob5"
        Me.lblmob5.Size = New System.Drawing.Size(61, 14)
        Me.lblmob5.TabIndex = 3
        Me.lblmob5.Text = "Not Mapped"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.PBSignal6)
        Me.GroupBox6.Controls.Add(Me.cmbvol6)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.cmdstop6)
        Me.GroupBox6.Controls.Add(Me.cmdstart6)
        Me.GroupBox6.Controls.Add(Me.lblduration6)
        Me.GroupBox6.Controls.Add(Me.lblstatus6)
        Me.GroupBox6.Controls.Add(Me.lblaudiofile6)
        Me.GroupBox6.Controls.Add(Me.lblmobile6)
        Me.GroupBox6.Controls.Add(Me.lblmob6)
        Me.GroupBox6.Location = New System.Drawing.Point(7, 231)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox6.TabIndex = 5
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Channel6"
        '
        'PBSignal6
        '
        Me.PBSignal6.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal6.Name = "PBSignal6"
        Me.PBSignal6.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal6.TabIndex = 31
        Me.PBSignal6.TabStop = False
        '
        'cmbvol6
        '
        Me.cmbvol6.FormattingEnabled = True
        Me.cmbvol6.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol6.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol6.Name = "cmbvol6"
        Me.cmbvol6.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol6.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 170)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 14)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Volume"
        '
        'cmdstop6
        '
        Me.cmdstop6.Enabled = False
        Me.cmdstop6.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop6.Name = "cmdstop6"
        Me.cmdstop6.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop6.TabIndex = 9
        Me.cmdstop6.Text = "Stop"
        Me.cmdstop6.UseVisualStyleBackColor = True
        '
        'cmdstart6
        '
        Me.cmdstart6.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart6.Name = "cmdstart6"
        Me.cmdstart6.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart6.TabIndex = 8
        Me.cmdstart6.Text = "Start"
        Me.cmdstart6.UseVisualStyleBackColor = True
        '
        'lblduration6
        '
        Me.lblduration6.AutoSize = True
        Me.lblduration6.Location = New System.Drawing.Point(7, 143)
        Me.lblduration6.Name = "lblduration6"
        Me.lblduration6.Size = New System.Drawing.Size(61, 14)
        Me.lblduration6.TabIndex = 7
        Me.lblduration6.Text = "Duration"
        '
        'lblstatus6
        '
        Me.lblstatus6.AutoSize = True
        Me.lblstatus6.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus6.Name = "lblstatus6"
        Me.lblstatus6.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus6.TabIndex = 6
        Me.lblstatus6.Text = "Status"
        '
        'lblaudiofile6
        '
        Me.lblaudiofile6.AutoSize = True
        Me.lblaudiofile6.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile6.Name = "lblaudiofile6"
        Me.lblaudiofile6.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile6.TabIndex = 5
        Me.lblaudiofile6.Text = "Audio File"
        '
        'lblmobile6
        '
        Me.lblmobile6.AutoSize = True
        Me.lblmobile6.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile6.Name = "lblmobile6"
        Me.lblmobile6.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile6.TabIndex = 4
        Me.lblmobile6.Text = "Mobile No"
        '
        'lblmob6
        '
        Me.lblmob6.AutoSize = True
        Me.lblmob6.Location = New System.Drawing.Point(7, 17)
        Me.lblmob6.Name = "lblmob6"
        Me.lblmob6.Size = New System.Drawing.Size(61, 14)
        Me.lblmob6.TabIndex = 3
        Me.lblmob6.Text = "Not Mapped"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.PBSignal7)
        Me.GroupBox7.Controls.Add(Me.cmbvol7)
        Me.GroupBox7.Controls.Add(Me.Label7)
        Me.GroupBox7.Controls.Add(Me.cmdstop7)
        Me.GroupBox7.Controls.Add(Me.cmdstart7)
        Me.GroupBox7.Controls.Add(Me.lblduration7)
        Me.GroupBox7.Controls.Add(Me.lblstatus7)
        Me.GroupBox7.Controls.Add(Me.lblaudiofile7)
        Me.GroupBox7.Controls.Add(Me.lblmobile7)
        Me.GroupBox7.Controls.Add(Me.lblmob7)
        Me.GroupBox7.Location = New System.Drawing.Point(178, 231)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox7.TabIndex = 6
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Channel7"
        '
        'PBSignal7
        '
        Me.PBSignal7.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal7.Name = "PBSignal7"
        Me.PBSignal7.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal7.TabIndex = 31
        Me.PBSignal7.TabStop = False
        '
        'cmbvol7
        '
        Me.cmbvol7.FormattingEnabled = True
        Me.cmbvol7.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol7.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol7.Name = "cmbvol7"
        Me.cmbvol7.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol7.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 170)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 14)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Volume"
        '
        'cmdstop7
        '
        Me.cmdstop7.Enabled = False
        Me.cmdstop7.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop7.Name = "cmdstop7"
        Me.cmdstop7.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop7.TabIndex = 9
        Me.cmdstop7.Text = "Stop"
        Me.cmdstop7.UseVisualStyleBackColor = True
        '
        'cmdstart7
        '
        Me.cmdstart7.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart7.Name = "cmdstart7"
        Me.cmdstart7.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart7.TabIndex = 8
        Me.cmdstart7.Text = "Start"
        Me.cmdstart7.UseVisualStyleBackColor = True
        '
        'lblduration7
        '
        Me.lblduration7.AutoSize = True
        Me.lblduration7.Location = New System.Drawing.Point(7, 143)
        Me.lblduration7.Name = "lblduration7"
        Me.lblduration7.Size = New System.Drawing.Size(61, 14)
        Me.lblduration7.TabIndex = 7
        Me.lblduration7.Text = "Duration"
        '
        'lblstatus7
        '
        Me.lblstatus7.AutoSize = True
        Me.lblstatus7.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus7.Name = "lblstatus7"
        Me.lblstatus7.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus7.TabIndex = 6
        Me.lblstatus7.Text = "Status"
        '
        'lblaudiofile7
        '
        Me.lblaudiofile7.AutoSize = True
        Me.lblaudiofile7.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile7.Name = "lblaudiofile7"
        Me.lblaudiofile7.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile7.TabIndex = 5
        Me.lblaudiofile7.Text = "Audio File"
        '
        'lblmobile7
        '
        Me.lblmobile7.AutoSize = True
        Me.lblmobile7.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile7.Name = "lblmobile7"
        Me.lblmobile7.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile7.TabIndex = 4
        Me.lblmobile7.Text = "Mobile No"
        '
        'lblmob7
        '
        Me.lblmob7.AutoSize = True
        Me.lblmob7.Location = New System.Drawing.Point(7, 17)
        Me.lblmob7.Name = "lblmob7"
        Me.lblmob7.Size = New System.Drawing.Size(61, 14)
        Me.lblmob7.TabIndex = 3
        Me.lblmob7.Text = "Not Mapped"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.PBSignal8)
        Me.GroupBox8.Controls.Add(Me.cmbvol8)
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.Controls.Add(Me.cmdstop8)
        Me.GroupBox8.Controls.Add(Me.cmdstart8)
        Me.GroupBox8.Controls.Add(Me.lblduration8)
        Me.GroupBox8.Controls.Add(Me.lblstatus8)
        Me.GroupBox8.Controls.Add(Me.lblaudiofile8)
        Me.GroupBox8.Controls.Add(Me.lblmobile8)
        Me.GroupBox8.Controls.Add(Me.lblmob8)
        Me.GroupBox8.Location = New System.Drawing.Point(349, 231)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox8.TabIndex = 7
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Channel8"
        '
        'PBSignal8
        '
        Me.PBSignal8.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal8.Name = "PBSignal8"
        Me.PBSignal8.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal8.TabIndex = 31
        Me.PBSignal8.TabStop = False
        '
        'cmbvol8
        '
        Me.cmbvol8.FormattingEnabled = True
        Me.cmbvol8.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol8.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol8.Name = "cmbvol8"
        Me.cmbvol8.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol8.TabIndex = 11
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 170)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 14)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Volume"
        '
        'cmdstop8
        '
        Me.cmdstop8.Enabled = False
        Me.cmdstop8.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop8.Name = "cmdstop8"
        Me.cmdstop8.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop8.TabIndex = 9
        Me.cmdstop8.Text = "Stop"
        Me.cmdstop8.UseVisualStyleBackColor = True
        '
        'cmdstart8
        '
        Me.cmdstart8.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart8.Name = "cmdstart8"
        Me.cmdstart8.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart8.TabIndex = 8
        Me.cmdstart8.Text = "Start"
        Me.cmdstart8.UseVisualStyleBackColor = True
        '
        'lblduration8
        '
        Me.lblduration8.AutoSize = True
        Me.lblduration8.Location = New System.Drawing.Point(7, 143)
        Me.lblduration8.Name = "lblduration8"
        Me.lblduration8.Size = New System.Drawing.Size(61, 14)
        Me.lblduration8.TabIndex = 7
        Me.lblduration8.Text = "Duration"
        '
        'lblstatus8
        '
        Me.lblstatus8.AutoSize = True
        Me.lblstatus8.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus8.Name = "lblstatus8"
        Me.lblstatus8.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus8.TabIndex = 6
        Me.lblstatus8.Text = "Status"
        '
        'lblaudiofile8
        '
        Me.lblaudiofile8.AutoSize = True
        Me.lblaudiofile8.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile8.Name = "lblaudiofile8"
        Me.lblaudiofile8.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile8.TabIndex = 5
        Me.lblaudiofile8.Text = "Audio File"
        '
        'lblmobile8
        '
        Me.lblmobile8.AutoSize = True
        Me.lblmobile8.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile8.Name = "lblmobile8"
        Me.lblmobile8.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile8.TabIndex = 4
        Me.lblmobile8.Text = "Mobile No"
        '
        'lblmob8
        '
        Me.lblmob8.AutoSize = True
        Me.lblmob8.Location = New System.Drawing.Point(7, 17)
        Me.lblmob8.Name = "lblmob8"
        Me.lblmob8.Size = New System.Drawing.Size(61, 14)
        Me.lblmob8.TabIndex = 3
        Me.lblmob8.Text = "Not Mapped"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.PBSignal9)
        Me.GroupBox9.Controls.Add(Me.cmbvol9)
        Me.GroupBox9.Controls.Add(Me.Label9)
        Me.GroupBox9.Controls.Add(Me.cmdstop9)
        Me.GroupBox9.Controls.Add(Me.cmdstart9)
        Me.GroupBox9.Controls.Add(Me.lblduration9)
        Me.GroupBox9.Controls.Add(Me.lblstatus9)
        Me.GroupBox9.Controls.Add(Me.lblaudiofile9)
        Me.GroupBox9.Controls.Add(Me.lblmobile9)
        Me.GroupBox9.Controls.Add(Me.lblmob9)
        Me.GroupBox9.Location = New System.Drawing.Point(520, 231)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox9.TabIndex = 8
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Channel9"
        '
        'PBSignal9
        '
        Me.PBSignal9.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal9.Name = "PBSignal9"
        Me.PBSignal9.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal9.TabIndex = 31
        Me.PBSignal9.TabStop = False
        '
        'cmbvol9
        '
        Me.cmbvol9.FormattingEnabled = True
        Me.cmbvol9.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol9.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol9.Name = "cmbvol9"
        Me.cmbvol9.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol9.TabIndex = 11
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(7, 170)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 14)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Volume"
        '
        'cmdstop9
        '
        Me.cmdstop9.Enabled = False
        Me.cmdstop9.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop9.Name = "cmdstop9"
        Me.cmdstop9.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop9.TabIndex = 9
        Me.cmdstop9.Text = "Stop"
        Me.cmdstop9.UseVisualStyleBackColor = True
        '
        'cmdstart9
        '
        Me.cmdstart9.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart9.Name = "cmdstart9"
        Me.cmdstart9.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart9.TabIndex = 8
        Me.cmdstart9.Text = "Start"
        Me.cmdstart9.UseVisualStyleBackColor = True
        '
        'lblduration9
        '
        Me.lblduration9.AutoSize = True
        Me.lblduration9.Location = New System.Drawing.Point(7, 143)
        Me.lblduration9.Name = "lblduration9"
        Me.lblduration9.Size = New System.Drawing.Size(61, 14)
        Me.lblduration9.TabIndex = 7
        Me.lblduration9.Text = "Duration"
        '
        'lblstatus9
        '
        Me.lblstatus9.AutoSize = True
        Me.lblstatus9.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus9.Name = "lblstatus9"
        Me.lblstatus9.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus9.TabIndex = 6
        Me.lblstatus9.Text = "Status"
        '
        'lblaudiofile9
        '
        Me.lblaudiofile9.AutoSize = True
        Me.lblaudiofile9.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile9.Name = "lblaudiofile9"
        Me.lblaudiofile9.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile9.TabIndex = 5
        Me.lblaudiofile9.Text = "Audio File"
        '
        'lblmobile9
        '
        Me.lblmobile9.AutoSize = True
        Me.lblmobile9.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile9.Name = "lblmobile9"
        Me.lblmobile9.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile9.TabIndex = 4
        Me.lblmobile9.Text = "Mobile No"
        '
        'lblmob9
        '
        Me.lblmob9.AutoSize = True
        Me.lblmob9.Location = New System.Drawing.Point(7, 17)
        Me.lblmob9.Name = "lblmob9"
        Me.lblmob9.Size = New System.Drawing.Size(61, 14)
        Me.lblmob9.TabIndex = 3
        Me.lblmob9.Text = "Not Mapped"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.PBSignal10)
        Me.GroupBox10.Controls.Add(Me.cmbvol10)
        Me.GroupBox10.Controls.Add(Me.Label10)
        Me.GroupBox10.Controls.Add(Me.cmdstop10)
        Me.GroupBox10.Controls.Add(Me.cmdstart10)
        Me.GroupBox10.Controls.Add(Me.lblduration10)
        Me.GroupBox10.Controls.Add(Me.lblstatus10)
        Me.GroupBox10.Controls.Add(Me.lblaudiofile10)
        Me.GroupBox10.Controls.Add(Me.lblmobile10)
        Me.GroupBox10.Controls.Add(Me.lblmob10)
        Me.GroupBox10.Location = New System.Drawing.Point(691, 231)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox10.TabIndex = 9
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Channel10"
        '
        'PBSignal10
        '
        Me.PBSignal10.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal10.Name = "PBSignal10"
        Me.PBSignal10.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal10.TabIndex = 31
        Me.PBSignal10.TabStop = False
        '
        'cmbvol10
        '
        Me.cmbvol10.FormattingEnabled = True
        Me.cmbvol10.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol10.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol10.Name = "cmbvol10"
        Me.cmbvol10.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol10.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(7, 170)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 14)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Volume"
        '
        'cmdstop10
        '
        Me.cmdstop10.Enabled = False
        Me.cmdstop10.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop10.Name = "cmdstop10"
        Me.cmdstop10.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop10.TabIndex = 9
        Me.cmdstop10.Text = "Stop"
        Me.cmdstop10.UseVisualStyleBackColor = True
        '
        'cmdstart10
        '
        Me.cmdstart10.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart10.Name = "cmdstart10"
        Me.cmdstart10.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart10.TabIndex = 8
        Me.cmdstart10.Text = "Start"
        Me.cmdstart10.UseVisualStyleBackColor = True
        '
        'lblduration10
        '
        Me.lblduration10.AutoSize = True
        Me.lblduration10.Location = New System.Drawing.Point(7, 143)
        Me.lblduration10.Name = "lblduration10"
        Me.lblduration10.Size = New System.Drawing.Size(61, 14)
        Me.lblduration10.TabIndex = 7
        Me.lblduration10.Text = "Duration"
        '
        'lblstatus10
        '
        Me.lblstatus10.AutoSize = True
        Me.lblstatus10.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus10.Name = "lblstatus10"
        Me.lblstatus10.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus10.TabIndex = 6
        Me.lblstatus10.Text = "Status"
        '
        'lblaudiofile10
        '
        Me.lblaudiofile10.AutoSize = True
        Me.lblaudiofile10.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile10.Name = "lblaudiofile10"
        Me.lblaudiofile10.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile10.TabIndex = 5
        Me.lblaudiofile10.Text = "Audio File"
        '
        'lblmobile10
        '
        Me.lblmobile10.AutoSize = True
        Me.lblmobile10.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile10.Name = "lblmobile10"
        Me.lblmobile10.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile10.TabIndex = 4
        Me.lblmobile10.Text = "Mobile No"
        '
        'lblmob10
        '
        Me.lblmob10.AutoSize = True
        Me.lblmob10.Location = New System.Drawing.Point(7, 17)
        Me.lblmob10.Name = "lblmob10"
        Me.lblmob10.Size = New System.Drawing.Size(61, 14)
        Me.lblmob10.TabIndex = 3
        Me.lblmob10.Text = "Not Mapped"
        '
        'cmdstartall
        '
        Me.cmdstartall.Location = New System.Drawing.Point(312, 457)
        Me.cmdstartall.Name = "cmdstartall"
        Me.cmdstartall.Size = New System.Drawing.Size(96, 24)
        Me.cmdstartall.TabIndex = 11
        Me.cmdstartall.Text = "Start All"
        Me.cmdstartall.UseVisualStyleBackColor = True
        '
        'cmdstopall
        '
        Me.cmdstopall.Enabled = False
        Me.cmdstopall.Location = New System.Drawing.Point(461, 457)
        Me.cmdstopall.Name = "cmdstopall"
        Me.cmdstopall.Size = New System.Drawing.Size(94, 24)
        Me.cmdstopall.TabIndex = 12
        Me.cmdstopall.Text = "Stop All"
        Me.cmdstopall.UseVisualStyleBackColor = True
        '
        'cmdclear1
        '
        Me.cmdclear1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdclear1.ForeColor = System.Drawing.Color.Firebrick
        Me.cmdclear1.Location = New System.Drawing.Point(776, 460)
        Me.cmdclear1.Name = "cmdclear1"
        Me.cmdclear1.Size = New System.Drawing.Size(76, 21)
        Me.cmdclear1.TabIndex = 13
        Me.cmdclear1.Text = "Clear Log"
        Me.cmdclear1.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Location = New System.Drawing.Point(7, 483)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(849, 149)
        Me.TabControl2.TabIndex = 14
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtlog1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(841, 122)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Channel1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'txtlog1
        '
        Me.txtlog1.Location = New System.Drawing.Point(3, 6)
        Me.txtlog1.Multiline = True
        Me.txtlog1.Name = "txtlog1"
        Me.txtlog1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog1.Size = New System.Drawing.Size(832, 110)
        Me.txtlog1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtlog2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(841, 122)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Channel2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'txtlog2
        '
        Me.txtlog2.Location = New System.Drawing.Point(3, 6)
        Me.txtlog2.Multiline = True
        Me.txtlog2.Name = "txtlog2"
        Me.txtlog2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog2.Size = New System.Drawing.Size(832, 110)
        Me.txtlog2.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.txtlog3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 23)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(841, 122)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Channel3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'txtlog3
        '
        Me.txtlog3.Location = New System.Drawing.Point(3, 6)
        Me.txtlog3.Multiline = True
        Me.txtlog3.Name = "txtlog3"
        Me.txtlog3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog3.Size = New System.Drawing.Size(832, 110)
        Me.txtlog3.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.txtlog4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 23)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(841, 122)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Channel4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'txtlog4
        '
        Me.txtlog4.Location = New System.Drawing.Point(3, 6)
        Me.txtlog4.Multiline = True
        Me.txtlog4.Name = "txtlog4"
        Me.txtlog4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog4.Size = New System.Drawing.Size(832, 110)
        Me.txtlog4.TabIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.txtlog5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 23)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(841, 122)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Channel5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'txtlog5
        '
        Me.txtlog5.Location = New System.Drawing.Point(3, 6)
        Me.txtlog5.Multiline = True
        Me.txtlog5.Name = "txtlog5"
        Me.txtlog5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog5.Size = New System.Drawing.Size(832, 110)
        Me.txtlog5.TabIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.txtlog6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 23)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(841, 122)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Channel6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'txtlog6
        '
        Me.txtlog6.Location = New System.Drawing.Point(3, 6)
        Me.txtlog6.Multiline = True
        Me.txtlog6.Name = "txtlog6"
        Me.txtlog6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog6.Size = New System.Drawing.Size(832, 110)
        Me.txtlog6.TabIndex = 0
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.txtlog7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 23)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(841, 122)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Channel7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'txtlog7
        '
        Me.txtlog7.Location = New System.Drawing.Point(3, 6)
        Me.txtlog7.Multiline = True
        Me.txtlog7.Name = "txtlog7"
        Me.txtlog7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog7.Size = New System.Drawing.Size(832, 110)
        Me.txtlog7.TabIndex = 0
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.txtlog8)
        Me.TabPage8.Location = New System.Drawing.Point(4, 23)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(841, 122)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Channel8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'txtlog8
        '
        Me.txtlog8.Location = New System.Drawing.Point(3, 6)
        Me.txtlog8.Multiline = True
        Me.txtlog8.Name = "txtlog8"
        Me.txtlog8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog8.Size = New System.Drawing.Size(832, 110)
        Me.txtlog8.TabIndex = 0
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.txtlog9)
        Me.TabPage9.Location = New System.Drawing.Point(4, 23)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(841, 122)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Channel9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'txtlog9
        '
        Me.txtlog9.Location = New System.Drawing.Point(3, 6)
        Me.txtlog9.Multiline = True
        Me.txtlog9.Name = "txtlog9"
        Me.txtlog9.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog9.Size = New System.Drawing.Size(832, 110)
        Me.txtlog9.TabIndex = 0
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.txtlog10)
        Me.TabPage10.Location = New System.Drawing.Point(4, 23)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(841, 122)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Channel10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'txtlog10
        '
        Me.txtlog10.Location = New System.Drawing.Point(3, 6)
        Me.txtlog10.Multiline = True
        Me.txtlog10.Name = "txtlog10"
        Me.txtlog10.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog10.Size = New System.Drawing.Size(832, 110)
        Me.txtlog10.TabIndex = 0
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.GroupBox11)
        Me.TabPage12.Controls.Add(Me.GroupBox12)
        Me.TabPage12.Controls.Add(Me.GroupBox13)
        Me.TabPage12.Controls.Add(Me.GroupBox14)
        Me.TabPage12.Controls.Add(Me.GroupBox15)
        Me.TabPage12.Controls.Add(Me.GroupBox16)
        Me.TabPage12.Controls.Add(Me.GroupBox17)
        Me.TabPage12.Controls.Add(Me.GroupBox18)
        Me.TabPage12.Controls.Add(Me.GroupBox19)
        Me.TabPage12.Controls.Add(Me.GroupBox20)
        Me.TabPage12.Controls.Add(Me.cmdstartall2)
        Me.TabPage12.Controls.Add(Me.cmdstopall2)
        Me.TabPage12.Controls.Add(Me.cmdclear2)
        Me.TabPage12.Controls.Add(Me.TabControl3)
        Me.TabPage12.Location = New System.Drawing.Point(4, 23)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(1020, 719)
        Me.TabPage12.TabIndex = 1
        Me.TabPage12.Text = "Channel 11-20"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.PBSignal11)
        Me.GroupBox11.Controls.Add(Me.cmbvol11)
        Me.GroupBox11.Controls.Add(Me.Label11)
        Me.GroupBox11.Controls.Add(Me.cmdstop11)
        Me.GroupBox11.Controls.Add(Me.cmdstart11)
        Me.GroupBox11.Controls.Add(Me.lblduration11)
        Me.GroupBox11.Controls.Add(Me.lblstatus11)
        Me.GroupBox11.Controls.Add(Me.lblaudiofile11)
        Me.GroupBox11.Controls.Add(Me.lblmobile11)
        Me.GroupBox11.Controls.Add(Me.lblmob11)
        Me.GroupBox11.Location = New System.Drawing.Point(7, 4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox11.TabIndex = 0
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Channel11"
        '
        'PBSignal11
        '
        Me.PBSignal11.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal11.Name = "PBSignal11"
        Me.PBSignal11.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal11.TabIndex = 31
        Me.PBSignal11.TabStop = False
        '
        'cmbvol11
        '
        Me.cmbvol11.FormattingEnabled = True
        Me.cmbvol11.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol11.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol11.Name = "cmbvol11"
        Me.cmbvol11.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol11.TabIndex = 11
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(7, 170)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 14)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Volume"
        '
        'cmdstop11
        '
        Me.cmdstop11.Enabled = False
        Me.cmdstop11.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop11.Name = "cmdstop11"
        Me.cmdstop11.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop11.TabIndex = 9
        Me.cmdstop11.Text = "Stop"
        Me.cmdstop11.UseVisualStyleBackColor = True
        '
        'cmdstart11
        '
        Me.cmdstart11.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart11.Name = "cmdstart11"
        Me.cmdstart11.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart11.TabIndex = 8
        Me.cmdstart11.Text = "Start"
        Me.cmdstart11.UseVisualStyleBackColor = True
        '
        'lblduration11
        '
        Me.lblduration11.AutoSize = True
        Me.lblduration11.Location = New System.Drawing.Point(7, 143)
        Me.lblduration11.Name = "lblduration11"
        Me.lblduration11.Size = New System.Drawing.Size(61, 14)
        Me.lblduration11.TabIndex = 7
        Me.lblduration11.Text = "Duration"
        '
        'lblstatus11
        '
        Me.lblstatus11.AutoSize = True
        Me.lblstatus11.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus11.Name = "lblstatus11"
        Me.lblstatus11.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus11.TabIndex = 6
        Me.lblstatus11.Text = "Status"
        '
        'lblaudiofile11
        '
        Me.lblaudiofile11.AutoSize = True
        Me.lblaudiofile11.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile11.Name = "lblaudiofile11"
        Me.lblaudiofile11.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile11.TabIndex = 5
        Me.lblaudiofile11.Text = "Audio File"
        '
        'lblmobile11
        '
        Me.lblmobile11.AutoSize = True
        Me.lblmobile11.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile11.Name = "lblmobile11"
        Me.lblmobile11.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile11.TabIndex = 4
        Me.lblmobile11.Text = "Mobile No"
        '
        'lblmob11
        '
        Me.lblmob11.AutoSize = True
        Me.lblmob11.Location = New System.Drawing.Point(7, 17)
        Me.lblmob11.Name = "lblmob11"
        Me.lblmob11.Size = New System.Drawing.Size(61, 14)
        Me.lblmob11.TabIndex = 3
        Me.lblmob11.Text = "Not Mapped"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.PBSignal12)
        Me.GroupBox12.Controls.Add(Me.cmbvol12)
        Me.GroupBox12.Controls.Add(Me.Label19)
        Me.GroupBox12.Controls.Add(Me.cmdstop12)
        Me.GroupBox12.Controls.Add(Me.cmdstart12)
        Me.GroupBox12.Controls.Add(Me.lblduration12)
        Me.GroupBox12.Controls.Add(Me.lblstatus12)
        Me.GroupBox12.Controls.Add(Me.lblaudiofile12)
        Me.GroupBox12.Controls.Add(Me.lblmobile12)
        Me.GroupBox12.Controls.Add(Me.lblmob12)
        Me.GroupBox12.Location = New System.Drawing.Point(178, 4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox12.TabIndex = 1
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Channel12"
        '
        'PBSignal12
        '
        Me.PBSignal12.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal12.Name = "PBSignal12"
        Me.PBSignal12.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal12.TabIndex = 31
        Me.PBSignal12.TabStop = False
        '
        'cmbvol12
        '
        Me.cmbvol12.FormattingEnabled = True
        Me.cmbvol12.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol12.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol12.Name = "cmbvol12"
        Me.cmbvol12.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol12.TabIndex = 11
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(7, 170)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 14)
        Me.Label19.TabIndex = 10
        Me.Label19.Text = "Volume"
        '
        'cmdstop12
        '
        Me.cmdstop12.Enabled = False
        Me.cmdstop12.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop12.Name = "cmdstop12"
        Me.cmdstop12.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop12.TabIndex = 9
        Me.cmdstop12.Text = "Stop"
        Me.cmdstop12.UseVisualStyleBackColor = True
        '
        'cmdstart12
        '
        Me.cmdstart12.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart12.Name = "cmdstart12"
        Me.cmdstart12.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart12.TabIndex = 8
        Me.cmdstart12.Text = "Start"
        Me.cmdstart12.UseVisualStyleBackColor = True
        '
        'lblduration12
        '
        Me.lblduration12.AutoSize = True
        Me.lblduration12.Location = New System.Drawing.Point(7, 143)
        Me.lblduration12.Name = "lblduration12"
        Me.lblduration12.Size = New System.Drawing.Size(61, 14)
        Me.lblduration12.TabIndex = 7
        Me.lblduration12.Text = "Duration"
        '
        'lblstatus12
        '
        Me.lblstatus12.AutoSize = True
        Me.lblstatus12.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus12.Name = "lblstatus12"
        Me.lblstatus12.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus12.TabIndex = 6
        Me.lblstatus12.Text = "Status"
        '
        'lblaudiofile12
        '
        Me.lblaudiofile12.AutoSize = True
        Me.lblaudiofile12.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile12.Name = "lblaudiofile12"
        Me.lblaudiofile12.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile12.TabIndex = 5
        Me.lblaudiofile12.Text = "Audio File"
        '
        'lblmobile12
        '
        Me.lblmobile12.AutoSize = True
        Me.lblmobile12.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile12.Name = "lblmobile12"
        Me.lblmobile12.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile12.TabIndex = 4
        Me.lblmobile12.Text = "Mobile No"
        '
        'lblmob12
        '
        Me.lblmob12.AutoSize = True
        Me.lblmob12.Location = New System.Drawing.Point(7, 17)
        Me.lblmob12.Name = "lblmob12"
        Me.lblmob12.Size = New System.Drawing.Size(61, 14)
        Me.lblmob12.TabIndex = 3
        Me.lblmob12.Text = "Not Mapped"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.PBSignal13)
        Me.GroupBox13.Controls.Add(Me.cmbvol13)
        Me.GroupBox13.Controls.Add(Me.Label27)
        Me.GroupBox13.Controls.Add(Me.cmdstop13)
        Me.GroupBox13.Controls.Add(Me.cmdstart13)
        Me.GroupBox13.Controls.Add(Me.lblduration13)
        Me.GroupBox13.Controls.Add(Me.lblstatus13)
        Me.GroupBox13.Controls.Add(Me.lblaudiofile13)
        Me.GroupBox13.Controls.Add(Me.lblmobile13)
        Me.GroupBox13.Controls.Add(Me.lblmob13)
        Me.GroupBox13.Location = New System.Drawing.Point(349, 4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox13.TabIndex = 2
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Channel13"
        '
        'PBSignal13
        '
        Me.PBSignal13.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal13.Name = "PBSignal13"
        Me.PBSignal13.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal13.TabIndex = 31
        Me.PBSignal13.TabStop = False
        '
        'cmbvol13
        '
        Me.cmbvol13.FormattingEnabled = True
        Me.cmbvol13.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol13.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol13.Name = "cmbvol13"
        Me.cmbvol13.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol13.TabIndex = 11
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(7, 170)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(53, 14)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "Volume"
        '
        'cmdstop13
        '
        Me.cmdstop13.Enabled = False
        Me.cmdstop13.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop13.Name = "cmdstop13"
        Me.cmdstop13.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop13.TabIndex = 9
        Me.cmdstop13.Text = "Stop"
        Me.cmdstop13.UseVisualStyleBackColor = True
        '
        'cmdstart13
        '
        Me.cmdstart13.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart13.Name = "cmdstart13"
        Me.cmdstart13.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart13.TabIndex = 8
        Me.cmdstart13.Text = "Start"
        Me.cmdstart13.UseVisualStyleBackColor = True
        '
        'lblduration13
        '
        Me.lblduration13.AutoSize = True
        Me.lblduration13.Location = New System.Drawing.Point(7, 143)
        Me.lblduration13.Name = "lblduration13"
        Me.lblduration13.Size = New System.Drawing.Size(61, 14)
        Me.lblduration13.TabIndex = 7
        Me.lblduration13.Text = "Duration"
        '
        'lblstatus13
        '
        Me.lblstatus13.AutoSize = True
        Me.lblstatus13.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus13.Name = "lblstatus13"
        Me.lblstatus13.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus13.TabIndex = 6
        Me.lblstatus13.Text = "Status"
        '
        'lblaudiofile13
        '
        Me.lblaudiofile13.AutoSize = True
        Me.lblaudiofile13.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile13.Name = "lblaudiofile13"
        Me.lblaudiofile13.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile13.TabIndex = 5
        Me.lblaudiofile13.Text = "Audio File"
        '
        'lblmobile13
        '
        Me.lblmobile13.AutoSize = True
        Me.lblmobile13.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile13.Name = "lblmobile13"
        Me.lblmobile13.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile13.TabIndex = 4
        Me.lblmobile13.Text = "Mobile No"
        '
        'lblmob13
        '
        Me.lblmob13.AutoSize = True
        Me.lblmob13.Location = New System.Drawing.Point(7, 17)
        Me.lblmob13.Name = "lblmob13"
        Me.lblmob13.Size = New System.Drawing.Size(61, 14)
        Me.lblmob13.TabIndex = 3
        Me.lblmob13.Text = "Not Mapped"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.PBSignal14)
        Me.GroupBox14.Controls.Add(Me.cmbvol14)
        Me.GroupBox14.Controls.Add(Me.Label35)
        Me.GroupBox14.Controls.Add(Me.cmdstop14)
        Me.GroupBox14.Controls.Add(Me.cmdstart14)
        Me.GroupBox14.Controls.Add(Me.lblduration14)
        Me.GroupBox14.Controls.Add(Me.lblstatus14)
        Me.GroupBox14.Controls.Add(Me.lblaudiofile14)
        Me.GroupBox14.Controls.Add(Me.lblmobile14)
        Me.GroupBox14.Controls.Add(Me.lblmob14)
        Me.GroupBox14.Location = New System.Drawing.Point(520, 4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox14.TabIndex = 3
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Channel14"
        '
        'PBSignal14
        '
        Me.PBSignal14.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal14.Name = "PBSignal14"
        Me.PBSignal14.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal14.TabIndex = 31
        Me.PBSignal14.TabStop = False
        '
        'cmbvol14
        '
        Me.cmbvol14.FormattingEnabled = True
        Me.cmbvol14.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol14.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol14.Name = "cmbvol14"
        Me.cmbvol14.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol14.TabIndex = 11
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(7, 170)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(53, 14)
        Me.Label35.TabIndex = 10
        Me.Label35.Text = "Volume"
        '
        'cmdstop14
        '
        Me.cmdstop14.Enabled = False
        Me.cmdstop14.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop14.Name = "cmdstop14"
        Me.cmdstop14.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop14.TabIndex = 9
        Me.cmdstop14.Text = "Stop"
        Me.cmdstop14.UseVisualStyleBackColor = True
        '
        'cmdstart14
        '
        Me.cmdstart14.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart14.Name = "cmdstart14"
        Me.cmdstart14.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart14.TabIndex = 8
        Me.cmdstart14.Text = "Start"
        Me.cmdstart14.UseVisualStyleBackColor = True
        '
        'lblduration14
        '
        Me.lblduration14.AutoSize = True
        Me.lblduration14.Location = New System.Drawing.Point(7, 143)
        Me.lblduration14.Name = "lblduration14"
        Me.lblduration14.Size = New System.Drawing.Size(61, 14)
        Me.lblduration14.TabIndex = 7
        Me.lblduration14.Text = "Duration"
        '
        'lblstatus14
        '
        Me.lblstatus14.AutoSize = True
        Me.lblstatus14.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus14.Name = "lblstatus14"
        Me.lblstatus14.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus14.TabIndex = 6
        Me.lblstatus14.Text = "Status"
        '
        'lblaudiofile14
        '
        Me.lblaudiofile14.AutoSize = True
        Me.lblaudiofile14.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile14.Name = "lblaudiofile14"
        Me.lblaudiofile14.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile14.TabIndex = 5
        Me.lblaudiofile14.Text = "Audio File"
        '
        'lblmobile14
        '
        Me.lblmobile14.AutoSize = True
        Me.lblmobile14.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile14.Name = "lblmobile14"
        Me.lblmobile14.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile14.TabIndex = 4
        Me.lblmobile14.Text = "Mobile No"
        '
        'lblmob14
        '
        Me.lblmob14.AutoSize = True
        Me.lblmob14.Location = New System.Drawing.Point(7, 17)
        Me.lblmob14.Name = "lblmob14"
        Me.lblmob14.Size = New System.Drawing.Size(61, 14)
        Me.lblmob14.TabIndex = 3
        Me.lblmob14.Text = "Not Mapped"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.PBSignal15)
        Me.GroupBox15.Controls.Add(Me.cmbvol15)
        Me.GroupBox15.Controls.Add(Me.Label43)
        Me.GroupBox15.Controls.Add(Me.cmdstop15)
        Me.GroupBox15.Controls.Add(Me.cmdstart15)
        Me.GroupBox15.Controls.Add(Me.lblduration15)
        Me.GroupBox15.Controls.Add(Me.lblstatus15)
        Me.GroupBox15.Controls.Add(Me.lblaudiofile15)
        Me.GroupBox15.Controls.Add(Me.lblmobile15)
        Me.GroupBox15.Controls.Add(Me.lblmob15)
        Me.GroupBox15.Location = New System.Drawing.Point(691, 4)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox15.TabIndex = 4
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Channel15"
        '
        'PBSignal15
        '
        Me.PBSignal15.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal15.Name = "PBSignal15"
        Me.PBSignal15.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal15.TabIndex = 31
        Me.PBSignal15.TabStop = False
        '
        'cmbvol15
        '
        Me.cmbvol15.FormattingEnabled = True
        Me.cmbvol15.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol15.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol15.Name = "cmbvol15"
        Me.cmbvol15.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol15.TabIndex = 11
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(7, 170)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(53, 14)
        Me.Label43.TabIndex = 10
        Me.Label43.Text = "Volume"
        '
        'cmdstop15
        '
        Me.cmdstop15.Enabled = False
        Me.cmdstop15.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop15.Name = "cmdstop15"
        Me.cmdstop15.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop15.TabIndex = 9
        Me.cmdstop15.Text = "Stop"
        Me.cmdstop15.UseVisualStyleBackColor = True
        '
        'cmdstart15
        '
        Me.cmdstart15.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart15.Name = "cmdstart15"
        Me.cmdstart15.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart15.TabIndex = 8
        Me.cmdstart15.Text = "Start"
        Me.cmdstart15.UseVisualStyleBackColor = True
        '
        'lblduration15
        '
        Me.lblduration15.AutoSize = True
        Me.lblduration15.Location = New System.Drawing.Point(7, 143)
        Me.lblduration15.Name = "lblduration15"
        Me.lblduration15.Size = New System.Drawing.Size(61, 14)
        Me.lblduration15.TabIndex = 7
        Me.lblduration15.Text = "Duration"
        '
        'lblstatus15
        '
        Me.lblstatus15.AutoSize = True
        Me.lblstatus15.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus15.Name = "lblstatus15"
        Me.lblstatus15.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus15.TabIndex = 6
        Me.lblstatus15.Text = "Status"
        '
        'lblaudiofile15
        '
        Me.lblaudiofile15.AutoSize = True
        Me.lblaudiofile15.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile15.Name = "lblaudiofile15"
        Me.lblaudiofile15.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile15.TabIndex = 5
        Me.lblaudiofile15.Text = "Audio File"
        '
        'lblmobile15
        '
        Me.lblmobile15.AutoSize = True
        Me.lblmobile15.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile15.Name = "lblmobile15"
        Me.lblmobile15.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile15.TabIndex = 4
        Me.lblmobile15.Text = "Mobile No"
        '
        'lblmob15
        '
        Me.lblmob15.AutoSize = True
        Me.lblmob15.Location = New System.Drawing.Point(7, 17)
        Me.lblmob15.Name = "lblmob15"
        Me.lblmob15.Size = New System.Drawing.Size(61, 14)
        Me.lblmob15.TabIndex = 3
        Me.lblmob15.Text = "Not Mapped"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.PBSignal16)
        Me.GroupBox16.Controls.Add(Me.cmbvol16)
        Me.GroupBox16.Controls.Add(Me.Label51)
        Me.GroupBox16.Controls.Add(Me.cmdstop16)
        Me.GroupBox16.Controls.Add(Me.cmdstart16)
        Me.GroupBox16.Controls.Add(Me.lblduration16)
        Me.GroupBox16.Controls.Add(Me.lblstatus16)
        Me.GroupBox16.Controls.Add(Me.lblaudiofile16)
        Me.GroupBox16.Controls.Add(Me.lblmobile16)
        Me.GroupBox16.Controls.Add(Me.lblmob16)
        Me.GroupBox16.Location = New System.Drawing.Point(7, 231)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox16.TabIndex = 5
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Channel16"
        '
        'PBSignal16
        '
        Me.PBSignal16.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal16.Name = "PBSignal16"
        Me.PBSignal16.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal16.TabIndex = 31
        Me.PBSignal16.TabStop = False
        '
        'cmbvol16
        '
        Me.cmbvol16.FormattingEnabled = True
        Me.cmbvol16.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol16.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol16.Name = "cmbvol16"
        Me.cmbvol16.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol16.TabIndex = 11
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(7, 170)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(53, 14)
        Me.Label51.TabIndex = 10
        Me.Label51.Text = "Volume"
        '
        'cmdstop16
        '
        Me.cmdstop16.Enabled = False
        Me.cmdstop16.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop16.Name = "cmdstop16"
        Me.cmdstop16.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop16.TabIndex = 9
        Me.cmdstop16.Text = "Stop"
        Me.cmdstop16.UseVisualStyleBackColor = True
        '
        'cmdstart16
        '
        Me.cmdstart16.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart16.Name = "cmdstart16"
        Me.cmdstart16.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart16.TabIndex = 8
        Me.cmdstart16.Text = "Start"
        Me.cmdstart16.UseVisualStyleBackColor = True
        '
        'lblduration16
        '
        Me.lblduration16.AutoSize = True
        Me.lblduration16.Location = New System.Drawing.Point(7, 143)
        Me.lblduration16.Name = "lblduration16"
        Me.lblduration16.Size = New System.Drawing.Size(61, 14)
        Me.lblduration16.TabIndex = 7
        Me.lblduration16.Text = "Duration"
        '
        'lblstatus16
        '
        Me.lblstatus16.AutoSize = True
        Me.lblstatus16.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus16.Name = "lblstatus16"
        Me.lblstatus16.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus16.TabIndex = 6
        Me.lblstatus16.Text = "Status"
        '
        'lblaudiofile16
        '
        Me.lblaudiofile16.AutoSize = True
        Me.lblaudiofile16.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile16.Name = "lblaudiofile16"
        Me.lblaudiofile16.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile16.TabIndex = 5
        Me.lblaudiofile16.Text = "Audio File"
        '
        'lblmobile16
        '
        Me.lblmobile16.AutoSize = True
        Me.lblmobile16.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile16.Name = "lblmobile16"
        Me.lblmobile16.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile16.TabIndex = 4
        Me.lblmobile16.Text = "Mobile No"
        '
        'lblmob16
        '
        Me.lblmob16.AutoSize = True
        Me.lblmob16.Location = New System.Drawing.Point(7, 17)
        Me.lblmob16.Name = "lblmob16"
        Me.lblmob16.Size = New System.Drawing.Size(61, 14)
        Me.lblmob16.TabIndex = 3
        Me.lblmob16.Text = "Not Mapped"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.PBSignal17)
        Me.GroupBox17.Controls.Add(Me.cmbvol17)
        Me.GroupBox17.Controls.Add(Me.Label59)
        Me.GroupBox17.Controls.Add(Me.cmdstop17)
        Me.GroupBox17.Controls.Add(Me.cmdstart17)
        Me.GroupBox17.Controls.Add(Me.lblduration17)
        Me.GroupBox17.Controls.Add(Me.lblstatus17)
        Me.GroupBox17.Controls.Add(Me.lblaudiofile17)
        Me.GroupBox17.Controls.Add(Me.lblmobile17)
        Me.GroupBox17.Controls.Add(Me.lblmob17)
        Me.GroupBox17.Location = New System.Drawing.Point(178, 231)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox17.TabIndex = 6
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Channel17"
        '
        'PBSignal17
        '
        Me.PBSignal17.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal17.Name = "PBSignal17"
        Me.PBSignal17.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal17.TabIndex = 31
        Me.PBSignal17.TabStop = False
        '
        'cmbvol17
        '
        Me.cmbvol17.FormattingEnabled = True
        Me.cmbvol17.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol17.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol17.Name = "cmbvol17"
        Me.cmbvol17.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol17.TabIndex = 11
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(7, 170)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(53, 14)
        Me.Label59.TabIndex = 10
        Me.Label59.Text = "Volume"
        '
        'cmdstop17
        '
        Me.cmdstop17.Enabled = False
        Me.cmdstop17.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop17.Name = "cmdstop17"
        Me.cmdstop17.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop17.TabIndex = 9
        Me.cmdstop17.Text = "Stop"
        Me.cmdstop17.UseVisualStyleBackColor = True
        '
        'cmdstart17
        '
        Me.cmdstart17.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart17.Name = "cmdstart17"
        Me.cmdstart17.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart17.TabIndex = 8
        Me.cmdstart17.Text = "Start"
        Me.cmdstart17.UseVisualStyleBackColor = True
        '
        'lblduration17
        '
        Me.lblduration17.AutoSize = True
        Me.lblduration17.Location = New System.Drawing.Point(7, 143)
        Me.lblduration17.Name = "lblduration17"
        Me.lblduration17.Size = New System.Drawing.Size(61, 14)
        Me.lblduration17.TabIndex = 7
        Me.lblduration17.Text = "Duration"
        '
        'lblstatus17
        '
        Me.lblstatus17.AutoSize = True
        Me.lblstatus17.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus17.Name = "lblstatus17"
        Me.lblstatus17.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus17.TabIndex = 6
        Me.lblstatus17.Text = "Status"
        '
        'lblaudiofile17
        '
        Me.lblaudiofile17.AutoSize = True
        Me.lblaudiofile17.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile17.Name = "lblaudiofile17"
        Me.lblaudiofile17.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile17.TabIndex = 5
        Me.lblaudiofile17.Text = "Audio File"
        '
        'lblmobile17
        '
        Me.lblmobile17.AutoSize = True
        Me.lblmobile17.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile17.Name = "lblmobile17"
        Me.lblmobile17.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile17.TabIndex = 4
        Me.lblmobile17.Text = "Mobile No"
        '
        'lblmob17
        '
        Me.lblmob17.AutoSize = True
        Me.lblmob17.Location = New System.Drawing.Point(7, 17)
        Me.lblmob17.Name = "lblmob17"
        Me.lblmob17.Size = New System.Drawing.Size(61, 14)
        Me.lblmob17.TabIndex = 3
        Me.lblmob17.Text = "Not Mapped"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.PBSignal18)
        Me.GroupBox18.Controls.Add(Me.cmbvol18)
        Me.GroupBox18.Controls.Add(Me.Label67)
        Me.GroupBox18.Controls.Add(Me.cmdstop18)
        Me.GroupBox18.Controls.Add(Me.cmdstart18)
        Me.GroupBox18.Controls.Add(Me.lblduration18)
        Me.GroupBox18.Controls.Add(Me.lblstatus18)
        Me.GroupBox18.Controls.Add(Me.lblaudiofile18)
        Me.GroupBox18.Controls.Add(Me.lblmobile18)
        Me.GroupBox18.Controls.Add(Me.lblmob18)
        Me.GroupBox18.Location = New System.Drawing.Point(349, 231)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox18.TabIndex = 7
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Channel18"
        '
        'PBSignal18
        '
        Me.PBSignal18.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal18.Name = "PBSignal18"
        Me.PBSignal18.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal18.TabIndex = 31
        Me.PBSignal18.TabStop = False
        '
        'cmbvol18
        '
        Me.cmbvol18.FormattingEnabled = True
        Me.cmbvol18.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol18.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol18.Name = "cmbvol18"
        Me.cmbvol18.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol18.TabIndex = 11
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(7, 170)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(53, 14)
        Me.Label67.TabIndex = 10
        Me.Label67.Text = "Volume"
        '
        'cmdstop18
        '
        Me.cmdstop18.Enabled = False
        Me.cmdstop18.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop18.Name = "cmdstop18"
        Me.cmdstop18.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop18.TabIndex = 9
        Me.cmdstop18.Text = "Stop"
        Me.cmdstop18.UseVisualStyleBackColor = True
        '
        'cmdstart18
        '
        Me.cmdstart18.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart18.Name = "cmdstart18"
        Me.cmdstart18.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart18.TabIndex = 8
        Me.cmdstart18.Text = "Start"
        Me.cmdstart18.UseVisualStyleBackColor = True
        '
        'lblduration18
        '
        Me.lblduration18.AutoSize = True
        Me.lblduration18.Location = New System.Drawing.Point(7, 143)
        Me.lblduration18.Name = "lblduration18"
        Me.lblduration18.Size = New System.Drawing.Size(61, 14)
        Me.lblduration18.TabIndex = 7
        Me.lblduration18.Text = "Duration"
        '
        'lblstatus18
        '
        Me.lblstatus18.AutoSize = True
        Me.lblstatus18.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus18.Name = "lblstatus18"
        Me.lblstatus18.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus18.TabIndex = 6
        Me.lblstatus18.Text = "Status"
        '
        'lblaudiofile18
        '
        Me.lblaudiofile18.AutoSize = True
        Me.lblaudiofile18.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile18.Name = "lblaudiofile18"
        Me.lblaudiofile18.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile18.TabIndex = 5
        Me.lblaudiofile18.Text = "Audio File"
        '
        'lblmobile18
        '
        Me.lblmobile18.AutoSize = True
        Me.lblmobile18.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile18.Name = "lblmobile18"
        Me.lblmobile18.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile18.TabIndex = 4
        Me.lblmobile18.Text = "Mobile No"
        '
        'lblmob18
        '
        Me.lblmob18.AutoSize = True
        Me.lblmob18.Location = New System.Drawing.Point(7, 17)
        Me.lblmob18.Name = "lblmob18"
        Me.lblmob18.Size = New System.Drawing.Size(61, 14)
        Me.lblmob18.TabIndex = 3
        Me.lblmob18.Text = "Not Mapped"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.PBSignal19)
        Me.GroupBox19.Controls.Add(Me.cmbvol19)
        Me.GroupBox19.Controls.Add(Me.Label75)
        Me.GroupBox19.Controls.Add(Me.cmdstop19)
        Me.GroupBox19.Controls.Add(Me.cmdstart19)
        Me.GroupBox19.Controls.Add(Me.lblduration19)
        Me.GroupBox19.Controls.Add(Me.lblstatus19)
        Me.GroupBox19.Controls.Add(Me.lblaudiofile19)
        Me.GroupBox19.Controls.Add(Me.lblmobile19)
        Me.GroupBox19.Controls.Add(Me.lblmob19)
        Me.GroupBox19.Location = New System.Drawing.Point(520, 231)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox19.TabIndex = 8
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Channel19"
        '
        'PBSignal19
        '
        Me.PBSignal19.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal19.Name = "PBSignal19"
        Me.PBSignal19.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal19.TabIndex = 31
        Me.PBSignal19.TabStop = False
        '
        'cmbvol19
        '
        Me.cmbvol19.FormattingEnabled = True
        Me.cmbvol19.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol19.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol19.Name = "cmbvol19"
        Me.cmbvol19.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol19.TabIndex = 11
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(7, 170)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(53, 14)
        Me.Label75.TabIndex = 10
        Me.Label75.Text = "Volume"
        '
        'cmdstop19
        '
        Me.cmdstop19.Enabled = False
        Me.cmdstop19.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop19.Name = "cmdstop19"
        Me.cmdstop19.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop19.TabIndex = 9
        Me.cmdstop19.Text = "Stop"
        Me.cmdstop19.UseVisualStyleBackColor = True
        '
        'cmdstart19
        '
        Me.cmdstart19.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart19.Name = "cmdstart19"
        Me.cmdstart19.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart19.TabIndex = 8
        Me.cmdstart19.Text = "Start"
        Me.cmdstart19.UseVisualStyleBackColor = True
        '
        'lblduration19
        '
        Me.lblduration19.AutoSize = True
        Me.lblduration19.Location = New System.Drawing.Point(7, 143)
        Me.lblduration19.Name = "lblduration19"
        Me.lblduration19.Size = New System.Drawing.Size(61, 14)
        Me.lblduration19.TabIndex = 7
        Me.lblduration19.Text = "Duration"
        '
        'lblstatus19
        '
        Me.lblstatus19.AutoSize = True
        Me.lblstatus19.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus19.Name = "lblstatus19"
        Me.lblstatus19.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus19.TabIndex = 6
        Me.lblstatus19.Text = "Status"
        '
        'lblaudiofile19
        '
        Me.lblaudiofile19.AutoSize = True
        Me.lblaudiofile19.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile19.Name = "lblaudiofile19"
        Me.lblaudiofile19.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile19.TabIndex = 5
        Me.lblaudiofile19.Text = "Audio File"
        '
        'lblmobile19
        '
        Me.lblmobile19.AutoSize = True
        Me.lblmobile19.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile19.Name = "lblmobile19"
        Me.lblmobile19.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile19.TabIndex = 4
        Me.lblmobile19.Text = "Mobile No"
        '
        'lblmob19
        '
        Me.lblmob19.AutoSize = True
        Me.lblmob19.Location = New System.Drawing.Point(7, 17)
        Me.lblmob19.Name = "lblmob19"
        Me.lblmob19.Size = New System.Drawing.Size(61, 14)
        Me.lblmob19.TabIndex = 3
        Me.lblmob19.Text = "Not Mapped"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.PBSignal20)
        Me.GroupBox20.Controls.Add(Me.cmbvol20)
        Me.GroupBox20.Controls.Add(Me.Label83)
        Me.GroupBox20.Controls.Add(Me.cmdstop20)
        Me.GroupBox20.Controls.Add(Me.cmdstart20)
        Me.GroupBox20.Controls.Add(Me.lblduration20)
        Me.GroupBox20.Controls.Add(Me.lblstatus20)
        Me.GroupBox20.Controls.Add(Me.lblaudiofile20)
        Me.GroupBox20.Controls.Add(Me.lblmobile20)
        Me.GroupBox20.Controls.Add(Me.lblmob20)
        Me.GroupBox20.Location = New System.Drawing.Point(691, 231)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox20.TabIndex = 9
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Channel20"
        '
        'PBSignal20
        '
        Me.PBSignal20.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal20.Name = "PBSignal20"
        Me.PBSignal20.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal20.TabIndex = 31
        Me.PBSignal20.TabStop = False
        '
        'cmbvol20
        '
        Me.cmbvol20.FormattingEnabled = True
        Me.cmbvol20.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol20.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol20.Name = "cmbvol20"
        Me.cmbvol20.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol20.TabIndex = 11
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(7, 170)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(53, 14)
        Me.Label83.TabIndex = 10
        Me.Label83.Text = "Volume"
        '
        'cmdstop20
        '
        Me.cmdstop20.Enabled = False
        Me.cmdstop20.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop20.Name = "cmdstop20"
        Me.cmdstop20.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop20.TabIndex = 9
        Me.cmdstop20.Text = "Stop"
        Me.cmdstop20.UseVisualStyleBackColor = True
        '
        'cmdstart20
        '
        Me.cmdstart20.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart20.Name = "cmdstart20"
        Me.cmdstart20.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart20.TabIndex = 8
        Me.cmdstart20.Text = "Start"
        Me.cmdstart20.UseVisualStyleBackColor = True
        '
        'lblduration20
        '
        Me.lblduration20.AutoSize = True
        Me.lblduration20.Location = New System.Drawing.Point(7, 143)
        Me.lblduration20.Name = "lblduration20"
        Me.lblduration20.Size = New System.Drawing.Size(61, 14)
        Me.lblduration20.TabIndex = 7
        Me.lblduration20.Text = "Duration"
        '
        'lblstatus20
        '
        Me.lblstatus20.AutoSize = True
        Me.lblstatus20.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus20.Name = "lblstatus20"
        Me.lblstatus20.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus20.TabIndex = 6
        Me.lblstatus20.Text = "Status"
        '
        'lblaudiofile20
        '
        Me.lblaudiofile20.AutoSize = True
        Me.lblaudiofile20.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile20.Name = "lblaudiofile20"
        Me.lblaudiofile20.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile20.TabIndex = 5
        Me.lblaudiofile20.Text = "Audio File"
        '
        'lblmobile20
        '
        Me.lblmobile20.AutoSize = True
        Me.lblmobile20.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile20.Name = "lblmobile20"
        Me.lblmobile20.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile20.TabIndex = 4
        Me.lblmobile20.Text = "Mobile No"
        '
        'lblmob20
        '
        Me.lblmob20.AutoSize = True
        Me.lblmob20.Location = New System.Drawing.Point(7, 17)
        Me.lblmob20.Name = "lblmob20"
        Me.lblmob20.Size = New System.Drawing.Size(61, 14)
        Me.lblmob20.TabIndex = 3
        Me.lblmob20.Text = "Not Mapped"
        '
        'cmdstartall2
        '
        Me.cmdstartall2.Location = New System.Drawing.Point(312, 457)
        Me.cmdstartall2.Name = "cmdstartall2"
        Me.cmdstartall2.Size = New System.Drawing.Size(96, 24)
        Me.cmdstartall2.TabIndex = 11
        Me.cmdstartall2.Text = "Start All"
        Me.cmdstartall2.UseVisualStyleBackColor = True
        '
        'cmdstopall2
        '
        Me.cmdstopall2.Enabled = False
        Me.cmdstopall2.Location = New System.Drawing.Point(461, 457)
        Me.cmdstopall2.Name = "cmdstopall2"
        Me.cmdstopall2.Size = New System.Drawing.Size(94, 24)
        Me.cmdstopall2.TabIndex = 12
        Me.cmdstopall2.Text = "Stop All"
        Me.cmdstopall2.UseVisualStyleBackColor = True
        '
        'cmdclear2
        '
        Me.cmdclear2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdclear2.ForeColor = System.Drawing.Color.Firebrick
        Me.cmdclear2.Location = New System.Drawing.Point(776, 460)
        Me.cmdclear2.Name = "cmdclear2"
        Me.cmdclear2.Size = New System.Drawing.Size(76, 21)
        Me.cmdclear2.TabIndex = 13
        Me.cmdclear2.Text = "Clear Log"
        Me.cmdclear2.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPage14)
        Me.TabControl3.Controls.Add(Me.TabPage15)
        Me.TabControl3.Controls.Add(Me.TabPage16)
        Me.TabControl3.Controls.Add(Me.TabPage17)
        Me.TabControl3.Controls.Add(Me.TabPage18)
        Me.TabControl3.Controls.Add(Me.TabPage19)
        Me.TabControl3.Controls.Add(Me.TabPage20)
        Me.TabControl3.Controls.Add(Me.TabPage21)
        Me.TabControl3.Controls.Add(Me.TabPage22)
        Me.TabControl3.Controls.Add(Me.TabPage23)
        Me.TabControl3.Location = New System.Drawing.Point(7, 483)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(849, 149)
        Me.TabControl3.TabIndex = 14
        '
        'TabPage14
        '
        Me.TabPage14.Controls.Add(Me.txtlog11)
        Me.TabPage14.Location = New System.Drawing.Point(4, 23)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(841, 122)
        Me.TabPage14.TabIndex = 0
        Me.TabPage14.Text = "Channel11"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'txtlog11
        '
        Me.txtlog11.Location = New System.Drawing.Point(3, 6)
        Me.txtlog11.Multiline = True
        Me.txtlog11.Name = "txtlog11"
        Me.txtlog11.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog11.Size = New System.Drawing.Size(832, 110)
        Me.txtlog11.TabIndex = 0
        '
        'TabPage15
        '
        Me.TabPage15.Controls.Add(Me.txtlog12)
        Me.TabPage15.Location = New System.Drawing.Point(4, 23)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(841, 122)
        Me.TabPage15.TabIndex = 1
        Me.TabPage15.Text = "Channel12"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'txtlog12
        '
        Me.txtlog12.Location = New System.Drawing.Point(3, 6)
        Me.txtlog12.Multiline = True
        Me.txtlog12.Name = "txtlog12"
        Me.txtlog12.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog12.Size = New System.Drawing.Size(832, 110)
        Me.txtlog12.TabIndex = 0
        '
        'TabPage16
        '
        Me.TabPage16.Controls.Add(Me.txtlog13)
        Me.TabPage16.Location = New System.Drawing.Point(4, 23)
        Me.TabPage16.Name = "TabPage16"
        Me.TabPage16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage16.Size = New System.Drawing.Size(841, 122)
        Me.TabPage16.TabIndex = 2
        Me.TabPage16.Text = "Channel13"
        Me.TabPage16.UseVisualStyleBackColor = True
        '
        'txtlog13
        '
        Me.txtlog13.Location = New System.Drawing.Point(3, 6)
        Me.txtlog13.Multiline = True
        Me.txtlog13.Name = "txtlog13"
        Me.txtlog13.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog13.Size = New System.Drawing.Size(832, 110)
        Me.txtlog13.TabIndex = 0
        '
        'TabPage17
        '
        Me.TabPage17.Controls.Add(Me.txtlog14)
        Me.TabPage17.Location = New System.Drawing.Point(4, 23)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage17.Size = New System.Drawing.Size(841, 122)
        Me.TabPage17.TabIndex = 3
        Me.TabPage17.Text = "Channel14"
        Me.TabPage17.UseVisualStyleBackColor = True
        '
        'txtlog14
        '
        Me.txtlog14.Location = New System.Drawing.Point(3, 6)
        Me.txtlog14.Multiline = True
        Me.txtlog14.Name = "txtlog14"
        Me.txtlog14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog14.Size = New System.Drawing.Size(832, 110)
        Me.txtlog14.TabIndex = 0
        '
        'TabPage18
        '
        Me.TabPage18.Controls.Add(Me.txtlog15)
        Me.TabPage18.Location = New System.Drawing.Point(4, 23)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage18.Size = New System.Drawing.Size(841, 122)
        Me.TabPage18.TabIndex = 4
        Me.TabPage18.Text = "Channel15"
        Me.TabPage18.UseVisualStyleBackColor = True
        '
        'txtlog15
        '
        Me.txtlog15.Location = New System.Drawing.Point(3, 6)
        Me.txtlog15.Multiline = True
        Me.txtlog15.Name = "txtlog15"
        Me.txtlog15.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog15.Size = New System.Drawing.Size(832, 110)
        Me.txtlog15.TabIndex = 0
        '
        'TabPage19
        '
        Me.TabPage19.Controls.Add(Me.txtlog16)
        Me.TabPage19.Location = New System.Drawing.Point(4, 23)
        Me.TabPage19.Name = "TabPage19"
        Me.TabPage19.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage19.Size = New System.Drawing.Size(841, 122)
        Me.TabPage19.TabIndex = 5
        Me.TabPage19.Text = "Channel16"
        Me.TabPage19.UseVisualStyleBackColor = True
        '
        'txtlog16
        '
        Me.txtlog16.Location = New System.Drawing.Point(3, 6)
        Me.txtlog16.Multiline = True
        Me.txtlog16.Name = "txtlog16"
        Me.txtlog16.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog16.Size = New System.Drawing.Size(832, 110)
        Me.txtlog16.TabIndex = 0
        '
        'TabPage20
        '
        Me.TabPage20.Controls.Add(Me.txtlog17)
        Me.TabPage20.Location = New System.Drawing.Point(4, 23)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(841, 122)
        Me.TabPage20.TabIndex = 6
        Me.TabPage20.Text = "Channel17"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'txtlog17
        '
        Me.txtlog17.Location = New System.Drawing.Point(3, 6)
        Me.txtlog17.Multiline = True
        Me.txtlog17.Name = "txtlog17"
        Me.txtlog17.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog17.Size = New System.Drawing.Size(832, 110)
        Me.txtlog17.TabIndex = 0
        '
        'TabPage21
        '
        Me.TabPage21.Controls.Add(Me.txtlog18)
        Me.TabPage21.Location = New System.Drawing.Point(4, 23)
        Me.TabPage21.Name = "TabPage21"
        Me.TabPage21.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage21.Size = New System.Drawing.Size(841, 122)
        Me.TabPage21.TabIndex = 7
        Me.TabPage21.Text = "Channel18"
        Me.TabPage21.UseVisualStyleBackColor = True
        '
        'txtlog18
        '
        Me.txtlog18.Location = New System.Drawing.Point(3, 6)
        Me.txtlog18.Multiline = True
        Me.txtlog18.Name = "txtlog18"
        Me.txtlog18.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog18.Size = New System.Drawing.Size(832, 110)
        Me.txtlog18.TabIndex = 0
        '
        'TabPage22
        '
        Me.TabPage22.Controls.Add(Me.txtlog19)
        Me.TabPage22.Location = New System.Drawing.Point(4, 23)
        Me.TabPage22.Name = "TabPage22"
        Me.TabPage22.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage22.Size = New System.Drawing.Size(841, 122)
        Me.TabPage22.TabIndex = 8
        Me.TabPage22.Text = "Channel19"
        Me.TabPage22.UseVisualStyleBackColor = True
        '
        'txtlog19
        '
        Me.txtlog19.Location = New System.Drawing.Point(3, 6)
        Me.txtlog19.Multiline = True
        Me.txtlog19.Name = "txtlog19"
        Me.txtlog19.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog19.Size = New System.Drawing.Size(832, 110)
        Me.txtlog19.TabIndex = 0
        '
        'TabPage23
        '
        Me.TabPage23.Controls.Add(Me.txtlog20)
        Me.TabPage23.Location = New System.Drawing.Point(4, 23)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(841, 122)
        Me.TabPage23.TabIndex = 9
        Me.TabPage23.Text = "Channel20"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'txtlog20
        '
        Me.txtlog20.Location = New System.Drawing.Point(3, 6)
        Me.txtlog20.Multiline = True
        Me.txtlog20.Name = "txtlog20"
        Me.txtlog20.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog20.Size = New System.Drawing.Size(832, 110)
        Me.txtlog20.TabIndex = 0
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.GroupBox31)
        Me.TabPage13.Controls.Add(Me.GroupBox32)
        Me.TabPage13.Controls.Add(Me.GroupBox33)
        Me.TabPage13.Controls.Add(Me.GroupBox34)
        Me.TabPage13.Controls.Add(Me.GroupBox35)
        Me.TabPage13.Controls.Add(Me.GroupBox36)
        Me.TabPage13.Controls.Add(Me.GroupBox37)
        Me.TabPage13.Controls.Add(Me.GroupBox38)
        Me.TabPage13.Controls.Add(Me.GroupBox39)
        Me.TabPage13.Controls.Add(Me.GroupBox40)
        Me.TabPage13.Controls.Add(Me.cmdstartall3)
        Me.TabPage13.Controls.Add(Me.cmdstopall3)
        Me.TabPage13.Controls.Add(Me.cmdclear3)
        Me.TabPage13.Controls.Add(Me.TabControl5)
        Me.TabPage13.Location = New System.Drawing.Point(4, 23)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(1020, 719)
        Me.TabPage13.TabIndex = 2
        Me.TabPage13.Text = "Channel 21-30"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.PBSignal21)
        Me.GroupBox31.Controls.Add(Me.cmbvol21)
        Me.GroupBox31.Controls.Add(Me.Label331)
        Me.GroupBox31.Controls.Add(Me.cmdstop21)
        Me.GroupBox31.Controls.Add(Me.cmdstart21)
        Me.GroupBox31.Controls.Add(Me.lblduration21)
        Me.GroupBox31.Controls.Add(Me.lblstatus21)
        Me.GroupBox31.Controls.Add(Me.lblaudiofile21)
        Me.GroupBox31.Controls.Add(Me.lblmobile21)
        Me.GroupBox31.Controls.Add(Me.lblmob21)
        Me.GroupBox31.Location = New System.Drawing.Point(7, 4)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox31.TabIndex = 0
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Channel21"
        '
        'PBSignal21
        '
        Me.PBSignal21.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal21.Name = "PBSignal21"
        Me.PBSignal21.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal21.TabIndex = 31
        Me.PBSignal21.TabStop = False
        '
        'cmbvol21
        '
        Me.cmbvol21.FormattingEnabled = True
        Me.cmbvol21.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol21.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol21.Name = "cmbvol21"
        Me.cmbvol21.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol21.TabIndex = 11
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Location = New System.Drawing.Point(7, 170)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(53, 14)
        Me.Label331.TabIndex = 10
        Me.Label331.Text = "Volume"
        '
        'cmdstop21
        '
        Me.cmdstop21.Enabled = False
        Me.cmdstop21.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop21.Name = "cmdstop21"
        Me.cmdstop21.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop21.TabIndex = 9
        Me.cmdstop21.Text = "Stop"
        Me.cmdstop21.UseVisualStyleBackColor = True
        '
        'cmdstart21
        '
        Me.cmdstart21.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart21.Name = "cmdstart21"
        Me.cmdstart21.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart21.TabIndex = 8
        Me.cmdstart21.Text = "Start"
        Me.cmdstart21.UseVisualStyleBackColor = True
        '
        'lblduration21
        '
        Me.lblduration21.AutoSize = True
        Me.lblduration21.Location = New System.Drawing.Point(7, 143)
        Me.lblduration21.Name = "lblduration21"
        Me.lblduration21.Size = New System.Drawing.Size(61, 14)
        Me.lblduration21.TabIndex = 7
        Me.lblduration21.Text = "Duration"
        '
        'lblstatus21
        '
        Me.lblstatus21.AutoSize = True
        Me.lblstatus21.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus21.Name = "lblstatus21"
        Me.lblstatus21.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus21.TabIndex = 6
        Me.lblstatus21.Text = "Status"
        '
        'lblaudiofile21
        '
        Me.lblaudiofile21.AutoSize = True
        Me.lblaudiofile21.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile21.Name = "lblaudiofile21"
        Me.lblaudiofile21.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile21.TabIndex = 5
        Me.lblaudiofile21.Text = "Audio File"
        '
        'lblmobile21
        '
        Me.lblmobile21.AutoSize = True
        Me.lblmobile21.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile21.Name = "lblmobile21"
        Me.lblmobile21.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile21.TabIndex = 4
        Me.lblmobile21.Text = "Mobile No"
        '
        'lblmob21
        '
        Me.lblmob21.AutoSize = True
        Me.lblmob21.Location = New System.Drawing.Point(7, 17)
        Me.lblmob21.Name = "lblmob21"
        Me.lblmob21.Size = New System.Drawing.Size(61, 14)
        Me.lblmob21.TabIndex = 3
        Me.lblmob21.Text = "Not Mapped"
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.PBSignal22)
        Me.GroupBox32.Controls.Add(Me.cmbvol22)
        Me.GroupBox32.Controls.Add(Me.Label339)
        Me.GroupBox32.Controls.Add(Me.cmdstop22)
        Me.GroupBox32.Controls.Add(Me.cmdstart22)
        Me.GroupBox32.Controls.Add(Me.lblduration22)
        Me.GroupBox32.Controls.Add(Me.lblstatus22)
        Me.GroupBox32.Controls.Add(Me.lblaudiofile22)
        Me.GroupBox32.Controls.Add(Me.lblmobile22)
        Me.GroupBox32.Controls.Add(Me.lblmob22)
        Me.GroupBox32.Location = New System.Drawing.Point(178, 4)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox32.TabIndex = 1
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Channel22"
        '
        'PBSignal22
        '
        Me.PBSignal22.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal22.Name = "PBSignal22"
        Me.PBSignal22.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal22.TabIndex = 31
        Me.PBSignal22.TabStop = False
        '
        'cmbvol22
        '
        Me.cmbvol22.FormattingEnabled = True
        Me.cmbvol22.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol22.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol22.Name = "cmbvol22"
        Me.cmbvol22.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol22.TabIndex = 11
        '
        'Label339
        '
        Me.Label339.AutoSize = True
        Me.Label339.Location = New System.Drawing.Point(7, 170)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(53, 14)
        Me.Label339.TabIndex = 10
        Me.Label339.Text = "Volume"
        '
        'cmdstop22
        '
        Me.cmdstop22.Enabled = False
        Me.cmdstop22.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop22.Name = "cmdstop22"
        Me.cmdstop22.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop22.TabIndex = 9
        Me.cmdstop22.Text = "Stop"
        Me.cmdstop22.UseVisualStyleBackColor = True
        '
        'cmdstart22
        '
        Me.cmdstart22.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart22.Name = "cmdstart22"
        Me.cmdstart22.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart22.TabIndex = 8
        Me.cmdstart22.Text = "Start"
        Me.cmdstart22.UseVisualStyleBackColor = True
        '
        'lblduration22
        '
        Me.lblduration22.AutoSize = True
        Me.lblduration22.Location = New System.Drawing.Point(7, 143)
        Me.lblduration22.Name = "lblduration22"
        Me.lblduration22.Size = New System.Drawing.Size(61, 14)
        Me.lblduration22.TabIndex = 7
        Me.lblduration22.Text = "Duration"
        '
        'lblstatus22
        '
        Me.lblstatus22.AutoSize = True
        Me.lblstatus22.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus22.Name = "lblstatus22"
        Me.lblstatus22.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus22.TabIndex = 6
        Me.lblstatus22.Text = "Status"
        '
        'lblaudiofile22
        '
        Me.lblaudiofile22.AutoSize = True
        Me.lblaudiofile22.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile22.Name = "lblaudiofile22"
        Me.lblaudiofile22.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile22.TabIndex = 5
        Me.lblaudiofile22.Text = "Audio File"
        '
        'lblmobile22
        '
        Me.lblmobile22.AutoSize = True
        Me.lblmobile22.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile22.Name = "lblmobile22"
        Me.lblmobile22.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile22.TabIndex = 4
        Me.lblmobile22.Text = "Mobile No"
        '
        'lblmob22
        '
        Me.lblmob22.AutoSize = True
        Me.lblmob22.Location = New System.Drawing.Point(7, 17)
        Me.lblmob22.Name = "lblmob22"
        Me.lblmob22.Size = New System.Drawing.Size(61, 14)
        Me.lblmob22.TabIndex = 3
        Me.lblmob22.Text = "Not Mapped"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.PBSignal23)
        Me.GroupBox33.Controls.Add(Me.cmbvol23)
        Me.GroupBox33.Controls.Add(Me.Label347)
        Me.GroupBox33.Controls.Add(Me.cmdstop23)
        Me.GroupBox33.Controls.Add(Me.cmdstart23)
        Me.GroupBox33.Controls.Add(Me.lblduration23)
        Me.GroupBox33.Controls.Add(Me.lblstatus23)
        Me.GroupBox33.Controls.Add(Me.lblaudiofile23)
        Me.GroupBox33.Controls.Add(Me.lblmobile23)
        Me.GroupBox33.Controls.Add(Me.lblmob23)
        Me.GroupBox33.Location = New System.Drawing.Point(349, 4)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox33.TabIndex = 2
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "Channel23"
        '
        'PBSignal23
        '
        Me.PBSignal23.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal23.Name = "PBSignal23"
        Me.PBSignal23.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal23.TabIndex = 31
        Me.PBSignal23.TabStop = False
        '
        'cmbvol23
        '
        Me.cmbvol23.FormattingEnabled = True
        Me.cmbvol23.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol23.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol23.Name = "cmbvol23"
        Me.cmbvol23.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol23.TabIndex = 11
        '
        'Label347
        '
        Me.Label347.AutoSize = True
        Me.Label347.Location = New System.Drawing.Point(7, 170)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(53, 14)
        Me.Label347.TabIndex = 10
        Me.Label347.Text = "Volume"
        '
        'cmdstop23
        '
        Me.cmdstop23.Enabled = False
        Me.cmdstop23.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop23.Name = "cmdstop23"
        Me.cmdstop23.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop23.TabIndex = 9
        Me.cmdstop23.Text = "Stop"
        Me.cmdstop23.UseVisualStyleBackColor = True
        '
        'cmdstart23
        '
        Me.cmdstart23.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart23.Name = "cmdstart23"
        Me.cmdstart23.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart23.TabIndex = 8
        Me.cmdstart23.Text = "Start"
        Me.cmdstart23.UseVisualStyleBackColor = True
        '
        'lblduration23
        '
        Me.lblduration23.AutoSize = True
        Me.lblduration23.Location = New System.Drawing.Point(7, 143)
        Me.lblduration23.Name = "lblduration23"
        Me.lblduration23.Size = New System.Drawing.Size(61, 14)
        Me.lblduration23.TabIndex = 7
        Me.lblduration23.Text = "Duration"
        '
        'lblstatus23
        '
        Me.lblstatus23.AutoSize = True
        Me.lblstatus23.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus23.Name = "lblstatus23"
        Me.lblstatus23.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus23.TabIndex = 6
        Me.lblstatus23.Text = "Status"
        '
        'lblaudiofile23
        '
        Me.lblaudiofile23.AutoSize = True
        Me.lblaudiofile23.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile23.Name = "lblaudiofile23"
        Me.lblaudiofile23.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile23.TabIndex = 5
        Me.lblaudiofile23.Text = "Audio File"
        '
        'lblmobile23
        '
        Me.lblmobile23.AutoSize = True
        Me.lblmobile23.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile23.Name = "lblmobile23"
        Me.lblmobile23.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile23.TabIndex = 4
        Me.lblmobile23.Text = "Mobile No"
        '
        'lblmob23
        '
        Me.lblmob23.AutoSize = True
        Me.lblmob23.Location = New System.Drawing.Point(7, 17)
        Me.lblmob23.Name = "lblmob23"
        Me.lblmob23.Size = New System.Drawing.Size(61, 14)
        Me.lblmob23.TabIndex = 3
        Me.lblmob23.Text = "Not Mapped"
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.PBSignal24)
        Me.GroupBox34.Controls.Add(Me.cmbvol24)
        Me.GroupBox34.Controls.Add(Me.Label355)
        Me.GroupBox34.Controls.Add(Me.cmdstop24)
        Me.GroupBox34.Controls.Add(Me.cmdstart24)
        Me.GroupBox34.Controls.Add(Me.lblduration24)
        Me.GroupBox34.Controls.Add(Me.lblstatus24)
        Me.GroupBox34.Controls.Add(Me.lblaudiofile24)
        Me.GroupBox34.Controls.Add(Me.lblmobile24)
        Me.GroupBox34.Controls.Add(Me.lblmob24)
        Me.GroupBox34.Location = New System.Drawing.Point(520, 4)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox34.TabIndex = 3
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "Channel24"
        '
        'PBSignal24
        '
        Me.PBSignal24.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal24.Name = "PBSignal24"
        Me.PBSignal24.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal24.TabIndex = 31
        Me.PBSignal24.TabStop = False
        '
        'cmbvol24
        '
        Me.cmbvol24.FormattingEnabled = True
        Me.cmbvol24.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol24.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol24.Name = "cmbvol24"
        Me.cmbvol24.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol24.TabIndex = 11
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.Location = New System.Drawing.Point(7, 170)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(53, 14)
        Me.Label355.TabIndex = 10
        Me.Label355.Text = "Volume"
        '
        'cmdstop24
        '
        Me.cmdstop24.Enabled = False
        Me.cmdstop24.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop24.Name = "cmdstop24"
        Me.cmdstop24.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop24.TabIndex = 9
        Me.cmdstop24.Text = "Stop"
        Me.cmdstop24.UseVisualStyleBackColor = True
        '
        'cmdstart24
        '
        Me.cmdstart24.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart24.Name = "cmdstart24"
        Me.cmdstart24.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart24.TabIndex = 8
        Me.cmdstart24.Text = "Start"
        Me.cmdstart24.UseVisualStyleBackColor = True
        '
        'lblduration24
        '
        Me.lblduration24.AutoSize = True
        Me.lblduration24.Location = New System.Drawing.Point(7, 143)
        Me.lblduration24.Name = "lblduration24"
        Me.lblduration24.Size = New System.Drawing.Size(61, 14)
        Me.lblduration24.TabIndex = 7
        Me.lblduration24.Text = "Duration"
        '
        'lblstatus24
        '
        Me.lblstatus24.AutoSize = True
        Me.lblstatus24.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus24.Name = "lblstatus24"
        Me.lblstatus24.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus24.TabIndex = 6
        Me.lblstatus24.Text = "Status"
        '
        'lblaudiofile24
        '
        Me.lblaudiofile24.AutoSize = True
        Me.lblaudiofile24.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile24.Name = "lblaudiofile24"
        Me.lblaudiofile24.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile24.TabIndex = 5
        Me.lblaudiofile24.Text = "Audio File"
        '
        'lblmobile24
        '
        Me.lblmobile24.AutoSize = True
        Me.lblmobile24.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile24.Name = "lblmobile24"
        Me.lblmobile24.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile24.TabIndex = 4
        Me.lblmobile24.Text = "Mobile No"
        '
        'lblmob24
        '
        Me.lblmob24.AutoSize = True
        Me.lblmob24.Location = New System.Drawing.Point(7, 17)
        Me.lblmob24.Name = "lblmob24"
        Me.lblmob24.Size = New System.Drawing.Size(61, 14)
        Me.lblmob24.TabIndex = 3
        Me.lblmob24.Text = "Not Mapped"
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.PBSignal25)
        Me.GroupBox35.Controls.Add(Me.cmbvol25)
        Me.GroupBox35.Controls.Add(Me.Label363)
        Me.GroupBox35.Controls.Add(Me.cmdstop25)
        Me.GroupBox35.Controls.Add(Me.cmdstart25)
        Me.GroupBox35.Controls.Add(Me.lblduration25)
        Me.GroupBox35.Controls.Add(Me.lblstatus25)
        Me.GroupBox35.Controls.Add(Me.lblaudiofile25)
        Me.GroupBox35.Controls.Add(Me.lblmobile25)
        Me.GroupBox35.Controls.Add(Me.lblmob25)
        Me.GroupBox35.Location = New System.Drawing.Point(691, 4)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox35.TabIndex = 4
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Channel25"
        '
        'PBSignal25
        '
        Me.PBSignal25.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal25.Name = "PBSignal25"
        Me.PBSignal25.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal25.TabIndex = 31
        Me.PBSignal25.TabStop = False
        '
        'cmbvol25
        '
        Me.cmbvol25.FormattingEnabled = True
        Me.cmbvol25.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol25.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol25.Name = "cmbvol25"
        Me.cmbvol25.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol25.TabIndex = 11
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Location = New System.Drawing.Point(7, 170)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(53, 14)
        Me.Label363.TabIndex = 10
        Me.Label363.Text = "Volume"
        '
        'cmdstop25
        '
        Me.cmdstop25.Enabled = False
        Me.cmdstop25.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop25.Name = "cmdstop25"
        Me.cmdstop25.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop25.TabIndex = 9
        Me.cmdstop25.Text = "Stop"
        Me.cmdstop25.UseVisualStyleBackColor = True
        '
        'cmdstart25
        '
        Me.cmdstart25.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart25.Name = "cmdstart25"
        Me.cmdstart25.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart25.TabIndex = 8
        Me.cmdstart25.Text = "Start"
        Me.cmdstart25.UseVisualStyleBackColor = True
        '
        'lblduration25
        '
        Me.lblduration25.AutoSize = True
        Me.lblduration25.Location = New System.Drawing.Point(7, 143)
        Me.lblduration25.Name = "lblduration25"
        Me.lblduration25.Size = New System.Drawing.Size(61, 14)
        Me.lblduration25.TabIndex = 7
        Me.lblduration25.Text = "Duration"
        '
        'lblstatus25
        '
        Me.lblstatus25.AutoSize = True
        Me.lblstatus25.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus25.Name = "lblstatus25"
        Me.lblstatus25.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus25.TabIndex = 6
        Me.lblstatus25.Text = "Status"
        '
        'lblaudiofile25
        '
        Me.lblaudiofile25.AutoSize = True
        Me.lblaudiofile25.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile25.Name = "lblaudiofile25"
        Me.lblaudiofile25.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile25.TabIndex = 5
        Me.lblaudiofile25.Text = "Audio File"
        '
        'lblmobile25
        '
        Me.lblmobile25.AutoSize = True
        Me.lblmobile25.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile25.Name = "lblmobile25"
        Me.lblmobile25.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile25.TabIndex = 4
        Me.lblmobile25.Text = "Mobile No"
        '
        'lblmob25
        '
        Me.lblmob25.AutoSize = True
        Me.lblmob25.Location = New System.Drawing.Point(7, 17)
        Me.lblmob25.Name = "lblmob25"
        Me.lblmob25.Size = New System.Drawing.Size(61, 14)
        Me.lblmob25.TabIndex = 3
        Me.lblmob25.Text = "Not Mapped"
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.PBSignal26)
        Me.GroupBox36.Controls.Add(Me.cmbvol26)
        Me.GroupBox36.Controls.Add(Me.Label371)
        Me.GroupBox36.Controls.Add(Me.cmdstop26)
        Me.GroupBox36.Controls.Add(Me.cmdstart26)
        Me.GroupBox36.Controls.Add(Me.lblduration26)
        Me.GroupBox36.Controls.Add(Me.lblstatus26)
        Me.GroupBox36.Controls.Add(Me.lblaudiofile26)
        Me.GroupBox36.Controls.Add(Me.lblmobile26)
        Me.GroupBox36.Controls.Add(Me.lblmob26)
        Me.GroupBox36.Location = New System.Drawing.Point(7, 231)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox36.TabIndex = 5
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Channel26"
        '
        'PBSignal26
        '
        Me.PBSignal26.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal26.Name = "PBSignal26"
        Me.PBSignal26.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal26.TabIndex = 31
        Me.PBSignal26.TabStop = False
        '
        'cmbvol26
        '
        Me.cmbvol26.FormattingEnabled = True
        Me.cmbvol26.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol26.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol26.Name = "cmbvol26"
        Me.cmbvol26.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol26.TabIndex = 11
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.Location = New System.Drawing.Point(7, 170)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(53, 14)
        Me.Label371.TabIndex = 10
        Me.Label371.Text = "Volume"
        '
        'cmdstop26
        '
        Me.cmdstop26.Enabled = False
        Me.cmdstop26.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop26.Name = "cmdstop26"
        Me.cmdstop26.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop26.TabIndex = 9
        Me.cmdstop26.Text = "Stop"
        Me.cmdstop26.UseVisualStyleBackColor = True
        '
        'cmdstart26
        '
        Me.cmdstart26.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart26.Name = "cmdstart26"
        Me.cmdstart26.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart26.TabIndex = 8
        Me.cmdstart26.Text = "Start"
        Me.cmdstart26.UseVisualStyleBackColor = True
        '
        'lblduration26
        '
        Me.lblduration26.AutoSize = True
        Me.lblduration26.Location = New System.Drawing.Point(7, 143)
        Me.lblduration26.Name = "lblduration26"
        Me.lblduration26.Size = New System.Drawing.Size(61, 14)
        Me.lblduration26.TabIndex = 7
        Me.lblduration26.Text = "Duration"
        '
        'lblstatus26
        '
        Me.lblstatus26.AutoSize = True
        Me.lblstatus26.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus26.Name = "lblstatus26"
        Me.lblstatus26.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus26.TabIndex = 6
        Me.lblstatus26.Text = "Status"
        '
        'lblaudiofile26
        '
        Me.lblaudiofile26.AutoSize = True
        Me.lblaudiofile26.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile26.Name = "lblaudiofile26"
        Me.lblaudiofile26.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile26.TabIndex = 5
        Me.lblaudiofile26.Text = "Audio File"
        '
        'lblmobile26
        '
        Me.lblmobile26.AutoSize = True
        Me.lblmobile26.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile26.Name = "lblmobile26"
        Me.lblmobile26.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile26.TabIndex = 4
        Me.lblmobile26.Text = "Mobile No"
        '
        'lblmob26
        '
        Me.lblmob26.AutoSize = True
        Me.lblmob26.Location = New System.Drawing.Point(7, 17)
        Me.lblmob26.Name = "lblmob26"
        Me.lblmob26.Size = New System.Drawing.Size(61, 14)
        Me.lblmob26.TabIndex = 3
        Me.lblmob26.Text = "Not Mapped"
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.PBSignal27)
        Me.GroupBox37.Controls.Add(Me.cmbvol27)
        Me.GroupBox37.Controls.Add(Me.Label379)
        Me.GroupBox37.Controls.Add(Me.cmdstop27)
        Me.GroupBox37.Controls.Add(Me.cmdstart27)
        Me.GroupBox37.Controls.Add(Me.lblduration27)
        Me.GroupBox37.Controls.Add(Me.lblstatus27)
        Me.GroupBox37.Controls.Add(Me.lblaudiofile27)
        Me.GroupBox37.Controls.Add(Me.lblmobile27)
        Me.GroupBox37.Controls.Add(Me.lblmob27)
        Me.GroupBox37.Location = New System.Drawing.Point(178, 231)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox37.TabIndex = 6
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "Channel27"
        '
        'PBSignal27
        '
        Me.PBSignal27.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal27.Name = "PBSignal27"
        Me.PBSignal27.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal27.TabIndex = 31
        Me.PBSignal27.TabStop = False
        '
        'cmbvol27
        '
        Me.cmbvol27.FormattingEnabled = True
        Me.cmbvol27.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol27.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol27.Name = "cmbvol27"
        Me.cmbvol27.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol27.TabIndex = 11
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Location = New System.Drawing.Point(7, 170)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(53, 14)
        Me.Label379.TabIndex = 10
        Me.Label379.Text = "Volume"
        '
        'cmdstop27
        '
        Me.cmdstop27.Enabled = False
        Me.cmdstop27.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop27.Name = "cmdstop27"
        Me.cmdstop27.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop27.TabIndex = 9
        Me.cmdstop27.Text = "Stop"
        Me.cmdstop27.UseVisualStyleBackColor = True
        '
        'cmdstart27
        '
        Me.cmdstart27.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart27.Name = "cmdstart27"
        Me.cmdstart27.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart27.TabIndex = 8
        Me.cmdstart27.Text = "Start"
        Me.cmdstart27.UseVisualStyleBackColor = True
        '
        'lblduration27
        '
        Me.lblduration27.AutoSize = True
        Me.lblduration27.Location = New System.Drawing.Point(7, 143)
        Me.lblduration27.Name = "lblduration27"
        Me.lblduration27.Size = New System.Drawing.Size(61, 14)
        Me.lblduration27.TabIndex = 7
        Me.lblduration27.Text = "Duration"
        '
        'lblstatus27
        '
        Me.lblstatus27.AutoSize = True
        Me.lblstatus27.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus27.Name = "lblstatus27"
        Me.lblstatus27.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus27.TabIndex = 6
        Me.lblstatus27.Text = "Status"
        '
        'lblaudiofile27
        '
        Me.lblaudiofile27.AutoSize = True
        Me.lblaudiofile27.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile27.Name = "lblaudiofile27"
        Me.lblaudiofile27.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile27.TabIndex = 5
        Me.lblaudiofile27.Text = "Audio File"
        '
        'lblmobile27
        '
        Me.lblmobile27.AutoSize = True
        Me.lblmobile27.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile27.Name = "lblmobile27"
        Me.lblmobile27.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile27.TabIndex = 4
        Me.lblmobile27.Text = "Mobile No"
        '
        'lblmob27
        '
        Me.lblmob27.AutoSize = True
        Me.lblmob27.Location = New System.Drawing.Point(7, 17)
        Me.lblmob27.Name = "lblmob27"
        Me.lblmob27.Size = New System.Drawing.Size(61, 14)
        Me.lblmob27.TabIndex = 3
        Me.lblmob27.Text = "Not Mapped"
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.PBSignal28)
        Me.GroupBox38.Controls.Add(Me.cmbvol28)
        Me.GroupBox38.Controls.Add(Me.Label387)
        Me.GroupBox38.Controls.Add(Me.cmdstop28)
        Me.GroupBox38.Controls.Add(Me.cmdstart28)
        Me.GroupBox38.Controls.Add(Me.lblduration28)
        Me.GroupBox38.Controls.Add(Me.lblstatus28)
        Me.GroupBox38.Controls.Add(Me.lblaudiofile28)
        Me.GroupBox38.Controls.Add(Me.lblmobile28)
        Me.GroupBox38.Controls.Add(Me.lblmob28)
        Me.GroupBox38.Location = New System.Drawing.Point(349, 231)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox38.TabIndex = 7
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Channel28"
        '
        'PBSignal28
        '
        Me.PBSignal28.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal28.Name = "PBSignal28"
        Me.PBSignal28.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal28.TabIndex = 31
        Me.PBSignal28.TabStop = False
        '
        'cmbvol28
        '
        Me.cmbvol28.FormattingEnabled = True
        Me.cmbvol28.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol28.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol28.Name = "cmbvol28"
        Me.cmbvol28.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol28.TabIndex = 11
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Location = New System.Drawing.Point(7, 170)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(53, 14)
        Me.Label387.TabIndex = 10
        Me.Label387.Text = "Volume"
        '
        'cmdstop28
        '
        Me.cmdstop28.Enabled = False
        Me.cmdstop28.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop28.Name = "cmdstop28"
        Me.cmdstop28.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop28.TabIndex = 9
        Me.cmdstop28.Text = "Stop"
        Me.cmdstop28.UseVisualStyleBackColor = True
        '
        'cmdstart28
        '
        Me.cmdstart28.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart28.Name = "cmdstart28"
        Me.cmdstart28.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart28.TabIndex = 8
        Me.cmdstart28.Text = "Start"
        Me.cmdstart28.UseVisualStyleBackColor = True
        '
        'lblduration28
        '
        Me.lblduration28.AutoSize = True
        Me.lblduration28.Location = New System.Drawing.Point(7, 143)
        Me.lblduration28.Name = "lblduration28"
        Me.lblduration28.Size = New System.Drawing.Size(61, 14)
        Me.lblduration28.TabIndex = 7
        Me.lblduration28.Text = "Duration"
        '
        'lblstatus28
        '
        Me.lblstatus28.AutoSize = True
        Me.lblstatus28.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus28.Name = "lblstatus28"
        Me.lblstatus28.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus28.TabIndex = 6
        Me.lblstatus28.Text = "Status"
        '
        'lblaudiofile28
        '
        Me.lblaudiofile28.AutoSize = True
        Me.lblaudiofile28.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile28.Name = "lblaudiofile28"
        Me.lblaudiofile28.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile28.TabIndex = 5
        Me.lblaudiofile28.Text = "Audio File"
        '
        'lblmobile28
        '
        Me.lblmobile28.AutoSize = True
        Me.lblmobile28.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile28.Name = "lblmobile28"
        Me.lblmobile28.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile28.TabIndex = 4
        Me.lblmobile28.Text = "Mobile No"
        '
        'lblmob28
        '
        Me.lblmob28.AutoSize = True
        Me.lblmob28.Location = New System.Drawing.Point(7, 17)
        Me.lblmob28.Name = "lblmob28"
        Me.lblmob28.Size = New System.Drawing.Size(61, 14)
        Me.lblmob28.TabIndex = 3
        Me.lblmob28.Text = "Not Mapped"
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.PBSignal29)
        Me.GroupBox39.Controls.Add(Me.cmbvol29)
        Me.GroupBox39.Controls.Add(Me.Label395)
        Me.GroupBox39.Controls.Add(Me.cmdstop29)
        Me.GroupBox39.Controls.Add(Me.cmdstart29)
        Me.GroupBox39.Controls.Add(Me.lblduration29)
        Me.GroupBox39.Controls.Add(Me.lblstatus29)
        Me.GroupBox39.Controls.Add(Me.lblaudiofile29)
        Me.GroupBox39.Controls.Add(Me.lblmobile29)
        Me.GroupBox39.Controls.Add(Me.lblmob29)
        Me.GroupBox39.Location = New System.Drawing.Point(520, 231)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox39.TabIndex = 8
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Channel29"
        '
        'PBSignal29
        '
        Me.PBSignal29.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal29.Name = "PBSignal29"
        Me.PBSignal29.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal29.TabIndex = 31
        Me.PBSignal29.TabStop = False
        '
        'cmbvol29
        '
        Me.cmbvol29.FormattingEnabled = True
        Me.cmbvol29.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol29.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol29.Name = "cmbvol29"
        Me.cmbvol29.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol29.TabIndex = 11
        '
        'Label395
        '
        Me.Label395.AutoSize = True
        Me.Label395.Location = New System.Drawing.Point(7, 170)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(53, 14)
        Me.Label395.TabIndex = 10
        Me.Label395.Text = "Volume"
        '
        'cmdstop29
        '
        Me.cmdstop29.Enabled = False
        Me.cmdstop29.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop29.Name = "cmdstop29"
        Me.cmdstop29.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop29.TabIndex = 9
        Me.cmdstop29.Text = "Stop"
        Me.cmdstop29.UseVisualStyleBackColor = True
        '
        'cmdstart29
        '
        Me.cmdstart29.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart29.Name = "cmdstart29"
        Me.cmdstart29.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart29.TabIndex = 8
        Me.cmdstart29.Text = "Start"
        Me.cmdstart29.UseVisualStyleBackColor = True
        '
        'lblduration29
        '
        Me.lblduration29.AutoSize = True
        Me.lblduration29.Location = New System.Drawing.Point(7, 143)
        Me.lblduration29.Name = "lblduration29"
        Me.lblduration29.Size = New System.Drawing.Size(61, 14)
        Me.lblduration29.TabIndex = 7
        Me.lblduration29.Text = "Duration"
        '
        'lblstatus29
        '
        Me.lblstatus29.AutoSize = True
        Me.lblstatus29.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus29.Name = "lblstatus29"
        Me.lblstatus29.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus29.TabIndex = 6
        Me.lblstatus29.Text = "Status"
        '
        'lblaudiofile29
        '
        Me.lblaudiofile29.AutoSize = True
        Me.lblaudiofile29.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile29.Name = "lblaudiofile29"
        Me.lblaudiofile29.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile29.TabIndex = 5
        Me.lblaudiofile29.Text = "Audio File"
        '
        'lblmobile29
        '
        Me.lblmobile29.AutoSize = True
        Me.lblmobile29.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile29.Name = "lblmobile29"
        Me.lblmobile29.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile29.TabIndex = 4
        Me.lblmobile29.Text = "Mobile No"
        '
        'lblmob29
        '
        Me.lblmob29.AutoSize = True
        Me.lblmob29.Location = New System.Drawing.Point(7, 17)
        Me.lblmob29.Name = "lblmob29"
        Me.lblmob29.Size = New System.Drawing.Size(61, 14)
        Me.lblmob29.TabIndex = 3
        Me.lblmob29.Text = "Not Mapped"
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.PBSignal30)
        Me.GroupBox40.Controls.Add(Me.cmbvol30)
        Me.GroupBox40.Controls.Add(Me.Label403)
        Me.GroupBox40.Controls.Add(Me.cmdstop30)
        Me.GroupBox40.Controls.Add(Me.cmdstart30)
        Me.GroupBox40.Controls.Add(Me.lblduration30)
        Me.GroupBox40.Controls.Add(Me.lblstatus30)
        Me.GroupBox40.Controls.Add(Me.lblaudiofile30)
        Me.GroupBox40.Controls.Add(Me.lblmobile30)
        Me.GroupBox40.Controls.Add(Me.lblmob30)
        Me.GroupBox40.Location = New System.Drawing.Point(691, 231)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox40.TabIndex = 9
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Channel30"
        '
        'PBSignal30
        '
        Me.PBSignal30.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal30.Name = "PBSignal30"
        Me.PBSignal30.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal30.TabIndex = 31
        Me.PBSignal30.TabStop = False
        '
        'cmbvol30
        '
        Me.cmbvol30.FormattingEnabled = True
        Me.cmbvol30.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol30.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol30.Name = "cmbvol30"
        Me.cmbvol30.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol30.TabIndex = 11
        '
        'Label403
        '
        Me.Label403.AutoSize = True
        Me.Label403.Location = New System.Drawing.Point(7, 170)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(53, 14)
        Me.Label403.TabIndex = 10
        Me.Label403.Text = "Volume"
        '
        'cmdstop30
        '
        Me.cmdstop30.Enabled = False
        Me.cmdstop30.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop30.Name = "cmdstop30"
        Me.cmdstop30.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop30.TabIndex = 9
        Me.cmdstop30.Text = "Stop"
        Me.cmdstop30.UseVisualStyleBackColor = True
        '
        'cmdstart30
        '
        Me.cmdstart30.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart30.Name = "cmdstart30"
        Me.cmdstart30.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart30.TabIndex = 8
        Me.cmdstart30.Text = "Start"
        Me.cmdstart30.UseVisualStyleBackColor = True
        '
        'lblduration30
        '
        Me.lblduration30.AutoSize = True
        Me.lblduration30.Location = New System.Drawing.Point(7, 143)
        Me.lblduration30.Name = "lblduration30"
        Me.lblduration30.Size = New System.Drawing.Size(61, 14)
        Me.lblduration30.TabIndex = 7
        Me.lblduration30.Text = "Duration"
        '
        'lblstatus30
        '
        Me.lblstatus30.AutoSize = True
        Me.lblstatus30.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus30.Name = "lblstatus30"
        Me.lblstatus30.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus30.TabIndex = 6
        Me.lblstatus30.Text = "Status"
        '
        'lblaudiofile30
        '
        Me.lblaudiofile30.AutoSize = True
        Me.lblaudiofile30.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile30.Name = "lblaudiofile30"
        Me.lblaudiofile30.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile30.TabIndex = 5
        Me.lblaudiofile30.Text = "Audio File"
        '
        'lblmobile30
        '
        Me.lblmobile30.AutoSize = True
        Me.lblmobile30.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile30.Name = "lblmobile30"
        Me.lblmobile30.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile30.TabIndex = 4
        Me.lblmobile30.Text = "Mobile No"
        '
        'lblmob30
        '
        Me.lblmob30.AutoSize = True
        Me.lblmob30.Location = New System.Drawing.Point(7, 17)
        Me.lblmob30.Name = "lblmob30"
        Me.lblmob30.Size = New System.Drawing.Size(61, 14)
        Me.lblmob30.TabIndex = 3
        Me.lblmob30.Text = "Not Mapped"
        '
        'cmdstartall3
        '
        Me.cmdstartall3.Location = New System.Drawing.Point(312, 457)
        Me.cmdstartall3.Name = "cmdstartall3"
        Me.cmdstartall3.Size = New System.Drawing.Size(96, 24)
        Me.cmdstartall3.TabIndex = 11
        Me.cmdstartall3.Text = "Start All"
        Me.cmdstartall3.UseVisualStyleBackColor = True
        '
        'cmdstopall3
        '
        Me.cmdstopall3.Enabled = False
        Me.cmdstopall3.Location = New System.Drawing.Point(461, 457)
        Me.cmdstopall3.Name = "cmdstopall3"
        Me.cmdstopall3.Size = New System.Drawing.Size(94, 24)
        Me.cmdstopall3.TabIndex = 12
        Me.cmdstopall3.Text = "Stop All"
        Me.cmdstopall3.UseVisualStyleBackColor = True
        '
        'cmdclear3
        '
        Me.cmdclear3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdclear3.ForeColor = System.Drawing.Color.Firebrick
        Me.cmdclear3.Location = New System.Drawing.Point(776, 460)
        Me.cmdclear3.Name = "cmdclear3"
        Me.cmdclear3.Size = New System.Drawing.Size(76, 21)
        Me.cmdclear3.TabIndex = 13
        Me.cmdclear3.Text = "Clear Log"
        Me.cmdclear3.UseVisualStyleBackColor = True
        '
        'TabControl5
        '
        Me.TabControl5.Controls.Add(Me.TabPage54)
        Me.TabControl5.Controls.Add(Me.TabPage55)
        Me.TabControl5.Controls.Add(Me.TabPage56)
        Me.TabControl5.Controls.Add(Me.TabPage57)
        Me.TabControl5.Controls.Add(Me.TabPage58)
        Me.TabControl5.Controls.Add(Me.TabPage59)
        Me.TabControl5.Controls.Add(Me.TabPage60)
        Me.TabControl5.Controls.Add(Me.TabPage61)
        Me.TabControl5.Controls.Add(Me.TabPage62)
        Me.TabControl5.Controls.Add(Me.TabPage63)
        Me.TabControl5.Location = New System.Drawing.Point(7, 483)
        Me.TabControl5.Name = "TabControl5"
        Me.TabControl5.SelectedIndex = 0
        Me.TabControl5.Size = New System.Drawing.Size(849, 149)
        Me.TabControl5.TabIndex = 14
        '
        'TabPage54
        '
        Me.TabPage54.Controls.Add(Me.txtlog21)
        Me.TabPage54.Location = New System.Drawing.Point(4, 23)
        Me.TabPage54.Name = "TabPage54"
        Me.TabPage54.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage54.Size = New System.Drawing.Size(841, 122)
        Me.TabPage54.TabIndex = 0
        Me.TabPage54.Text = "Channel21"
        Me.TabPage54.UseVisualStyleBackColor = True
        '
        'txtlog21
        '
        Me.txtlog21.Location = New System.Drawing.Point(3, 6)
        Me.txtlog21.Multiline = True
        Me.txtlog21.Name = "txtlog21"
        Me.txtlog21.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog21.Size = New System.Drawing.Size(832, 110)
        Me.txtlog21.TabIndex = 0
        '
        'TabPage55
        '
        Me.TabPage55.Controls.Add(Me.txtlog22)
        Me.TabPage55.Location = New System.Drawing.Point(4, 23)
        Me.TabPage55.Name = "TabPage55"
        Me.TabPage55.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage55.Size = New System.Drawing.Size(841, 122)
        Me.TabPage55.TabIndex = 1
        Me.TabPage55.Text = "Channel22"
        Me.TabPage55.UseVisualStyleBackColor = True
        '
        'txtlog22
        '
        Me.txtlog22.Location = New System.Drawing.Point(3, 6)
        Me.txtlog22.Multiline = True
        Me.txtlog22.Name = "txtlog22"
        Me.txtlog22.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog22.Size = New System.Drawing.Size(832, 110)
        Me.txtlog22.TabIndex = 0
        '
        'TabPage56
        '
        Me.TabPage56.Controls.Add(Me.txtlog23)
        Me.TabPage56.Location = New System.Drawing.Point(4, 23)
        Me.TabPage56.Name = "TabPage56"
        Me.TabPage56.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage56.Size = New System.Drawing.Size(841, 122)
        Me.TabPage56.TabIndex = 2
        Me.TabPage56.Text = "Channel23"
        Me.TabPage56.UseVisualStyleBackColor = True
        '
        'txtlog23
        '
        Me.txtlog23.Location = New System.Drawing.Point(3, 6)
        Me.txtlog23.Multiline = True
        Me.txtlog23.Name = "txtlog23"
        Me.txtlog23.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog23.Size = New System.Drawing.Size(832, 110)
        Me.txtlog23.TabIndex = 0
        '
        'TabPage57
        '
        Me.TabPage57.Controls.Add(Me.txtlog24)
        Me.TabPage57.Location = New System.Drawing.Point(4, 23)
        Me.TabPage57.Name = "TabPage57"
        Me.TabPage57.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage57.Size = New System.Drawing.Size(841, 122)
        Me.TabPage57.TabIndex = 3
        Me.TabPage57.Text = "Channel24"
        Me.TabPage57.UseVisualStyleBackColor = True
        '
        'txtlog24
        '
        Me.txtlog24.Location = New System.Drawing.Point(3, 6)
        Me.txtlog24.Multiline = True
        Me.txtlog24.Name = "txtlog24"
        Me.txtlog24.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog24.Size = New System.Drawing.Size(832, 110)
        Me.txtlog24.TabIndex = 0
        '
        'TabPage58
        '
        Me.TabPage58.Controls.Add(Me.txtlog25)
        Me.TabPage58.Location = New System.Drawing.Point(4, 23)
        Me.TabPage58.Name = "TabPage58"
        Me.TabPage58.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage58.Size = New System.Drawing.Size(841, 122)
        Me.TabPage58.TabIndex = 4
        Me.TabPage58.Text = "Channel25"
        Me.TabPage58.UseVisualStyleBackColor = True
        '
        'txtlog25
        '
        Me.txtlog25.Location = New System.Drawing.Point(3, 6)
        Me.txtlog25.Multiline = True
        Me.txtlog25.Name = "txtlog25"
        Me.txtlog25.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog25.Size = New System.Drawing.Size(832, 110)
        Me.txtlog25.TabIndex = 0
        '
        'TabPage59
        '
        Me.TabPage59.Controls.Add(Me.txtlog26)
        Me.TabPage59.Location = New System.Drawing.Point(4, 23)
        Me.TabPage59.Name = "TabPage59"
        Me.TabPage59.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage59.Size = New System.Drawing.Size(841, 122)
        Me.TabPage59.TabIndex = 5
        Me.TabPage59.Text = "Channel26"
        Me.TabPage59.UseVisualStyleBackColor = True
        '
        'txtlog26
        '
        Me.txtlog26.Location = New System.Drawing.Point(3, 6)
        Me.txtlog26.Multiline = True
        Me.txtlog26.Name = "txtlog26"
        Me.txtlog26.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog26.Size = New System.Drawing.Size(832, 110)
        Me.txtlog26.TabIndex = 0
        '
        'TabPage60
        '
        Me.TabPage60.Controls.Add(Me.txtlog27)
        Me.TabPage60.Location = New System.Drawing.Point(4, 23)
        Me.TabPage60.Name = "TabPage60"
        Me.TabPage60.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage60.Size = New System.Drawing.Size(841, 122)
        Me.TabPage60.TabIndex = 6
        Me.TabPage60.Text = "Channel27"
        Me.TabPage60.UseVisualStyleBackColor = True
        '
        'txtlog27
        '
        Me.txtlog27.Location = New System.Drawing.Point(3, 6)
        Me.txtlog27.Multiline = True
        Me.txtlog27.Name = "txtlog27"
        Me.txtlog27.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog27.Size = New System.Drawing.Size(832, 110)
        Me.txtlog27.TabIndex = 0
        '
        'TabPage61
        '
        Me.TabPage61.Controls.Add(Me.txtlog28)
        Me.TabPage61.Location = New System.Drawing.Point(4, 23)
        Me.TabPage61.Name = "TabPage61"
        Me.TabPage61.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage61.Size = New System.Drawing.Size(841, 122)
        Me.TabPage61.TabIndex = 7
        Me.TabPage61.Text = "Channel28"
        Me.TabPage61.UseVisualStyleBackColor = True
        '
        'txtlog28
        '
        Me.txtlog28.Location = New System.Drawing.Point(3, 6)
        Me.txtlog28.Multiline = True
        Me.txtlog28.Name = "txtlog28"
        Me.txtlog28.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog28.Size = New System.Drawing.Size(832, 110)
        Me.txtlog28.TabIndex = 0
        '
        'TabPage62
        '
        Me.TabPage62.Controls.Add(Me.txtlog29)
        Me.TabPage62.Location = New System.Drawing.Point(4, 23)
        Me.TabPage62.Name = "TabPage62"
        Me.TabPage62.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage62.Size = New System.Drawing.Size(841, 122)
        Me.TabPage62.TabIndex = 8
        Me.TabPage62.Text = "Channel29"
        Me.TabPage62.UseVisualStyleBackColor = True
        '
        'txtlog29
        '
        Me.txtlog29.Location = New System.Drawing.Point(3, 6)
        Me.txtlog29.Multiline = True
        Me.txtlog29.Name = "txtlog29"
        Me.txtlog29.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog29.Size = New System.Drawing.Size(832, 110)
        Me.txtlog29.TabIndex = 0
        '
        'TabPage63
        '
        Me.TabPage63.Controls.Add(Me.txtlog30)
        Me.TabPage63.Location = New System.Drawing.Point(4, 23)
        Me.TabPage63.Name = "TabPage63"
        Me.TabPage63.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage63.Size = New System.Drawing.Size(841, 122)
        Me.TabPage63.TabIndex = 9
        Me.TabPage63.Text = "Channel30"
        Me.TabPage63.UseVisualStyleBackColor = True
        '
        'txtlog30
        '
        Me.txtlog30.Location = New System.Drawing.Point(3, 6)
        Me.txtlog30.Multiline = True
        Me.txtlog30.Name = "txtlog30"
        Me.txtlog30.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog30.Size = New System.Drawing.Size(832, 110)
        Me.txtlog30.TabIndex = 0
        '
        'TabPage24
        '
        Me.TabPage24.Controls.Add(Me.GroupBox21)
        Me.TabPage24.Controls.Add(Me.GroupBox22)
        Me.TabPage24.Controls.Add(Me.cmdstartall4)
        Me.TabPage24.Controls.Add(Me.cmdstopall4)
        Me.TabPage24.Controls.Add(Me.cmdclear4)
        Me.TabPage24.Controls.Add(Me.TabControl4)
        Me.TabPage24.Location = New System.Drawing.Point(4, 23)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage24.Size = New System.Drawing.Size(1020, 719)
        Me.TabPage24.TabIndex = 3
        Me.TabPage24.Text = "Channel 31-32"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.PBSignal31)
        Me.GroupBox21.Controls.Add(Me.cmbvol31)
        Me.GroupBox21.Controls.Add(Me.Label13)
        Me.GroupBox21.Controls.Add(Me.cmdstop31)
        Me.GroupBox21.Controls.Add(Me.cmdstart31)
        Me.GroupBox21.Controls.Add(Me.lblduration31)
        Me.GroupBox21.Controls.Add(Me.lblstatus31)
        Me.GroupBox21.Controls.Add(Me.lblaudiofile31)
        Me.GroupBox21.Controls.Add(Me.lblmobile31)
        Me.GroupBox21.Controls.Add(Me.lblmob31)
        Me.GroupBox21.Location = New System.Drawing.Point(7, 4)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox21.TabIndex = 0
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Channel31"
        '
        'PBSignal31
        '
        Me.PBSignal31.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal31.Name = "PBSignal31"
        Me.PBSignal31.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal31.TabIndex = 31
        Me.PBSignal31.TabStop = False
        '
        'cmbvol31
        '
        Me.cmbvol31.FormattingEnabled = True
        Me.cmbvol31.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol31.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol31.Name = "cmbvol31"
        Me.cmbvol31.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol31.TabIndex = 11
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(7, 170)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 14)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Volume"
        '
        'cmdstop31
        '
        Me.cmdstop31.Enabled = False
        Me.cmdstop31.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop31.Name = "cmdstop31"
        Me.cmdstop31.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop31.TabIndex = 9
        Me.cmdstop31.Text = "Stop"
        Me.cmdstop31.UseVisualStyleBackColor = True
        '
        'cmdstart31
        '
        Me.cmdstart31.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart31.Name = "cmdstart31"
        Me.cmdstart31.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart31.TabIndex = 8
        Me.cmdstart31.Text = "Start"
        Me.cmdstart31.UseVisualStyleBackColor = True
        '
        'lblduration31
        '
        Me.lblduration31.AutoSize = True
        Me.lblduration31.Location = New System.Drawing.Point(7, 143)
        Me.lblduration31.Name = "lblduration31"
        Me.lblduration31.Size = New System.Drawing.Size(61, 14)
        Me.lblduration31.TabIndex = 7
        Me.lblduration31.Text = "Duration"
        '
        'lblstatus31
        '
        Me.lblstatus31.AutoSize = True
        Me.lblstatus31.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus31.Name = "lblstatus31"
        Me.lblstatus31.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus31.TabIndex = 6
        Me.lblstatus31.Text = "Status"
        '
        'lblaudiofile31
        '
        Me.lblaudiofile31.AutoSize = True
        Me.lblaudiofile31.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile31.Name = "lblaudiofile31"
        Me.lblaudiofile31.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile31.TabIndex = 5
        Me.lblaudiofile31.Text = "Audio File"
        '
        'lblmobile31
        '
        Me.lblmobile31.AutoSize = True
        Me.lblmobile31.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile31.Name = "lblmobile31"
        Me.lblmobile31.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile31.TabIndex = 4
        Me.lblmobile31.Text = "Mobile No"
        '
        'lblmob31
        '
        Me.lblmob31.AutoSize = True
        Me.lblmob31.Location = New System.Drawing.Point(7, 17)
        Me.lblmob31.Name = "lblmob31"
        Me.lblmob31.Size = New System.Drawing.Size(61, 14)
        Me.lblmob31.TabIndex = 3
        Me.lblmob31.Text = "Not Mapped"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.PBSignal32)
        Me.GroupBox22.Controls.Add(Me.cmbvol32)
        Me.GroupBox22.Controls.Add(Me.Label20)
        Me.GroupBox22.Controls.Add(Me.cmdstop32)
        Me.GroupBox22.Controls.Add(Me.cmdstart32)
        Me.GroupBox22.Controls.Add(Me.lblduration32)
        Me.GroupBox22.Controls.Add(Me.lblstatus32)
        Me.GroupBox22.Controls.Add(Me.lblaudiofile32)
        Me.GroupBox22.Controls.Add(Me.lblmobile32)
        Me.GroupBox22.Controls.Add(Me.lblmob32)
        Me.GroupBox22.Location = New System.Drawing.Point(178, 4)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(165, 221)
        Me.GroupBox22.TabIndex = 1
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Channel32"
        '
        'PBSignal32
        '
        Me.PBSignal32.Location = New System.Drawing.Point(111, 10)
        Me.PBSignal32.Name = "PBSignal32"
        Me.PBSignal32.Size = New System.Drawing.Size(46, 30)
        Me.PBSignal32.TabIndex = 31
        Me.PBSignal32.TabStop = False
        '
        'cmbvol32
        '
        Me.cmbvol32.FormattingEnabled = True
        Me.cmbvol32.Items.AddRange(New Object() {"5", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "60", "65", "70", "75", "80", "85", "90", "95", "100"})
        Me.cmbvol32.Location = New System.Drawing.Point(78, 165)
        Me.cmbvol32.Name = "cmbvol32"
        Me.cmbvol32.Size = New System.Drawing.Size(69, 22)
        Me.cmbvol32.TabIndex = 11
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(7, 170)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 14)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "Volume"
        '
        'cmdstop32
        '
        Me.cmdstop32.Enabled = False
        Me.cmdstop32.Location = New System.Drawing.Point(96, 193)
        Me.cmdstop32.Name = "cmdstop32"
        Me.cmdstop32.Size = New System.Drawing.Size(61, 24)
        Me.cmdstop32.TabIndex = 9
        Me.cmdstop32.Text = "Stop"
        Me.cmdstop32.UseVisualStyleBackColor = True
        '
        'cmdstart32
        '
        Me.cmdstart32.Location = New System.Drawing.Point(6, 193)
        Me.cmdstart32.Name = "cmdstart32"
        Me.cmdstart32.Size = New System.Drawing.Size(61, 24)
        Me.cmdstart32.TabIndex = 8
        Me.cmdstart32.Text = "Start"
        Me.cmdstart32.UseVisualStyleBackColor = True
        '
        'lblduration32
        '
        Me.lblduration32.AutoSize = True
        Me.lblduration32.Location = New System.Drawing.Point(7, 143)
        Me.lblduration32.Name = "lblduration32"
        Me.lblduration32.Size = New System.Drawing.Size(61, 14)
        Me.lblduration32.TabIndex = 7
        Me.lblduration32.Text = "Duration"
        '
        'lblstatus32
        '
        Me.lblstatus32.AutoSize = True
        Me.lblstatus32.Location = New System.Drawing.Point(7, 122)
        Me.lblstatus32.Name = "lblstatus32"
        Me.lblstatus32.Size = New System.Drawing.Size(61, 14)
        Me.lblstatus32.TabIndex = 6
        Me.lblstatus32.Text = "Status"
        '
        'lblaudiofile32
        '
        Me.lblaudiofile32.AutoSize = True
        Me.lblaudiofile32.Location = New System.Drawing.Point(7, 101)
        Me.lblaudiofile32.Name = "lblaudiofile32"
        Me.lblaudiofile32.Size = New System.Drawing.Size(61, 14)
        Me.lblaudiofile32.TabIndex = 5
        Me.lblaudiofile32.Text = "Audio File"
        '
        'lblmobile32
        '
        Me.lblmobile32.AutoSize = True
        Me.lblmobile32.Location = New System.Drawing.Point(7, 80)
        Me.lblmobile32.Name = "lblmobile32"
        Me.lblmobile32.Size = New System.Drawing.Size(61, 14)
        Me.lblmobile32.TabIndex = 4
        Me.lblmobile32.Text = "Mobile No"
        '
        'lblmob32
        '
        Me.lblmob32.AutoSize = True
        Me.lblmob32.Location = New System.Drawing.Point(7, 17)
        Me.lblmob32.Name = "lblmob32"
        Me.lblmob32.Size = New System.Drawing.Size(61, 14)
        Me.lblmob32.TabIndex = 3
        Me.lblmob32.Text = "Not Mapped"
        '
        'cmdstartall4
        '
        Me.cmdstartall4.Location = New System.Drawing.Point(312, 457)
        Me.cmdstartall4.Name = "cmdstartall4"
        Me.cmdstartall4.Size = New System.Drawing.Size(96, 24)
        Me.cmdstartall4.TabIndex = 11
        Me.cmdstartall4.Text = "Start All"
        Me.cmdstartall4.UseVisualStyleBackColor = True
        '
        'cmdstopall4
        '
        Me.cmdstopall4.Enabled = False
        Me.cmdstopall4.Location = New System.Drawing.Point(461, 457)
        Me.cmdstopall4.Name = "cmdstopall4"
        Me.cmdstopall4.Size = New System.Drawing.Size(94, 24)
        Me.cmdstopall4.TabIndex = 12
        Me.cmdstopall4.Text = "Stop All"
        Me.cmdstopall4.UseVisualStyleBackColor = True
        '
        'cmdclear4
        '
        Me.cmdclear4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdclear4.ForeColor = System.Drawing.Color.Firebrick
        Me.cmdclear4.Location = New System.Drawing.Point(776, 460)
        Me.cmdclear4.Name = "cmdclear4"
        Me.cmdclear4.Size = New System.Drawing.Size(76, 21)
        Me.cmdclear4.TabIndex = 13
        Me.cmdclear4.Text = "Clear Log"
        Me.cmdclear4.UseVisualStyleBackColor = True
        '
        'TabControl4
        '
        Me.TabControl4.Controls.Add(Me.TabPage25)
        Me.TabControl4.Controls.Add(Me.TabPage26)
        Me.TabControl4.Location = New System.Drawing.Point(7, 483)
        Me.TabControl4.Name = "TabControl4"
        Me.TabControl4.SelectedIndex = 0
        Me.TabControl4.Size = New System.Drawing.Size(849, 149)
        Me.TabControl4.TabIndex = 14
        '
        'TabPage25
        '
        Me.TabPage25.Controls.Add(Me.txtlog31)
        Me.TabPage25.Location = New System.Drawing.Point(4, 23)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(841, 122)
        Me.TabPage25.TabIndex = 0
        Me.TabPage25.Text = "Channel31"
        Me.TabPage25.UseVisualStyleBackColor = True
        '
        'txtlog31
        '
        Me.txtlog31.Location = New System.Drawing.Point(3, 6)
        Me.txtlog31.Multiline = True
        Me.txtlog31.Name = "txtlog31"
        Me.txtlog31.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog31.Size = New System.Drawing.Size(832, 110)
        Me.txtlog31.TabIndex = 0
        '
        'TabPage26
        '
        Me.TabPage26.Controls.Add(Me.txtlog32)
        Me.TabPage26.Location = New System.Drawing.Point(4, 23)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage26.Size = New System.Drawing.Size(841, 122)
        Me.TabPage26.TabIndex = 1
        Me.TabPage26.Text = "Channel32"
        Me.TabPage26.UseVisualStyleBackColor = True
        '
        'txtlog32
        '
        Me.txtlog32.Location = New System.Drawing.Point(3, 6)
        Me.txtlog32.Multiline = True
        Me.txtlog32.Name = "txtlog32"
        Me.txtlog32.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtlog32.Size = New System.Drawing.Size(832, 110)
        Me.txtlog32.TabIndex = 0
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 5000
        '
        'frmStartVoiceCallNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(1028, 746)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStartVoiceCallNew"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Voice Call Details"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PBSignal1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PBSignal2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PBSignal3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PBSignal4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PBSignal5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PBSignal6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PBSignal7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PBSignal8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.PBSignal9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PBSignal10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.PBSignal11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.PBSignal12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.PBSignal13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.PBSignal14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.PBSignal15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.PBSignal16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage19.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.PBSignal17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage20.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.PBSignal18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage21.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.PBSignal19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage22.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.PBSignal20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage23.ResumeLayout(False)
        Me.TabPage23.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        CType(Me.PBSignal21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage54.ResumeLayout(False)
        Me.TabPage54.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        CType(Me.PBSignal22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage55.ResumeLayout(False)
        Me.TabPage55.PerformLayout()
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        CType(Me.PBSignal23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage56.ResumeLayout(False)
        Me.TabPage56.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        CType(Me.PBSignal24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage57.ResumeLayout(False)
        Me.TabPage57.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        CType(Me.PBSignal25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage58.ResumeLayout(False)
        Me.TabPage58.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        CType(Me.PBSignal26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage59.ResumeLayout(False)
        Me.TabPage59.PerformLayout()
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        CType(Me.PBSignal27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage60.ResumeLayout(False)
        Me.TabPage60.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox38.PerformLayout()
        CType(Me.PBSignal28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage61.ResumeLayout(False)
        Me.TabPage61.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox39.PerformLayout()
        CType(Me.PBSignal29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage62.ResumeLayout(False)
        Me.TabPage62.PerformLayout()
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox40.PerformLayout()
        CType(Me.PBSignal30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage63.ResumeLayout(False)
        Me.TabPage63.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.PBSignal31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage25.ResumeLayout(False)
        Me.TabPage25.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.PBSignal32, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage26.ResumeLayout(False)
        Me.TabPage26.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabControl5.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabControl4.ResumeLayout(False)
        Me.TabPage24.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbvol1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblduration1 As System.Windows.Forms.Label
    Friend WithEvents lblstatus1 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile1 As System.Windows.Forms.Label
    Friend WithEvents lblmobile1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbvol5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblduration5 As System.Windows.Forms.Label
    Friend WithEvents lblstatus5 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile5 As System.Windows.Forms.Label
    Friend WithEvents lblmobile5 As System.Windows.Forms.Label
    Friend WithEvents cmdclear1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbvol4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblduration4 As System.Windows.Forms.Label
    Friend WithEvents lblstatus4 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile4 As System.Windows.Forms.Label
    Friend WithEvents lblmobile4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbvol6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblduration6 As System.Windows.Forms.Label
    Friend WithEvents lblstatus6 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile6 As System.Windows.Forms.Label
    Friend WithEvents lblmobile6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbvol10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblduration10 As System.Windows.Forms.Label
    Friend WithEvents lblstatus10 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile10 As System.Windows.Forms.Label
    Friend WithEvents lblmobile10 As System.Windows.Forms.Label
    Friend WithEvents cmdstopall As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbvol9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblduration9 As System.Windows.Forms.Label
    Friend WithEvents lblstatus9 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile9 As System.Windows.Forms.Label
    Friend WithEvents lblmobile9 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog2 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog3 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog4 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog5 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog6 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog7 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog8 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog9 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog10 As System.Windows.Forms.TextBox
    Friend WithEvents cmdstartall As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbvol7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblduration7 As System.Windows.Forms.Label
    Friend WithEvents lblstatus7 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile7 As System.Windows.Forms.Label
    Friend WithEvents lblmobile7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbvol3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblduration3 As System.Windows.Forms.Label
    Friend WithEvents lblstatus3 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile3 As System.Windows.Forms.Label
    Friend WithEvents lblmobile3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbvol8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblduration8 As System.Windows.Forms.Label
    Friend WithEvents lblstatus8 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile8 As System.Windows.Forms.Label
    Friend WithEvents lblmobile8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbvol2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblduration2 As System.Windows.Forms.Label
    Friend WithEvents lblstatus2 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile2 As System.Windows.Forms.Label
    Friend WithEvents lblmobile2 As System.Windows.Forms.Label
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
End Class
