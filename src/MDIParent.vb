''' <summary>
''' Main window of an application that queues audio calls to mobile numbers: it opens each tool form
''' as a single child, runs a background scheduler, shows folder counts on its buttons and requeues
''' failed calls. Load restores the schedule state that CloseApplication saved in the registry,
''' reads the retry limit and priority that Timer2 later uses, and opens the voice call form that
''' the channel menus drive. StartSchedule and StopSchedule share scheduleflag and objSchThr with
''' RunSchedule, which moves due schedule rows into the outbox on its own connection. Timer1
''' refreshes the counts, Timer2 moves failed rows back into the outbox, and closing sets shared
''' stop flags before exiting.
''' </summary>
Public Class MDIParent
    ''' <summary>
    ''' Guards CloseApplication: True while the shutdown may still run. CloseApplication clears it
    ''' before calling Me.Close, so the FormClosing raised by that Close does not run the shutdown a
    ''' second time.
    ''' </summary>
    Dim flag As Boolean
    ''' <summary>
    ''' Schedule menu states read from the registry in Load; each holds whether the Start or the
    ''' Stop schedule item was enabled when CloseApplication last ran.
    ''' </summary>
    Dim startsch As Boolean
    Dim stopsch As Boolean
    ''' <summary>
    ''' Counter for the channel loop in CloseApplication.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' Sets up the window in a fixed order: schedule state, button states, screen size, retry
    ''' settings, group and contact counts, folder counts and timer, web path, registration menus,
    ''' then the voice call form. The queries on the shared con here are not inside a Try, so a
    ''' database error stops Load at that statement.
    ''' </summary>
    Private Sub MDIParent_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ch As Integer
        Try
            flag = True
            ' A missing value comes back as Nothing, which converts to False, and any read or
            ' conversion error is swallowed, leaving the flag at False. flag is set first, so it
            ' is True even when these reads fail.
            startsch = System.Windows.Forms.Application.CommonAppDataRegistry.GetValue("StartSch")
            stopsch = System.Windows.Forms.Application.CommonAppDataRegistry.GetValue("StopSch")
        Catch ex As Exception
        End Try

        ' CloseApplication stored the Enabled state of the Start and Stop items, and StartSchedule
        ' enables only Stop. So the schedule restarts only for StartSch False with StopSch True; a
        ' first run with no saved values (both False) or a close while stopped (StartSch True)
        ' both leave it stopped.
        If startsch = False And stopsch = False Then
            StopSchedule()

        ElseIf startsch = True Then
            StopSchedule()
        Else
            StartSchedule()
        End If
        ' Resend and the all-channel items start in their stopped state, with Start enabled and
        ' Stop disabled; the matching handlers below flip each pair.
        startresendtool.Enabled = True
        stopresendtool.Enabled = False
        mnuStartAllChannel.Enabled = True
        mnuStopAllChannel.Enabled = False
        ScreenW = Screen.PrimaryScreen.Bounds.Width
        ScreenH = Screen.PrimaryScreen.Bounds.Height
        ' Only the row whose channel is 'Default' is read; if there is none, FTry and FPrior keep
        ' their previous values. Timer2 uses FTry as the attempt limit and FPrior as the priority
        ' of resent calls.
        com1 = New OleDb.OleDbCommand("select * from settings where channel='Default' ", con)
        dr1 = com1.ExecuteReader
        If dr1.Read = True Then
            FTry = dr1.Item("FailAttempt")
            FPrior = dr1.Item("FailPriority")

        End If
        dr1.Close()
        ' A zero count shows the bare caption rather than "Groups (0)", the same rule CountCaption
        ' applies to the folder buttons.
        com = New OleDb.OleDbCommand("select count(*) from groupmaster", con)
        ch = com.ExecuteScalar

        If ch <> 0 Then
            cmdgroup.Text = "Groups (" & ch & ")"
        Else
            cmdgroup.Text = "Groups"
        End If


        ' Only contacts with active=True are counted.
        com = New OleDb.OleDbCommand("select count(*) from contactmaster where active=True ", con)
        ch = com.ExecuteScalar

        If ch <> 0 Then
            cmdcontact.Text = "Contacts (" & ch & ")"
        Else
            cmdcontact.Text = "Contacts"
        End If
        ' Fills the folder counts once now; Timer1 keeps them current after this.
        RefreshCaption()
        Timer1.Enabled = True
        ' Only the first row of voicewebaudio is used; with no rows, OutboxWebPath keeps its
        ' previous value.
        com = New OleDb.OleDbCommand("select * from voicewebaudio", con)
        dr = com.ExecuteReader
        If dr.Read = True Then

            OutboxWebPath = dr.Item("webpath")

        End If
        dr.Close()
        ' Exactly one of the two registration items is visible: register for an unregistered user,
        ' unregister for a registered one.
        If isRegisteredUser = True Then

            mnuregister.Visible = False
            mnuunregister.Visible = True

        Else

            mnuregister.Visible = True
            mnuunregister.Visible = False

        End If

        ' Same single-instance opening as the helpers below, so after Load the voice call form
        ' that the all-channel menus drive exists as a child of this window.
        If IsNothing(ObjVoiceCallNew) = False Then
            If ObjVoiceCallNew.IsDisposed = False Then
                ObjVoiceCallNew.Show()
                ObjVoiceCallNew.BringToFront()
            Else
                ObjVoiceCallNew = New frmStartVoiceCallNew
                ObjVoiceCallNew.MdiParent = Me
                ObjVoiceCallNew.Show()

            End If
        Else
            ObjVoiceCallNew = New frmStartVoiceCallNew
            ObjVoiceCallNew.MdiParent = Me
            ObjVoiceCallNew.Show()

        End If
    End Sub
    ''' <summary>
    ''' Shows the one frmContact held in ObjContact. A closed child form is disposed, so IsDisposed
    ''' separates a closed form from an open one. Both Nothing and a disposed form lead to a new
    ''' instance with this window as MdiParent. The other folder helpers follow the same pattern.
    ''' </summary>
    Private Sub Contacts()
        If IsNothing(ObjContact) = False Then
            If ObjContact.IsDisposed = False Then
                ObjContact.Show()
                ObjContact.BringToFront()
            Else
                ObjContact = New frmContact
                ObjContact.MdiParent = Me
                ObjContact.Show()

            End If
        Else
            ObjContact = New frmContact
            ObjContact.MdiParent = Me
            ObjContact.Show()

        End If
    End Sub
    ''' <summary>
    ''' Groups, Inbox, Outbox, Sent, Failure, Schedule and Compose each reuse one shared form
    ''' variable the same way; each is reached from both a button and a toolbar or menu item.
    ''' </summary>
    Private Sub Groups()
        If IsNothing(ObjGroup) = False Then
            If ObjGroup.IsDisposed = False Then
                ObjGroup.Show()
                ObjGroup.BringToFront()
            Else
                ObjGroup = New frmGroup
                ObjGroup.MdiParent = Me
                ObjGroup.Show()

            End If
        Else
            ObjGroup = New frmGroup
            ObjGroup.MdiParent = Me
            ObjGroup.Show()

        End If
    End Sub
    Private Sub InboxFolder()
        If IsNothing(ObjInbox) = False Then
            If ObjInbox.IsDisposed = False Then
                ObjInbox.Show()
                ObjInbox.BringToFront()
            Else
                ObjInbox = New frmInbox
                ObjInbox.MdiParent = Me
                ObjInbox.Show()

            End If
        Else
            ObjInbox = New frmInbox
            ObjInbox.MdiParent = Me
            ObjInbox.Show()

        End If
    End Sub
    Private Sub OutboxFolder()
        If IsNothing(ObjOutbox) = False Then
            If ObjOutbox.IsDisposed = False Then
                ObjOutbox.Show()
                ObjOutbox.BringToFront()
            Else
                ObjOutbox = New frmOutbox
                ObjOutbox.MdiParent = Me
                ObjOutbox.Show()

            End If
        Else
            ObjOutbox = New frmOutbox
            ObjOutbox.MdiParent = Me
            ObjOutbox.Show()

        End If
    End Sub
    Private Sub SentFolder()
        If IsNothing(ObjSent) = False Then
            If ObjSent.IsDisposed = False Then
                ObjSent.Show()
                ObjSent.BringToFront()
            Else
                ObjSent = New frmSent
                ObjSent.MdiParent = Me
                ObjSent.Show()

            End If
        Else
            ObjSent = New frmSent
            ObjSent.MdiParent = Me
            ObjSent.Show()

        End If
    End Sub
    Private Sub FailureFolder()
        If IsNothing(ObjFailure) = False Then
            If ObjFailure.IsDisposed = False Then
                ObjFailure.Show()
                ObjFailure.BringToFront()
            Else
                ObjFailure = New frmFailure
                ObjFailure.MdiParent = Me
                ObjFailure.Show()

            End If
        Else
            ObjFailure = New frmFailure
            ObjFailure.MdiParent = Me
            ObjFailure.Show()

        End If
    End Sub
    Private Sub ScheduleForm()
        If IsNothing(ObjSchedule) = False Then
            If ObjSchedule.IsDisposed = False Then
                ObjSchedule.Show()
                ObjSchedule.BringToFront()
            Else
                ObjSchedule = New frmSchedule
                ObjSchedule.MdiParent = Me
                ObjSchedule.Show()

            End If
        Else
            ObjSchedule = New frmSchedule
            ObjSchedule.MdiParent = Me
            ObjSchedule.Show()

        End If
    End Sub
    ''' <summary>
    ''' The compose handlers set chkschedule on ObjCompose right after this returns, which relies on
    ''' ObjCompose holding a live instance by then.
    ''' </summary>
    Private Sub ComposeForm()
        If IsNothing(ObjCompose) = False Then
            If ObjCompose.IsDisposed = False Then
                ObjCompose.Show()
                ObjCompose.BringToFront()
            Else
                ObjCompose = New frmCompose
                ObjCompose.MdiParent = Me
                ObjCompose.Show()

            End If
        Else
            ObjCompose = New frmCompose
            ObjCompose.MdiParent = Me
            ObjCompose.Show()

        End If
    End Sub
    ''' <summary>
    ''' Setting scheduleflag and dropping objSchThr is what ends RunSchedule, because its loop tests
    ''' both. The thread finishes its current pass and at most one one-second sleep; it is neither
    ''' joined nor aborted here.
    ''' </summary>
    Public Sub StopSchedule()
        Schedulelabel.Text = "Schedule Stopped....."
        scheduleflag = True
        startschtool.Enabled = True
        mnustartsch.Enabled = True
        stopschtool.Enabled = False
        mnustopsch.Enabled = False
        objSchThr = Nothing
    End Sub

    ''' <summary>
    ''' Mirror of StopSchedule: only the Stop items are left enabled, and objSchThr moves each due
    ''' UnProcessed schedule row into the outbox until scheduleflag is set.
    ''' </summary>
    Public Sub StartSchedule()
        Schedulelabel.Text = "Schedule Started....."
        scheduleflag = False
        startschtool.Enabled = False
        mnustartsch.Enabled = False
        stopschtool.Enabled = True
        mnustopsch.Enabled = True
        ' A new thread is made for each Start; nothing here waits for an earlier one to end.
        objSchThr = New System.Threading.Thread(AddressOf RunSchedule)
        ' As a background thread, it does not keep the process alive once the UI has exited.
        objSchThr.IsBackground = True
        objSchThr.Start()
    End Sub

    ''' <summary>
    ''' The scheduler thread. A row is due once its date and time have come; Pause rows wait. It
    ''' ends when scheduleflag is set or another Start has replaced it.
    ''' </summary>
    Private Sub RunSchedule()
        ' The thread captures itself so the loop can compare it with objSchThr, which Start and
        ' Stop replace from the UI thread.
        Dim thisThread As System.Threading.Thread = System.Threading.Thread.CurrentThread
        While scheduleflag = False And objSchThr Is thisThread
            Try
                ' This is a separate connection built from con's connection string and opened and
                ' closed on each pass, so this thread never uses the shared con that the UI
                ' handlers use.
                Using cn As New OleDb.OleDbConnection(con.ConnectionString)
                    cn.Open()
                    Dim due As New List(Of Object())
                    ' Rows come in autono order, so due rows enter the outbox oldest first.
                    Dim rd As OleDb.OleDbDataReader = New OleDb.OleDbCommand("select autono,mobileno,audiopath,channel,priority,scheduledate,scheduletime from schedule where status='UnProcessed' order by autono", cn).ExecuteReader
                    While rd.Read
                        ' scheduledate supplies only the day and scheduletime only the time of
                        ' day. A row for today with scheduletime 14:30 becomes due at 14:30 and is
                        ' taken by the first pass after that, so at most about a second later plus
                        ' query time.
                        If CDate(rd("scheduledate")).Date.Add(CDate(rd("scheduletime")).TimeOfDay) <= Now Then
                            ' Due rows are copied out as autono, mobileno, audiopath, channel and
                            ' priority, so the reader can be closed before any write runs on cn.
                            due.Add(New Object() {rd(0), rd(1), rd(2), rd(3), rd(4)})
                        End If
                    End While
                    rd.Close()
                    For Each row In due
                        ' The sixth argument is 0 here, while Timer2 passes a failed row's attempt
                        ' plus one. A row is marked Processed only after its outbox entry is made.
                        ' If CreateOutBoxEntry throws, the row stays UnProcessed, the rest of this
                        ' pass is skipped, and the row is tried again on the next pass.
                        CreateOutBoxEntry(FindNextNo("outbox"), row(1), row(2), row(3), row(4), 0)
                        Dim upd As New OleDb.OleDbCommand("update schedule set status='Processed' where autono=?", cn)
                        upd.Parameters.AddWithValue("@autono", row(0))
                        upd.ExecuteNonQuery()
                    Next
                End Using
            Catch ex As Exception
            End Try
            ' Any error in a pass has been swallowed above; the loop waits one second before the
            ' next pass either way.
            System.Threading.Thread.Sleep(1000)
        End While
    End Sub

    ''' <summary>
    ''' The Inbox, Outbox, Success and Fail buttons show their row counts, as Groups and Contacts
    ''' do, and the "Today :" labels beside them today's counts.
    ''' </summary>
    Public Sub RefreshCaption()
        ' One Try covers all four calls, so an error on one table leaves the captions after it
        ' unchanged for this refresh.
        Try
            CountCaption(cmdinbox, "Inbox", lblin, "inbox", "createddttm")
            CountCaption(cmdoutbox, "Outbox", lblout, "outbox", "createddttm")
            CountCaption(cmdsent, "Success", lblsuc, "success", "calldttm")
            CountCaption(cmdfailure, "Fail", lblfail, "fail", "calldttm")
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets the button to name plus the table's total row count, or the bare name when that count
    ''' is zero. It sets the label to the number of rows whose dated column falls on today. table
    ''' and dated are joined into the SQL text; they come only from the fixed calls in
    ''' RefreshCaption.
    ''' </summary>
    Private Sub CountCaption(ByVal button As Button, ByVal name As String, ByVal today As Label, ByVal table As String, ByVal dated As String)
        Dim ch As Integer = New OleDb.OleDbCommand("select count(*) from " & table, con).ExecuteScalar
        If ch <> 0 Then
            button.Text = name & " (" & ch & ")"
        Else
            button.Text = name
        End If
        ' The match is by text. Access formats the column with its Short Date setting, and VB
        ' turns Now.Date into a string, which for a midnight value holds only the date part. A row
        ' counts only when both texts agree.
        ch = New OleDb.OleDbCommand("select count(*) from " & table & " where Format (" & dated & ", 'Short Date') ='" & Now.Date & "'", con).ExecuteScalar
        today.Text = "Today : " & ch
    End Sub

    ''' <summary>
    ''' Sets flag so that CloseApplication runs its full shutdown from the menu.
    ''' </summary>
    Private Sub mnuexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuexit.Click
        flag = True
        CloseApplication()
    End Sub
    ''' <summary>
    ''' Runs the shutdown for a close started from the window's own close box. When CloseApplication
    ''' itself calls Me.Close, flag is already False, so nothing more happens here.
    ''' </summary>
    Private Sub MDIParent_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If flag = True Then

            CloseApplication()

        End If
    End Sub
    Private Sub CloseApplication()
        ' These are saved before anything is stopped, and StopSchedule is never called, so they
        ' still record whether the schedule was running; Load reads them back on the next start.
        Application.CommonAppDataRegistry.SetValue("StartSch", mnustartsch.Enabled)
        Application.CommonAppDataRegistry.SetValue("StopSch", mnustopsch.Enabled)
        If flag = True Then
            ' Cleared before Me.Close, so the FormClosing that Close raises skips this block.
            flag = False
            ' Each shared flag tells the loops that test it to stop. scheduleflag, together with
            ' dropping objSchThr, ends RunSchedule.
            scheduleflag = True
            dOutFlag = True
            fOutFlag = True
            WebReadFlag = True
            VoiceWebReadFlag = True
            objSchThr = Nothing
            ' Every channel, 1 to 32, is stopped here.
            For i = 1 To 32
                Voiceflag(i) = True
                objVoiceCallClass(i) = Nothing
            Next
            http_flag = False
            ' Me.Close raises FormClosing, which now does nothing; Application.Exit then closes
            ' the remaining forms and ends the message loops.
            Me.Close()
            Application.Exit()
            Application.ExitThread()
        End If

    End Sub
    Private Sub startschtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startschtool.Click
        StartSchedule()
    End Sub

    Private Sub stopschtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopschtool.Click
        StopSchedule()
    End Sub

    Private Sub mnustartsch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnustartsch.Click
        StartSchedule()
    End Sub

    Private Sub mnustopsch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnustopsch.Click
        StopSchedule()
    End Sub

    ''' <summary>
    ''' The button opens compose with scheduling off and the menu opens it with scheduling on; both
    ''' use the same single frmCompose.
    ''' </summary>
    Private Sub cmdcompose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcompose.Click
        ComposeForm()
        ObjCompose.chkschedule.Checked = False
    End Sub

    Private Sub mnucompose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnucompose.Click
        ComposeForm()
        ObjCompose.chkschedule.Checked = True
    End Sub

    Private Sub mnuschentries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuschentries.Click
        ScheduleForm()
    End Sub

    Private Sub cmdschedule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdschedule.Click
        ScheduleForm()
    End Sub

    Private Sub contacttool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles contacttool.Click
        Contacts()
    End Sub

    Private Sub cmdcontact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcontact.Click
        Contacts()
    End Sub

    Private Sub grouptool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grouptool.Click
        Groups()
    End Sub

    Private Sub cmdgroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdgroup.Click
        Groups()
    End Sub

    Private Sub cmdoutbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdoutbox.Click
        OutboxFolder()
    End Sub

    Private Sub outboxtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles outboxtool.Click
        OutboxFolder()
    End Sub

    Private Sub cmdsent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsent.Click
        SentFolder()
    End Sub

    Private Sub senttool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles senttool.Click
        SentFolder()
    End Sub

    Private Sub cmdfailure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdfailure.Click
        FailureFolder()
    End Sub

    Private Sub failuretool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles failuretool.Click
        FailureFolder()
    End Sub

    ''' <summary>
    ''' Keeps the folder captions current at Timer1's interval; Load enables it once the first
    ''' refresh has run.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        RefreshCaption()

    End Sub

    ''' <summary>
    ''' Not single-instance and not an MDI child: each click makes a new About form, and ObjAboutUs
    ''' keeps only the latest one.
    ''' </summary>
    Private Sub mnuaboutus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuaboutus.Click
        ObjAboutUs = New frmAboutUs1
        ObjAboutUs.Show()
    End Sub

    Private Sub mnuvcalldetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuvcalldetail.Click
        If IsNothing(ObjVoiceCallNew) = False Then
            If ObjVoiceCallNew.IsDisposed = False Then
                ObjVoiceCallNew.Show()
                ObjVoiceCallNew.BringToFront()
            Else
                ObjVoiceCallNew = New frmStartVoiceCallNew
                ObjVoiceCallNew.MdiParent = Me
                ObjVoiceCallNew.Show()

            End If
        Else
            ObjVoiceCallNew = New frmStartVoiceCallNew
            ObjVoiceCallNew.MdiParent = Me
            ObjVoiceCallNew.Show()

        End If

    End Sub

    ''' <summary>
    ''' Clears Search, then shows ObjMDI, a second instance of this same class that is kept outside
    ''' this window. A new instance runs MDIParent_Load again, including its schedule restore and
    ''' its own queries.
    ''' </summary>
    Private Sub mnudetect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnudetect.Click
        Search = False
        If IsNothing(ObjMDI) = False Then
            If ObjMDI.IsDisposed = False Then
                ObjMDI.Show()
                ObjMDI.BringToFront()
            Else
                ObjMDI = New MDIParent
                ObjMDI.Show()

            End If
        Else
            ObjMDI = New MDIParent
            ObjMDI.Show()

        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Process.Start("c:\urlget.exe", "http://www.vendor.example/index.html c:\local.html")
    End Sub

    ''' <summary>
    ''' The dialog is shown modeless and this window is hidden, not closed, so FormClosing is not
    ''' raised and the application keeps running.
    ''' </summary>
    Private Sub mnuregister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuregister.Click

        Dia1 = New Dialog1()
        Dia1.Show()
        Me.Hide()
    End Sub

    Private Sub mnuunregister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuunregister.Click

        Dia2 = New Dialog2()
        Dia2.Show()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Opens frmForwardFromDir through ObjDirOutbox. mnuforwarddir opens the same form type through
    ''' ObjForwardDirectory, so the two menus keep separate instances that can be open at the same
    ''' time.
    ''' </summary>
    Private Sub mnuoutdir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuoutdir.Click
        If IsNothing(ObjDirOutbox) = False Then
            If ObjDirOutbox.IsDisposed = False Then
                ObjDirOutbox.Show()
                ObjDirOutbox.BringToFront()
            Else
                ObjDirOutbox = New frmForwardFromDir
                ObjDirOutbox.MdiParent = Me
                ObjDirOutbox.Show()

            End If
        Else
            ObjDirOutbox = New frmForwardFromDir
            ObjDirOutbox.MdiParent = Me
            ObjDirOutbox.Show()

        End If

    End Sub

    Private Sub mnuoutweb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuoutweb.Click
        If IsNothing(ObjWebOutbox) = False Then
            If ObjWebOutbox.IsDisposed = False Then
                ObjWebOutbox.Show()
                ObjWebOutbox.BringToFront()
            Else
                ObjWebOutbox = New frmOutboxWeb
                ObjWebOutbox.MdiParent = Me
                ObjWebOutbox.Show()

            End If
        Else
            ObjWebOutbox = New frmOutboxWeb
            ObjWebOutbox.MdiParent = Me
            ObjWebOutbox.Show()

        End If


    End Sub

    Private Sub mnuvoiceprofile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuvoiceprofile.Click
        If IsNothing(ObjVoicePrfl) = False Then
            If ObjVoicePrfl.IsDisposed = False Then
                ObjVoicePrfl.Show()
                ObjVoicePrfl.BringToFront()
            Else
                ObjVoicePrfl = New frmVoiceProfile
                ObjVoicePrfl.MdiParent = Me
                ObjVoicePrfl.Show()

            End If
        Else
            ObjVoicePrfl = New frmVoiceProfile
            ObjVoicePrfl.MdiParent = Me
            ObjVoicePrfl.Show()

        End If

    End Sub

    Private Sub mnugroupaudio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnugroupaudio.Click
        If IsNothing(ObjGroupAudio2) = False Then
            If ObjGroupAudio2.IsDisposed = False Then
                ObjGroupAudio2.Show()
                ObjGroupAudio2.BringToFront()
            Else
                ObjGroupAudio2 = New frmGroupToAudiomain
                ObjGroupAudio2.MdiParent = Me
                ObjGroupAudio2.Show()

            End If
        Else
            ObjGroupAudio2 = New frmGroupToAudiomain
            ObjGroupAudio2.MdiParent = Me
            ObjGroupAudio2.Show()

        End If

    End Sub

    Private Sub cmdinbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdinbox.Click
        InboxFolder()
    End Sub

    Private Sub mnuforwardgroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuforwardgroup.Click
        If IsNothing(ObjForwardGroup) = False Then
            If ObjForwardGroup.IsDisposed = False Then
                ObjForwardGroup.Show()
                ObjForwardGroup.BringToFront()
            Else
                ObjForwardGroup = New ForwardGroup
                ObjForwardGroup.MdiParent = Me
                ObjForwardGroup.Show()

            End If
        Else
            ObjForwardGroup = New ForwardGroup
            ObjForwardGroup.MdiParent = Me
            ObjForwardGroup.Show()

        End If
    End Sub

    Private Sub mnuforwarddir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuforwarddir.Click
        If IsNothing(ObjForwardDirectory) = False Then
            If ObjForwardDirectory.IsDisposed = False Then
                ObjForwardDirectory.Show()
                ObjForwardDirectory.BringToFront()
            Else
                ObjForwardDirectory = New frmForwardFromDir
                ObjForwardDirectory.MdiParent = Me
                ObjForwardDirectory.Show()

            End If
        Else
            ObjForwardDirectory = New frmForwardFromDir
            ObjForwardDirectory.MdiParent = Me
            ObjForwardDirectory.Show()

        End If
    End Sub

    Private Sub inboxtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inboxtool.Click
        InboxFolder()
    End Sub

    Private Sub mnuoutwebvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuoutwebvoice.Click
        If IsNothing(ObjVoiceWebOutbox) = False Then
            If ObjVoiceWebOutbox.IsDisposed = False Then
                ObjVoiceWebOutbox.Show()
                ObjVoiceWebOutbox.BringToFront()
            Else
                ObjVoiceWebOutbox = New frmOutboxWebVoice
                ObjVoiceWebOutbox.MdiParent = Me
                ObjVoiceWebOutbox.Show()

            End If
        Else
            ObjVoiceWebOutbox = New frmOutboxWebVoice
            ObjVoiceWebOutbox.MdiParent = Me
            ObjVoiceWebOutbox.Show()

        End If
    End Sub

    Private Sub mnuautodtmf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuautodtmf.Click
        If IsNothing(ObjGroupAudioDtmf) = False Then
            If ObjGroupAudioDtmf.IsDisposed = False Then
                ObjGroupAudioDtmf.Show()
                ObjGroupAudioDtmf.BringToFront()
            Else
                ObjGroupAudioDtmf = New frmGroupToAudio1
                ObjGroupAudioDtmf.MdiParent = Me
                ObjGroupAudioDtmf.Show()

            End If
        Else
            ObjGroupAudioDtmf = New frmGroupToAudio1
            ObjGroupAudioDtmf.MdiParent = Me
            ObjGroupAudioDtmf.Show()

        End If
    End Sub

    Private Sub mnuhttp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuhttp.Click
        If IsNothing(ObjHttpSettings) = False Then
            If ObjHttpSettings.IsDisposed = False Then
                ObjHttpSettings.Show()
                ObjHttpSettings.BringToFront()
            Else
                ObjHttpSettings = New frmHttpSettings
                ObjHttpSettings.MdiParent = Me
                ObjHttpSettings.Show()

            End If
        Else
            ObjHttpSettings = New frmHttpSettings
            ObjHttpSettings.MdiParent = Me
            ObjHttpSettings.Show()

        End If
    End Sub

    Private Sub mnuuser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuuser.Click
        If IsNothing(ObjUserMgt) = False Then
            If ObjUserMgt.IsDisposed = False Then
                ObjUserMgt.Show()
                ObjUserMgt.BringToFront()
            Else
                ObjUserMgt = New frmUserManagement
                ObjUserMgt.MdiParent = Me
                ObjUserMgt.Show()

            End If
        Else
            ObjUserMgt = New frmUserManagement
            ObjUserMgt.MdiParent = Me
            ObjUserMgt.Show()

        End If
    End Sub

    Private Sub mnureplyurl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnureplyurl.Click
        If IsNothing(ObjReplyURL) = False Then
            If ObjReplyURL.IsDisposed = False Then
                ObjReplyURL.Show()
                ObjReplyURL.BringToFront()
            Else
                ObjReplyURL = New frmReplyURL
                ObjReplyURL.MdiParent = Me
                ObjReplyURL.Show()

            End If
        Else
            ObjReplyURL = New frmReplyURL
            ObjReplyURL.MdiParent = Me
            ObjReplyURL.Show()

        End If
    End Sub

    Private Sub mnusetting1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnusetting1.Click
        If IsNothing(ObjSetting1) = False Then
            If ObjSetting1.IsDisposed = False Then
                ObjSetting1.Show()
                ObjSetting1.BringToFront()
            Else
                ObjSetting1 = New frmSetting1
                ObjSetting1.MdiParent = Me
                ObjSetting1.Show()

            End If
        Else
            ObjSetting1 = New frmSetting1
            ObjSetting1.MdiParent = Me
            ObjSetting1.Show()

        End If
    End Sub

    Private Sub mnumapsim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnumapsim.Click
        If IsNothing(ObjSimMap) = False Then
            If ObjSimMap.IsDisposed = False Then
                ObjSimMap.Show()
                ObjSimMap.BringToFront()
            Else
                ObjSimMap = New frmSimCardMap
                ObjSimMap.MdiParent = Me
                ObjSimMap.Show()

            End If
        Else
            ObjSimMap = New frmSimCardMap
            ObjSimMap.MdiParent = Me
            ObjSimMap.Show()

        End If
    End Sub

    Private Sub mnuactivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuactivate.Click
        If IsNothing(ObjActivate) = False Then
            If ObjActivate.IsDisposed = False Then
                ObjActivate.Show()
                ObjActivate.BringToFront()
            Else
                ObjActivate = New frmActivate
                ObjActivate.MdiParent = Me
                ObjActivate.Show()

            End If
        Else
            ObjActivate = New frmActivate
            ObjActivate.MdiParent = Me
            ObjActivate.Show()

        End If
    End Sub

    Private Sub mnufailerror_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnufailerror.Click
        If IsNothing(ObjFailError) = False Then
            If ObjFailError.IsDisposed = False Then
                ObjFailError.Show()
                ObjFailError.BringToFront()
            Else
                ObjFailError = New FailError
                ObjFailError.MdiParent = Me
                ObjFailError.Show()

            End If
        Else
            ObjFailError = New FailError
            ObjFailError.MdiParent = Me
            ObjFailError.Show()

        End If

    End Sub

    ''' <summary>
    ''' Resends failed calls. Each fail row whose attempt is below FTry becomes a new outbox entry
    ''' at priority FPrior with attempt one higher, and the fail row is then deleted. With FTry at
    ''' 3, a row at attempt 2 goes out as attempt 3, while a row at attempt 3 is not selected.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Dim outboxNo As Integer = -1
        com6 = New OleDb.OleDbCommand("select * from fail where attempt < ? ", con)
        com6.Parameters.AddWithValue("@attempt", FTry)
        dr6 = com6.ExecuteReader
        While dr6.Read = True
            ' Lets the window repaint and handle other events between rows when the list is long.
            Application.DoEvents()
            ' Only the first row calls FindNextNo, and later rows count on from it: a first result
            ' of 57 gives 57, 58 and 59 for three rows.
            If outboxNo = -1 Then
                outboxNo = FindNextNo("outbox")
            Else
                outboxNo = outboxNo + 1
            End If
            ' The outbox entry is created before the fail row is deleted by autono, so an error in
            ' CreateOutBoxEntry leaves that fail row in place.
            CreateOutBoxEntry(outboxNo, dr6.Item("mobileno"), dr6.Item("audiopath"), dr6.Item("channel"), FPrior, dr6.Item("attempt") + 1)
            com2 = New OleDb.OleDbCommand("delete from fail where autono=? ", con)
            com2.Parameters.AddWithValue("@autono", dr6.Item("autono"))
            com2.ExecuteNonQuery()

        End While
        dr6.Close()

    End Sub

    ''' <summary>
    ''' Only Timer2 drives resending. These two handlers switch it on or off and keep just one
    ''' button of the pair enabled.
    ''' </summary>
    Private Sub startresendtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles startresendtool.Click
        startresendtool.Enabled = False
        stopresendtool.Enabled = True
        Timer2.Enabled = True
    End Sub

    Private Sub stopresendtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopresendtool.Click
        startresendtool.Enabled = True
        stopresendtool.Enabled = False
        Timer2.Enabled = False
    End Sub

    Private Sub mnusmssettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnusmssettings.Click
        If IsNothing(ObjSMSSetting) = False Then
            If ObjSMSSetting.IsDisposed = False Then
                ObjSMSSetting.Show()
                ObjSMSSetting.BringToFront()
            Else
                ObjSMSSetting = New frmSMSSetting
                ObjSMSSetting.MdiParent = Me
                ObjSMSSetting.Show()

            End If
        Else
            ObjSMSSetting = New frmSMSSetting
            ObjSMSSetting.MdiParent = Me
            ObjSMSSetting.Show()

        End If
    End Sub

    ''' <summary>
    ''' Starts the executable named here directly from the application's startup folder, without the
    ''' shell. A missing file or any other start error is swallowed, so nothing appears on screen.
    ''' </summary>
    Private Sub mnuvoipsettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuvoipsettings.Click
        Try
            Dim ExePath As String = Application.StartupPath + "\brasatix-sipua.exe"
            Dim P1 As New Process
            Dim PI As New ProcessStartInfo(ExePath)
            PI.UseShellExecute = False
            PI.CreateNoWindow = False
            P1.StartInfo = PI
            P1.Start()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Drives ObjVoiceCallNew, the form that Load creates. It marks that form's four start-all
    ''' groups as started, then calls its 32 start handlers in channel order. The 31 pauses of 100
    ''' ms run on the UI thread, so the window stops responding for about 3.1 seconds.
    ''' </summary>
    Private Sub mnuStartAllChannel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStartAllChannel.Click
        ObjVoiceCallNew.cmdstartall.Enabled = False
        ObjVoiceCallNew.cmdstopall.Enabled = True

        ObjVoiceCallNew.cmdstartall2.Enabled = False
        ObjVoiceCallNew.cmdstopall2.Enabled = True

        ObjVoiceCallNew.cmdstartall3.Enabled = False
        ObjVoiceCallNew.cmdstopall3.Enabled = True

        ObjVoiceCallNew.cmdstartall4.Enabled = False
        ObjVoiceCallNew.cmdstopall4.Enabled = True
        ' Each handler is called directly with this menu's sender and e, not raised through its
        ' button.
        ObjVoiceCallNew.cmdstart1_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart2_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart3_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart4_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart5_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart6_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart7_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart8_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart9_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart10_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart11_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart12_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart13_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart14_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart15_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart16_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart17_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart18_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart19_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart20_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart21_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart22_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart23_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart24_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart25_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart26_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart27_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart28_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart29_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart30_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart31_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstart32_Click(sender, e)
        ' The menu pair flips only after all 32 handlers have run.
        mnuStartAllChannel.Enabled = False
        mnuStopAllChannel.Enabled = True

    End Sub

    ''' <summary>
    ''' Reverse of start-all: it re-enables the four start-all groups, then calls the 32 stop
    ''' handlers in order with the same 31 pauses of 100 ms, about 3.1 seconds in all, before
    ''' flipping the menu pair back.
    ''' </summary>
    Private Sub mnuStopAllChannel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStopAllChannel.Click
        ObjVoiceCallNew.cmdstartall.Enabled = True
        ObjVoiceCallNew.cmdstopall.Enabled = False

        ObjVoiceCallNew.cmdstartall2.Enabled = True
        ObjVoiceCallNew.cmdstopall2.Enabled = False

        ObjVoiceCallNew.cmdstartall3.Enabled = True
        ObjVoiceCallNew.cmdstopall3.Enabled = False

        ObjVoiceCallNew.cmdstartall4.Enabled = True
        ObjVoiceCallNew.cmdstopall4.Enabled = False

        ObjVoiceCallNew.cmdstop1_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop2_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop3_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop4_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop5_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop6_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop7_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop8_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop9_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop10_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop11_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop12_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop13_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop14_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop15_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop16_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop17_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop18_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop19_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop20_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop21_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop22_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop23_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop24_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop25_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop26_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop27_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop28_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop29_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop30_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop31_Click(sender, e)
        System.Threading.Thread.Sleep(100)
        ObjVoiceCallNew.cmdstop32_Click(sender, e)
        mnuStartAllChannel.Enabled = True
        mnuStopAllChannel.Enabled = False

    End Sub

    ''' <summary>
    ''' Deletes every outbox row after a Yes. RefreshCaption runs on either answer, and any error is
    ''' shown in a message box.
    ''' </summary>
    Private Sub mnuDeleteOutbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteOutbox.Click
        Try
            If MessageBox.Show("Are You Sure Want To Delete All Records From Outbox?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                com = New OleDb.OleDbCommand("delete from outbox", con)
                com.ExecuteNonQuery()
            End If
            RefreshCaption()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Same confirm-then-delete for the success table, with the same refresh and error message.
    ''' </summary>
    Private Sub mnuDeleteSuccess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteSuccess.Click
        Try
            If MessageBox.Show("Are You Sure Want To Delete All Records From Success?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                com = New OleDb.OleDbCommand("delete from success", con)
                com.ExecuteNonQuery()
            End If
            RefreshCaption()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same confirm-then-delete for fail, but without a Try, so a failing delete leaves this
    ''' handler as an unhandled exception and the captions are not refreshed.
    ''' </summary>
    Private Sub mnuDeleteFail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteFail.Click
        If MessageBox.Show("Are You Sure Want To Delete All Records From Failure?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            com = New OleDb.OleDbCommand("delete from fail", con)
            com.ExecuteNonQuery()
        End If
        RefreshCaption()
    End Sub
End Class
