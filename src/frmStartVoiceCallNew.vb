Imports System.Timers
Imports System.Threading
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmStartVoiceCallNew
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declares the controls of a Windows Forms form as Friend WithEvents fields, so any code in
    ''' the same assembly can read or set them, and any method with a matching Handles clause is
    ''' wired to their events. The controls come in numbered sets. For a number n, the fields cmbvol
    ''' n, lblduration n, lblstatus n, lblaudiofile n, lblmobile n, lblmob n and PBSignal n share a
    ''' suffix, running as high as 32. Log text boxes are declared with the tab pages of two tab
    ''' controls. The page-wide start-all, stop-all and clear buttons carry suffix 3 or 4, and a
    ''' Windows Forms timer completes the set.
    ''' </summary>
    Friend WithEvents lblstatus21 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile21 As System.Windows.Forms.Label
    Friend WithEvents lblmobile21 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each numbered set repeats the same shape: a GroupBox, a volume ComboBox, a plainly numbered
    ''' Label, then duration, status, audio file and mobile labels. The GroupBox number does not
    ''' follow the set number. GroupBox32 is declared beside the controls suffixed 25, so look up a
    ''' set by the suffix on cmbvol or the lbl fields, never by its GroupBox.
    ''' </summary>
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbvol25 As System.Windows.Forms.ComboBox
    Friend WithEvents Label339 As System.Windows.Forms.Label
    Friend WithEvents lblduration25 As System.Windows.Forms.Label
    Friend WithEvents lblstatus25 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile25 As System.Windows.Forms.Label
    Friend WithEvents lblmobile25 As System.Windows.Forms.Label
    ''' <summary>
    ''' cmdclear3 is declared among the set 25 fields, but its suffix matches cmdstopall3 and
    ''' cmdstartall3 rather than any set number. Declaration order has no effect on where a control
    ''' appears or which container holds it.
    ''' </summary>
    Friend WithEvents cmdclear3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbvol24 As System.Windows.Forms.ComboBox
    Friend WithEvents Label347 As System.Windows.Forms.Label
    Friend WithEvents lblduration24 As System.Windows.Forms.Label
    Friend WithEvents lblstatus24 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile24 As System.Windows.Forms.Label
    Friend WithEvents lblmobile24 As System.Windows.Forms.Label
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' WithEvents on a ComboBox lets a method declared with Handles cmbvol26 and an event name
    ''' receive that event without any AddHandler call.
    ''' </summary>
    Friend WithEvents cmbvol26 As System.Windows.Forms.ComboBox
    Friend WithEvents Label355 As System.Windows.Forms.Label
    Friend WithEvents lblduration26 As System.Windows.Forms.Label
    Friend WithEvents lblstatus26 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile26 As System.Windows.Forms.Label
    Friend WithEvents lblmobile26 As System.Windows.Forms.Label
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbvol30 As System.Windows.Forms.ComboBox
    Friend WithEvents Label363 As System.Windows.Forms.Label
    Friend WithEvents lblduration30 As System.Windows.Forms.Label
    Friend WithEvents lblstatus30 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile30 As System.Windows.Forms.Label
    Friend WithEvents lblmobile30 As System.Windows.Forms.Label
    Friend WithEvents cmdstopall3 As System.Windows.Forms.Button
    ''' <summary>
    ''' TabControl5 is followed by ten TabPage and TextBox pairs, from TabPage54 with txtlog21 to
    ''' TabPage63 with txtlog30. In this run the page number minus 33 gives the log number; for
    ''' example TabPage58 minus 33 is 25, matching txtlog25.
    ''' </summary>
    Friend WithEvents TabControl5 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage54 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Each txtlog field is a TextBox rather than a Label, so code can add to its text with
    ''' AppendText. The number after txtlog, not the TabPage number, tells which set a log belongs
    ''' to.
    ''' </summary>
    Friend WithEvents txtlog21 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage55 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog22 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage56 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog23 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage57 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog24 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage58 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog25 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage59 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog26 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage60 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog27 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage61 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog28 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage62 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog29 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage63 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog30 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' cmdstartall3 completes the suffix-3 button trio with cmdclear3 and cmdstopall3, which are
    ''' declared earlier. The same trio with suffix 4 appears further down.
    ''' </summary>
    Friend WithEvents cmdstartall3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbvol27 As System.Windows.Forms.ComboBox
    Friend WithEvents Label379 As System.Windows.Forms.Label
    Friend WithEvents lblduration27 As System.Windows.Forms.Label
    Friend WithEvents lblstatus27 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile27 As System.Windows.Forms.Label
    Friend WithEvents lblmobile27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbvol23 As System.Windows.Forms.ComboBox
    Friend WithEvents Label387 As System.Windows.Forms.Label
    Friend WithEvents lblduration23 As System.Windows.Forms.Label
    Friend WithEvents lblstatus23 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile23 As System.Windows.Forms.Label
    Friend WithEvents lblmobile23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbvol28 As System.Windows.Forms.ComboBox
    Friend WithEvents Label395 As System.Windows.Forms.Label
    Friend WithEvents lblduration28 As System.Windows.Forms.Label
    Friend WithEvents lblstatus28 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile28 As System.Windows.Forms.Label
    Friend WithEvents lblmobile28 As System.Windows.Forms.Label
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbvol22 As System.Windows.Forms.ComboBox
    Friend WithEvents Label403 As System.Windows.Forms.Label
    Friend WithEvents lblduration22 As System.Windows.Forms.Label
    Friend WithEvents lblstatus22 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile22 As System.Windows.Forms.Label
    Friend WithEvents lblmobile22 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each line's signal is a PictureBox, so it is shown as an image rather than as text. PBSignal
    ''' n pairs with line n.
    ''' </summary>
    Friend WithEvents PBSignal1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The PBSignal fields are not declared in numeric order (1, 5, 4, 10, 3, 2 and so on). Field
    ''' order has no effect, so a new one can go anywhere as long as its name stays unique within
    ''' the class.
    ''' </summary>
    Friend WithEvents PBSignal5 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal4 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal10 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal3 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal2 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal6 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal9 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal7 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal8 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal11 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal15 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal14 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal16 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal13 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal12 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal20 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal19 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal17 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal18 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal21 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal25 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal24 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal26 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal30 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' GroupBox36 is declared right beside PBSignal29 and the set 29 controls, another case where
    ''' the GroupBox number differs from the set number.
    ''' </summary>
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents PBSignal29 As System.Windows.Forms.PictureBox
    Friend WithEvents cmbvol29 As System.Windows.Forms.ComboBox
    Friend WithEvents Label371 As System.Windows.Forms.Label
    Friend WithEvents lblduration29 As System.Windows.Forms.Label
    Friend WithEvents lblstatus29 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile29 As System.Windows.Forms.Label
    Friend WithEvents lblmobile29 As System.Windows.Forms.Label
    Friend WithEvents PBSignal27 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal23 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal28 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal22 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Fully qualified because both System.Timers and System.Threading are imported and each has a
    ''' Timer type, so a bare Timer would be ambiguous. This one raises Tick on the UI thread
    ''' through the message loop. Its handler can therefore set the per-line labels directly, but no
    ''' tick arrives while that thread is busy.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' lblmob n and lblmobile n are separate Label controls for the same line, so writing one
    ''' leaves the other unchanged.
    ''' </summary>
    Friend WithEvents lblmob1 As System.Windows.Forms.Label
    Friend WithEvents lblmob3 As System.Windows.Forms.Label
    Friend WithEvents lblmob2 As System.Windows.Forms.Label
    Friend WithEvents lblmob5 As System.Windows.Forms.Label
    Friend WithEvents lblmob4 As System.Windows.Forms.Label
    Friend WithEvents lblmob6 As System.Windows.Forms.Label
    Friend WithEvents lblmob10 As System.Windows.Forms.Label
    Friend WithEvents lblmob9 As System.Windows.Forms.Label
    Friend WithEvents lblmob7 As System.Windows.Forms.Label
    Friend WithEvents lblmob8 As System.Windows.Forms.Label
    Friend WithEvents lblmob11 As System.Windows.Forms.Label
    Friend WithEvents lblmob15 As System.Windows.Forms.Label
    Friend WithEvents lblmob14 As System.Windows.Forms.Label
    Friend WithEvents lblmob16 As System.Windows.Forms.Label
    Friend WithEvents lblmob20 As System.Windows.Forms.Label
    Friend WithEvents lblmob19 As System.Windows.Forms.Label
    Friend WithEvents lblmob17 As System.Windows.Forms.Label
    Friend WithEvents lblmob13 As System.Windows.Forms.Label
    Friend WithEvents lblmob18 As System.Windows.Forms.Label
    Friend WithEvents lblmob12 As System.Windows.Forms.Label
    Friend WithEvents lblmob21 As System.Windows.Forms.Label
    Friend WithEvents lblmob25 As System.Windows.Forms.Label
    Friend WithEvents lblmob24 As System.Windows.Forms.Label
    Friend WithEvents lblmob26 As System.Windows.Forms.Label
    Friend WithEvents lblmob30 As System.Windows.Forms.Label
    Friend WithEvents lblmob29 As System.Windows.Forms.Label
    Friend WithEvents lblmob27 As System.Windows.Forms.Label
    Friend WithEvents lblmob23 As System.Windows.Forms.Label
    Friend WithEvents lblmob28 As System.Windows.Forms.Label
    Friend WithEvents lblmob22 As System.Windows.Forms.Label
    ''' <summary>
    ''' TabPage24 is declared on its own with no txtlog partner beside it, unlike the numbered log
    ''' pages. It precedes the suffix-4 button trio and TabControl4.
    ''' </summary>
    Friend WithEvents TabPage24 As System.Windows.Forms.TabPage
    Friend WithEvents cmdclear4 As System.Windows.Forms.Button
    Friend WithEvents cmdstopall4 As System.Windows.Forms.Button
    Friend WithEvents cmdstartall4 As System.Windows.Forms.Button
    ''' <summary>
    ''' TabControl4 is declared with two page and log pairs, TabPage25 with txtlog31 and TabPage26
    ''' with txtlog32. Here the page number plus 6 gives the log number, a different offset from the
    ''' TabControl5 run.
    ''' </summary>
    Friend WithEvents TabControl4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage25 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog31 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage26 As System.Windows.Forms.TabPage
    Friend WithEvents txtlog32 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' In sets 31 and 32, lblmob n and PBSignal n are declared right after the GroupBox, within the
    ''' set's own run of fields. Their plain Label fields, Label13 and Label20, break from the
    ''' three-digit Label numbers used by the sets suffixed 21 to 30.
    ''' </summary>
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents lblmob31 As System.Windows.Forms.Label
    Friend WithEvents PBSignal31 As System.Windows.Forms.PictureBox
    Friend WithEvents cmbvol31 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblduration31 As System.Windows.Forms.Label
    Friend WithEvents lblstatus31 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile31 As System.Windows.Forms.Label
    Friend WithEvents lblmobile31 As System.Windows.Forms.Label
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents lblmob32 As System.Windows.Forms.Label
    Friend WithEvents PBSignal32 As System.Windows.Forms.PictureBox
    Friend WithEvents cmbvol32 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblduration32 As System.Windows.Forms.Label
    Friend WithEvents lblstatus32 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile32 As System.Windows.Forms.Label
    Friend WithEvents lblmobile32 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each line has its own start and stop button, declared in pairs. They are separate controls
    ''' from the page-wide start-all and stop-all buttons.
    ''' </summary>
    Friend WithEvents cmdstop1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Within each pair the stop button is declared before the start button. As with the other
    ''' fields, this order does not decide tab order or placement.
    ''' </summary>
    Friend WithEvents cmdstart1 As System.Windows.Forms.Button
    Friend WithEvents cmdstop5 As System.Windows.Forms.Button
    Friend WithEvents cmdstart5 As System.Windows.Forms.Button
    Friend WithEvents cmdstop4 As System.Windows.Forms.Button
    Friend WithEvents cmdstart4 As System.Windows.Forms.Button
    Friend WithEvents cmdstop6 As System.Windows.Forms.Button
    Friend WithEvents cmdstart6 As System.Windows.Forms.Button
    Friend WithEvents cmdstop10 As System.Windows.Forms.Button
    Friend WithEvents cmdstart10 As System.Windows.Forms.Button
    Friend WithEvents cmdstop9 As System.Windows.Forms.Button
    ''' <summary>
    ''' Because these buttons are WithEvents fields, assigning another Button to cmdstart9 or
    ''' cmdstop9 moves any Handles-bound click handler to the new control, and assigning Nothing
    ''' detaches it.
    ''' </summary>
    Friend WithEvents cmdstart9 As System.Windows.Forms.Button
End Class
