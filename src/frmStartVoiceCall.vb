' Declares a designer-built Windows Forms window that lays out repeated, numbered sets of
' controls, one set per slot. Each set has start and stop buttons, status and detail labels, a log
' text box, a volume combo box and a signal picture box. Form-wide buttons and a timer sit
' alongside these sets. The constructor builds the control tree through InitializeComponent, and
' Dispose releases the component container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmStartVoiceCall
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The trailing number ties each control to its slot, so code that touches slot 10 must use
    ''' only the controls ending in 10. WithEvents lets handler methods attach to these controls
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents cmdstart9 As System.Windows.Forms.Button
    Friend WithEvents lblduration9 As System.Windows.Forms.Label
    Friend WithEvents lblstatus9 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile9 As System.Windows.Forms.Label
    Friend WithEvents lblmobile9 As System.Windows.Forms.Label
    Friend WithEvents lbldetail9 As System.Windows.Forms.Label
    Friend WithEvents lblsound9 As System.Windows.Forms.Label
    Friend WithEvents lblcom9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdstop10 As System.Windows.Forms.Button
    Friend WithEvents cmdstart10 As System.Windows.Forms.Button
    Friend WithEvents lblduration10 As System.Windows.Forms.Label
    Friend WithEvents lblstatus10 As System.Windows.Forms.Label
    Friend WithEvents lblaudiofile10 As System.Windows.Forms.Label
    Friend WithEvents lblmobile10 As System.Windows.Forms.Label
    Friend WithEvents lbldetail10 As System.Windows.Forms.Label
    Friend WithEvents lblsound10 As System.Windows.Forms.Label
    Friend WithEvents lblcom10 As System.Windows.Forms.Label
    ''' <summary>
    ''' These buttons carry no slot number, so they belong to the whole form rather than to a single
    ''' slot.
    ''' </summary>
    Friend WithEvents cmdstartall As System.Windows.Forms.Button
    Friend WithEvents cmdstopall As System.Windows.Forms.Button
    ''' <summary>
    ''' This is a Windows Forms timer, so its Tick event runs on the UI thread, and handlers can
    ''' update the labels and text boxes directly without Invoke.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents cmdclear As System.Windows.Forms.Button
    ''' <summary>
    ''' Each slot has its own log box, numbered the same way as the slot's other controls.
    ''' </summary>
    Friend WithEvents txtlog1 As System.Windows.Forms.TextBox
    Friend WithEvents txtlog2 As System.Windows.Forms.TextBox
    Friend WithEvents txtlog3 As System.Windows.Forms.TextBox
    Friend WithEvents txtlog4 As System.Windows.Forms.TextBox
    Friend WithEvents txtlog5 As System.Windows.Forms.TextBox
    Friend WithEvents txtlog6 As System.Windows.Forms.TextBox
    Friend WithEvents txtlog7 As System.Windows.Forms.TextBox
    Friend WithEvents txtlog8 As System.Windows.Forms.TextBox
    Friend WithEvents txtlog9 As System.Windows.Forms.TextBox
    Friend WithEvents txtlog10 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each volume combo box is declared next to the plain Label with the same number.
    ''' </summary>
    Friend WithEvents cmbvol1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbvol2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbvol3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbvol4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbvol5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbvol6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmbvol7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmbvol8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbvol9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbvol10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each slot has its own picture box, numbered the same way as the rest of the slot.
    ''' </summary>
    Friend WithEvents PBSignal1 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal2 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal3 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal4 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal5 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal6 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal7 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal8 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal9 As System.Windows.Forms.PictureBox
    Friend WithEvents PBSignal10 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' InitializeComponent has to run first, because every WithEvents field stays Nothing until it
    ''' does. Any added setup belongs after that call.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, so managed components are left
        ' alone. The Nothing check covers a form that never created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases, so the form's window and child controls are still
        ' released even when there is no container to dispose.
        MyBase.Dispose(disposing)
    End Sub

End Class
