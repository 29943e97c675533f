Imports Microsoft.Office.Interop.Excel
Imports System.Math
Partial Public Class frmStartVoiceCall
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The size set here holds only until Activated maximizes the form.
    ''' </summary>
    Private Sub frmStartVoiceCall_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Width = ScreenW
        Me.Height = ScreenH
    End Sub

    Private Sub frmStartVoiceCall_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Start All stays disabled until Stop All is clicked; the single Stop buttons do not re-enable
    ''' it.
    ''' </summary>
    Private Sub cmdstartall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstartall.Click
        cmdstartall.Enabled = False
        cmdstopall.Enabled = True
        ' The start handlers are called directly, so each keeps its own Try: a channel that fails
        ' to start shows its own message and the later channels still start.
        cmdstart1_Click(sender, e)
        cmdstart2_Click(sender, e)
        cmdstart3_Click(sender, e)
        cmdstart4_Click(sender, e)
        cmdstart5_Click(sender, e)
        cmdstart6_Click(sender, e)
        cmdstart7_Click(sender, e)
        cmdstart8_Click(sender, e)
        cmdstart9_Click(sender, e)
        cmdstart10_Click(sender, e)
    End Sub

    ''' <summary>
    ''' A channel already running is started again by Start All: the new instance replaces
    ''' objVoiceCallClass(1), and the old thread's Running check then fails because it is no longer
    ''' the stored instance, so it ends after its current call instead of running beside the new
    ''' one.
    ''' </summary>
    Private Sub cmdstart1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstart1.Click
        Try
            cmdstart1.Enabled = False
            cmdstop1.Enabled = True
            ' The volume is handed to the instance once, at construction, so the box is locked
            ' while the channel runs.
            cmbvol1.Enabled = False
            ' The flag is cleared before the thread starts, so Run's first Running check passes.
            Voiceflag(1) = False
            ' Val gives 0 for an empty or unreadable choice, and 0 makes each call use the volume
            ' of the channel's settings row; "7" sends 7 to the SIP client.
            objVoiceCallClass(1) = New VoiceCallClass(1, Val(cmbvol1.Text))
            ' AddressOf binds Run to the instance just stored, so the thread keeps that instance
            ' even after the array slot is replaced.
            thrVoiceCall(1) = New System.Threading.Thread(AddressOf objVoiceCallClass(1).Run)
            ' A background thread does not hold the process open at exit; a call cut off that way
            ' leaves its outbox row in Processing until the next start puts it back to Pending.
            thrVoiceCall(1).IsBackground = True
            thrVoiceCall(1).Start()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Same steps as channel 1; the number 2 must agree in the flag, the instance slot, the
    ''' constructor and the thread slot, because Run finds its flag and instance by the channel it
    ''' was constructed with.
    ''' </summary>
    Private Sub cmdstart2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstart2.Click
        Try
            cmdstart2.Enabled = False
            cmdstop2.Enabled = True
            cmbvol2.Enabled = False
            Voiceflag(2) = False
            ' Channel 2 reads the settings row named "Channel2" and falls back to "Default"; with
            ' neither, each pass logs an error and waits a second.
            objVoiceCallClass(2) = New VoiceCallClass(2, Val(cmbvol2.Text))
            thrVoiceCall(2) = New System.Threading.Thread(AddressOf objVoiceCallClass(2).Run)
            thrVoiceCall(2).IsBackground = True
            thrVoiceCall(2).Start()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    Private Sub cmdstart3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstart3.Click
        Try
            cmdstart3.Enabled = False
            cmdstop3.Enabled = True
            cmbvol3.Enabled = False
            Voiceflag(3) = False
            ' Channel 3 takes outbox rows marked "Channel3" or "Any", lowest priority number
            ' first.
            objVoiceCallClass(3) = New VoiceCallClass(3, Val(cmbvol3.Text))
            thrVoiceCall(3) = New System.Threading.Thread(AddressOf objVoiceCallClass(3).Run)
            thrVoiceCall(3).IsBackground = True
            thrVoiceCall(3).Start()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    Private Sub cmdstart4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstart4.Click
        Try
            cmdstart4.Enabled = False
            cmdstop4.Enabled = True
            cmbvol4.Enabled = False
            Voiceflag(4) = False
            ' Several channels may reach for the same "Any" row at once; the conditional update to
            ' Processing lets only one of them place the call.
            objVoiceCallClass(4) = New VoiceCallClass(4, Val(cmbvol4.Text))
            thrVoiceCall(4) = New System.Threading.Thread(AddressOf objVoiceCallClass(4).Run)
            thrVoiceCall(4).IsBackground = True
            thrVoiceCall(4).Start()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    Private Sub cmdstart5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstart5.Click
        Try
            cmdstart5.Enabled = False
            cmdstop5.Enabled = True
            cmbvol5.Enabled = False
            Voiceflag(5) = False
            ' Start does not check for the SIP client: if it cannot run, the thread puts the row
            ' back to Pending, shows signal 0 and sets Voiceflag(5) itself, while this Start
            ' button stays disabled until Stop is clicked.
            objVoiceCallClass(5) = New VoiceCallClass(5, Val(cmbvol5.Text))
            thrVoiceCall(5) = New System.Threading.Thread(AddressOf objVoiceCallClass(5).Run)
            thrVoiceCall(5).IsBackground = True
            thrVoiceCall(5).Start()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    Private Sub cmdstart6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstart6.Click
        Try
            cmdstart6.Enabled = False
            cmdstop6.Enabled = True
            cmbvol6.Enabled = False
            Voiceflag(6) = False
            ' Run first sets Status(6) to "Waiting" and logs "Channel started.", which the timer
            ' shows on its next tick.
            objVoiceCallClass(6) = New VoiceCallClass(6, Val(cmbvol6.Text))
            thrVoiceCall(6) = New System.Threading.Thread(AddressOf objVoiceCallClass(6).Run)
            thrVoiceCall(6).IsBackground = True
            thrVoiceCall(6).Start()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    Private Sub cmdstart7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstart7.Click
        Try
            cmdstart7.Enabled = False
            cmdstop7.Enabled = True
            cmbvol7.Enabled = False
            Voiceflag(7) = False
            objVoiceCallClass(7) = New VoiceCallClass(7, Val(cmbvol7.Text))
            thrVoiceCall(7) = New System.Threading.Thread(AddressOf objVoiceCallClass(7).Run)
            thrVoiceCall(7).IsBackground = True
            thrVoiceCall(7).Start()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    Private Sub cmdstart8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstart8.Click
        Try
            cmdstart8.Enabled = False
            cmdstop8.Enabled = True
            cmbvol8.Enabled = False
            Voiceflag(8) = False
            ' Outside the settings row's call hours the thread keeps asking once a second and
            ' shows "Outside call hours".
            objVoiceCallClass(8) = New VoiceCallClass(8, Val(cmbvol8.Text))
            thrVoiceCall(8) = New System.Threading.Thread(AddressOf objVoiceCallClass(8).Run)
            thrVoiceCall(8).IsBackground = True
            thrVoiceCall(8).Start()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    Private Sub cmdstart9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstart9.Click
        Try
            cmdstart9.Enabled = False
            cmdstop9.Enabled = True
            cmbvol9.Enabled = False
            Voiceflag(9) = False
            ' With no due row the thread waits one second before asking again; a row placed, or
            ' lost to another channel, skips that wait.
            objVoiceCallClass(9) = New VoiceCallClass(9, Val(cmbvol9.Text))
            thrVoiceCall(9) = New System.Threading.Thread(AddressOf objVoiceCallClass(9).Run)
            thrVoiceCall(9).IsBackground = True
            thrVoiceCall(9).Start()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    Private Sub cmdstart10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstart10.Click
        Try
            cmdstart10.Enabled = False
            cmdstop10.Enabled = True
            cmbvol10.Enabled = False
            Voiceflag(10) = False
            ' Channel 10 is the last one Start All reaches.
            objVoiceCallClass(10) = New VoiceCallClass(10, Val(cmbvol10.Text))
            thrVoiceCall(10) = New System.Threading.Thread(AddressOf objVoiceCallClass(10).Run)
            thrVoiceCall(10).IsBackground = True
            thrVoiceCall(10).Start()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Stop only raises the flag; the thread is not aborted. Run checks it between calls and Pause
    ''' every 100 ms of a wait, so an idle channel ends within about a tenth of a second, while a
    ''' call already in progress runs to its end.
    ''' </summary>
    Private Sub cmdstop1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstop1.Click
        Try
            cmdstart1.Enabled = True
            cmdstop1.Enabled = False
            cmbvol1.Enabled = True
            Voiceflag(1) = True
            ' Dropping the reference does not end the thread; it keeps running until its loop sees
            ' the flag.
            thrVoiceCall(1) = Nothing
            ' Load reads the image file at once, unlike the timer's LoadAsync, so the idle icon
            ' shows immediately.
            PBSignal1.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' After Stop, Start can be clicked before the old thread has finished; the new instance then
    ''' replaces objVoiceCallClass(2) and the old thread stops at its next Running check instead of
    ''' running alongside.
    ''' </summary>
    Private Sub cmdstop2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstop2.Click
        Try
            cmdstart2.Enabled = True
            cmdstop2.Enabled = False
            cmbvol2.Enabled = True
            Voiceflag(2) = True
            thrVoiceCall(2) = Nothing
            PBSignal2.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' The flag is read only between calls and during waits, so a row already claimed is still
    ''' dialed and filed under success or fail even when Stop is clicked during its dial delay.
    ''' </summary>
    Private Sub cmdstop3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstop3.Click
        Try
            cmdstart3.Enabled = True
            cmdstop3.Enabled = False
            cmbvol3.Enabled = True
            Voiceflag(3) = True
            thrVoiceCall(3) = Nothing
            PBSignal3.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Nothing here waits for the thread, so the click returns at once, whatever the call is doing.
    ''' </summary>
    Private Sub cmdstop4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstop4.Click
        Try
            cmdstart4.Enabled = True
            cmdstop4.Enabled = False
            cmbvol4.Enabled = True
            Voiceflag(4) = True
            thrVoiceCall(4) = Nothing
            PBSignal4.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' The old instance stays in objVoiceCallClass(5) until the next Start replaces it.
    ''' </summary>
    Private Sub cmdstop5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstop5.Click
        Try
            cmdstart5.Enabled = True
            cmdstop5.Enabled = False
            cmbvol5.Enabled = True
            Voiceflag(5) = True
            thrVoiceCall(5) = Nothing
            PBSignal5.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' When the thread ends it sets Status(6) to "Stopped", but the timer no longer copies it,
    ''' since Start is enabled again.
    ''' </summary>
    Private Sub cmdstop6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstop6.Click
        Try
            cmdstart6.Enabled = True
            cmdstop6.Enabled = False
            cmbvol6.Enabled = True
            Voiceflag(6) = True
            thrVoiceCall(6) = Nothing
            PBSignal6.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    Private Sub cmdstop7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstop7.Click
        Try


            cmdstart7.Enabled = True
            cmdstop7.Enabled = False
            ' The volume box is re-enabled so the choice can be changed before the line is started
            ' again.
            cmbvol7.Enabled = True
            ' The flag is set before the call reference is cleared, so the line is already marked
            ' True by the time thrVoiceCall(7) becomes Nothing.
            Voiceflag(7) = True
            thrVoiceCall(7) = Nothing
            ' The icon load comes last, so a missing or unreadable image file raises only after
            ' the buttons, flag and call reference have already been reset. The catch then reports
            ' it in a message box.
            PBSignal7.Load(AppPath & "\Resources\Signal_strength_0.png")

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' A call the thread still finishes after this click may write ObjPBSignal(8), but the icon set
    ''' here stays, since the timer skips stopped channels.
    ''' </summary>
    Private Sub cmdstop8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstop8.Click
        Try


            cmdstart8.Enabled = True
            cmdstop8.Enabled = False
            cmbvol8.Enabled = True
            Voiceflag(8) = True
            thrVoiceCall(8) = Nothing
            PBSignal8.Load(AppPath & "\Resources\Signal_strength_0.png")

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' A Stop on one channel leaves the other channels and Start All untouched.
    ''' </summary>
    Private Sub cmdstop9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstop9.Click
        Try


            cmdstart9.Enabled = True
            cmdstop9.Enabled = False
            cmbvol9.Enabled = True
            Voiceflag(9) = True
            thrVoiceCall(9) = Nothing
            PBSignal9.Load(AppPath & "\Resources\Signal_strength_0.png")

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Stopping every channel one by one leaves Start All disabled, since only Stop All re-enables
    ''' it.
    ''' </summary>
    Private Sub cmdstop10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstop10.Click
        Try


            cmdstart10.Enabled = True
            cmdstop10.Enabled = False
            cmbvol10.Enabled = True
            Voiceflag(10) = True
            thrVoiceCall(10) = Nothing
            PBSignal10.Load(AppPath & "\Resources\Signal_strength_0.png")

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Only lines whose Stop button is enabled are touched, so lines that are already idle are left
    ''' alone. Each line has its own Try, so a failure on one line still lets the later lines stop.
    ''' </summary>
    Private Sub cmdstopall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstopall.Click
        ' The Start All and Stop All buttons are swapped before any line is processed, so they
        ' switch even if every per-line block fails.
        cmdstartall.Enabled = True
        cmdstopall.Enabled = False
        Try
            ' A channel whose thread stopped itself after a SIP client failure still has Stop
            ' enabled, so it is reset here too.
            If cmdstop1.Enabled = True Then
                cmdstart1.Enabled = True
                cmdstop1.Enabled = False
                cmbvol1.Enabled = True
                ' Same flag-then-clear order as the single Stop buttons, so the thread sees the
                ' flag at its next check.
                Voiceflag(1) = True
                ' Unlike the single Stop buttons, Stop All leaves each signal icon as it was.
                thrVoiceCall(1) = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
        Try
            If cmdstop2.Enabled = True Then
                cmdstart2.Enabled = True
                cmdstop2.Enabled = False
                cmbvol2.Enabled = True
                Voiceflag(2) = True
                thrVoiceCall(2) = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try

        Try
            If cmdstop3.Enabled = True Then
                cmdstart3.Enabled = True
                cmdstop3.Enabled = False
                cmbvol3.Enabled = True
                Voiceflag(3) = True
                thrVoiceCall(3) = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
        Try
            If cmdstop4.Enabled = True Then
                cmdstart4.Enabled = True
                cmdstop4.Enabled = False
                cmbvol4.Enabled = True
                Voiceflag(4) = True
                thrVoiceCall(4) = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try

        Try
            If cmdstop5.Enabled = True Then
                cmdstart5.Enabled = True
                cmdstop5.Enabled = False
                cmbvol5.Enabled = True
                Voiceflag(5) = True
                thrVoiceCall(5) = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try

        Try
            If cmdstop6.Enabled = True Then
                cmdstart6.Enabled = True
                cmdstop6.Enabled = False
                cmbvol6.Enabled = True
                Voiceflag(6) = True
                thrVoiceCall(6) = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try

        Try
            If cmdstop7.Enabled = True Then
                cmdstart7.Enabled = True
                cmdstop7.Enabled = False
                cmbvol7.Enabled = True
                Voiceflag(7) = True
                thrVoiceCall(7) = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try

        Try
            If cmdstop8.Enabled = True Then
                cmdstart8.Enabled = True
                cmdstop8.Enabled = False
                cmbvol8.Enabled = True
                Voiceflag(8) = True
                thrVoiceCall(8) = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try

        Try
            If cmdstop9.Enabled = True Then
                cmdstart9.Enabled = True
                cmdstop9.Enabled = False
                cmbvol9.Enabled = True
                Voiceflag(9) = True
                thrVoiceCall(9) = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try

        Try
            If cmdstop10.Enabled = True Then
                cmdstart10.Enabled = True
                cmdstop10.Enabled = False
                cmbvol10.Enabled = True
                Voiceflag(10) = True
                thrVoiceCall(10) = Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try

    End Sub

    ''' <summary>
    ''' The Start button's Enabled state doubles as the line's running flag: a line is refreshed
    ''' only while cmdstartN is disabled, so once Stop re-enables it, that line's labels, log and
    ''' icon keep their last values.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' One Try covers all ten lines, so an exception on line k skips the lines after k for this
        ' tick. The empty Catch discards it, and the next tick tries every line again. An icon
        ' that cannot be read raises nothing: LoadAsync shows the error image in its place.
        Try
            ' Tick runs on the form's thread, so the controls are written directly; the call
            ' threads only write the shared arrays and never touch a control.
            If cmdstart1.Enabled = False Then
                ' The shared arrays are copied into the controls on each tick, so the display can
                ' lag their values by up to one timer interval.
                lblmobile1.Text = MobNo(1)
                ' AFile holds the outbox row's audiopath, set with MobNo when dialing begins; both
                ' stay until the next call.
                lblaudiofile1.Text = AFile(1)
                ' Durtn is "0" when dialing starts and becomes the DISCONNECTED line's duration
                ' when the call ends; a failed call leaves "0".
                lblduration1.Text = Durtn(1)
                ' Status runs through Waiting, Dialing, Connected, then Success or "Failed: " with
                ' the reason; "Outside call hours" and "Stopped" also appear.
                lblstatus1.Text = Status(1)
                ' The whole log text is replaced on every tick, which resets any selection made in
                ' the box.
                txtlog1.Text = VoiceLog(1)
                ' An empty ObjPBSignal(1) skips the load, so the icon keeps whatever image it last
                ' had instead of clearing.
                If ObjPBSignal(1) <> "" Then
                    ' The file is loaded again on every tick even when the path is unchanged; it
                    ' moves from signal 5 to signal 0 only when the SIP client cannot be started.
                    PBSignal1.LoadAsync(ObjPBSignal(1))
                End If
            End If
            If cmdstart2.Enabled = False Then
                ' Each channel's block reads only its own index of the shared arrays.
                lblmobile2.Text = MobNo(2)
                lblaudiofile2.Text = AFile(2)
                lblduration2.Text = Durtn(2)
                lblstatus2.Text = Status(2)
                ' The log is newest first, because each Log call puts its entry in front of the
                ' old text.
                txtlog2.Text = VoiceLog(2)
                If ObjPBSignal(2) <> "" Then
                    PBSignal2.LoadAsync(ObjPBSignal(2))
                End If
            End If
            If cmdstart3.Enabled = False Then
                lblmobile3.Text = MobNo(3)
                lblaudiofile3.Text = AFile(3)
                lblduration3.Text = Durtn(3)
                lblstatus3.Text = Status(3)
                txtlog3.Text = VoiceLog(3)
                If ObjPBSignal(3) <> "" Then
                    PBSignal3.LoadAsync(ObjPBSignal(3))
                End If
            End If
            If cmdstart4.Enabled = False Then
                lblmobile4.Text = MobNo(4)
                lblaudiofile4.Text = AFile(4)
                lblduration4.Text = Durtn(4)
                lblstatus4.Text = Status(4)
                txtlog4.Text = VoiceLog(4)
                If ObjPBSignal(4) <> "" Then
                    PBSignal4.LoadAsync(ObjPBSignal(4))
                End If
            End If
            If cmdstart5.Enabled = False Then
                lblmobile5.Text = MobNo(5)
                lblaudiofile5.Text = AFile(5)
                lblduration5.Text = Durtn(5)
                lblstatus5.Text = Status(5)
                txtlog5.Text = VoiceLog(5)
                If ObjPBSignal(5) <> "" Then
                    PBSignal5.LoadAsync(ObjPBSignal(5))
                End If
            End If
            If cmdstart6.Enabled = False Then
                lblmobile6.Text = MobNo(6)
                lblaudiofile6.Text = AFile(6)
                lblduration6.Text = Durtn(6)
                lblstatus6.Text = Status(6)
                txtlog6.Text = VoiceLog(6)
                If ObjPBSignal(6) <> "" Then
                    PBSignal6.LoadAsync(ObjPBSignal(6))
                End If
            End If




            If cmdstart7.Enabled = False Then
                lblmobile7.Text = MobNo(7)
                lblaudiofile7.Text = AFile(7)
                lblduration7.Text = Durtn(7)
                lblstatus7.Text = Status(7)
                ' Errors from a failed pass appear here as "Error: " followed by the message.
                txtlog7.Text = VoiceLog(7)
                If ObjPBSignal(7) <> "" Then
                    PBSignal7.LoadAsync(ObjPBSignal(7))
                End If
            End If

            If cmdstart8.Enabled = False Then
                lblmobile8.Text = MobNo(8)
                lblaudiofile8.Text = AFile(8)
                lblduration8.Text = Durtn(8)
                lblstatus8.Text = Status(8)
                ' The SIP client's output lines are logged one by one as they arrive, so a call in
                ' progress can be followed here.
                txtlog8.Text = VoiceLog(8)
                If ObjPBSignal(8) <> "" Then
                    PBSignal8.LoadAsync(ObjPBSignal(8))
                End If
            End If

            If cmdstart9.Enabled = False Then
                lblmobile9.Text = MobNo(9)
                lblaudiofile9.Text = AFile(9)
                lblduration9.Text = Durtn(9)
                lblstatus9.Text = Status(9)
                ' The "Calling" entry records the full argument list handed to the SIP client.
                txtlog9.Text = VoiceLog(9)
                If ObjPBSignal(9) <> "" Then
                    PBSignal9.LoadAsync(ObjPBSignal(9))
                End If
            End If
            If cmdstart10.Enabled = False Then
                lblmobile10.Text = MobNo(10)
                lblaudiofile10.Text = AFile(10)
                lblduration10.Text = Durtn(10)
                lblstatus10.Text = Status(10)
                txtlog10.Text = VoiceLog(10)
                If ObjPBSignal(10) <> "" Then
                    PBSignal10.LoadAsync(ObjPBSignal(10))
                End If
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Each log is reset to a single space rather than an empty string. Only the shared VoiceLog
    ''' array changes here, so a text box shows the cleared log only on a tick while its line is
    ''' active.
    ''' </summary>
    Private Sub cmdclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclear.Click
        ' The next entry goes in front of the space, for example "10:15:02 Channel started."
        ' followed by a line holding the space.
        VoiceLog(1) = " "
        VoiceLog(2) = " "
        VoiceLog(3) = " "
        VoiceLog(4) = " "
        VoiceLog(5) = " "
        VoiceLog(6) = " "
        VoiceLog(7) = " "
        VoiceLog(8) = " "
        VoiceLog(9) = " "
        ' All ten logs are cleared, whether their channel is running or not.
        VoiceLog(10) = " "
    End Sub

    ''' <summary>
    ''' Clicking a log selects all of its text so it can be copied in one step. A later tick
    ''' replaces the text and drops the selection.
    ''' </summary>
    Private Sub txtlog1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog1.Click
        txtlog1.SelectAll()
    End Sub

    Private Sub txtlog2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog2.Click
        txtlog2.SelectAll()
    End Sub

    Private Sub txtlog3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog3.Click
        txtlog3.SelectAll()
    End Sub

    Private Sub txtlog4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog4.Click
        txtlog4.SelectAll()
    End Sub

    Private Sub txtlog5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog5.Click
        txtlog5.SelectAll()
    End Sub

    Private Sub txtlog6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog6.Click
        txtlog6.SelectAll()
    End Sub

    Private Sub txtlog7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog7.Click
        txtlog7.SelectAll()
    End Sub

    Private Sub txtlog8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog8.Click
        txtlog8.SelectAll()
    End Sub

    Private Sub txtlog9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog9.Click
        txtlog9.SelectAll()
    End Sub

    Private Sub txtlog10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog10.Click
        txtlog10.SelectAll()
    End Sub
    End Class
