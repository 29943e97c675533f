''' <summary>The main window: captions, scheduler, resend and the delete commands.</summary>
Public Class MainWindowTests
    Private Function Stamp(ByVal time As Date) As String
        ' Formats a time as a Jet date literal, month/day/year with a 24-hour clock, between #
        ' signs.
        Return "#" & Format(time, "M/d/yyyy HH:mm:ss") & "#"
    End Function

    <Fact>
    Public Sub SchedulerMovesDueEntriesOnlyWhileStartedAndKeepsItsStateOverARestart()
        Ui.Run(Sub()
                   Dim due = Now.AddMinutes(-1)
                   ' Entry 1 fell due a minute ago. Its date column holds the day, and its time
                   ' column holds the time of day on the first day of year 1. Entry 2 is due
                   ' tomorrow at midnight, and entry 3 is due but paused, so only entry 1 may
                   ' move.
                   Execute("insert into schedule values(1,'8001','a.wav','Any',1," & Stamp(due.Date) & "," & Stamp(New Date(1, 1, 1).Add(due.TimeOfDay)) & ",'UnProcessed')")
                   Execute("insert into schedule values(2,'8002','a.wav','Any',1," & Stamp(Today.AddDays(1)) & "," & Stamp(New Date(1, 1, 1)) & ",'UnProcessed')")
                   Execute("insert into schedule values(3,'8003','a.wav','Any',1," & Stamp(due.Date) & "," & Stamp(New Date(1, 1, 1).Add(due.TimeOfDay)) & ",'Pause')")
                   Dim main = StartProgram()
                   ' Stop is clicked before Start, so the start click turns the scheduler on from
                   ' the stopped state.
                   main.stopschtool.PerformClick()
                   main.startschtool.PerformClick()
                   ' Up to ten seconds are allowed for the due entry to reach the outbox; it must
                   ' then be marked Processed.
                   Assert.True(WaitFor(Function() CInt(Scalar("select count(*) from outbox")) = 1, 10))
                   Assert.Equal("8001", Scalar("select mobileno from outbox"))
                   Assert.Equal("Processed", Scalar("select status from schedule where autono=1"))
                   ' Two more seconds of running must add nothing: entry 1 is not moved twice, and
                   ' entries 2 and 3 stay put.
                   Pump(2)
                   Assert.Equal(1, CInt(Scalar("select count(*) from outbox")))

                   ' A new main window acts as a restart; its menu must show the scheduler as
                   ' started, the state it had before closing.
                   main.Close()
                   main = New MDIParent
                   main.Show()
                   Pump(0.5)
                   Assert.True(main.mnustopsch.Enabled)
                   Assert.False(main.mnustartsch.Enabled)
                   ' While the scheduler is stopped, the newly due entry 4 must stay out of the
                   ' outbox for three seconds. The next restart must then open with Start enabled.
                   main.mnustopsch.PerformClick()
                   Execute("insert into schedule values(4,'8004','a.wav','Any',1," & Stamp(due.Date) & "," & Stamp(New Date(1, 1, 1).Add(due.TimeOfDay)) & ",'UnProcessed')")
                   Pump(3)
                   Assert.Equal(1, CInt(Scalar("select count(*) from outbox")))
                   main.Close()
                   main = New MDIParent
                   main.Show()
                   Pump(0.5)
                   Assert.True(main.mnustartsch.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub ResendMovesFailRowsBelowTheAttemptLimit()
        Ui.Run(Sub()
                   ' The Default channel allows two attempts and gives resent rows priority 7.
                   Execute("update settings set failattempt=2, failpriority=7 where channel='Default'")
                   ' The two fail rows differ in their last column, the attempt count: 1 is below
                   ' the limit of two, and 2 is not.
                   Execute("insert into fail values(1,'9101','a.wav','Channel2','Channel2'," & Stamp(Now) & ",1," & Stamp(Now) & ",0,'Busy','','Busy','1',1)")
                   Execute("insert into fail values(2,'9102','a.wav','Channel2','Channel2'," & Stamp(Now) & ",1," & Stamp(Now) & ",0,'Busy','','Busy','2',2)")
                   Dim main = StartProgram()
                   ' The interval is cut to 200 ms before resending starts, so the move is
                   ' expected within the five-second wait.
                   main.Timer2.Interval = 200
                   main.startresendtool.PerformClick()
                   Assert.True(WaitFor(Function() CInt(Scalar("select count(*) from outbox")) = 1, 5))
                   Assert.Equal("9101", Scalar("select mobileno from outbox"))
                   ' The moved row takes priority 7 from the settings instead of its own 1, and
                   ' its attempt count goes from 1 to 2; the row at the limit stays in fail.
                   Assert.Equal(7, CInt(Scalar("select priority from outbox")))
                   Assert.Equal(2, CInt(Scalar("select attempt from outbox")))
                   Assert.Equal("9102", Scalar("select mobileno from fail"))
                   main.stopresendtool.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub ResendButtonsQueueCheckedRowsUnderFreshNumbers()
        Ui.Run(Sub()
                   ' Outbox already holds autono 5, so rows resent from success and then from fail
                   ' are expected under 6 and 7.
                   Execute("insert into outbox values(5,'9000','a.wav','Any'," & Stamp(Now) & ",1,'Pending','5',0)")
                   Execute("insert into success values(1,'9201','a.wav','Any','Channel1'," & Stamp(Now) & ",2," & Stamp(Now) & ",1,5,True,'Answered','','1','')")
                   Execute("insert into fail values(1,'9301','b.wav','Channel3','Channel3'," & Stamp(Now) & ",4," & Stamp(Now) & ",0,'Busy','','Busy','1',0)")
                   Dim main = StartProgram()
                   main.senttool.PerformClick()
                   Pump(0.3)
                   ' The only row of the list is checked before its resend button is clicked.
                   ObjSent.lsvsend.Items(0).Checked = True
                   ObjSent.resendtool.PerformClick()
                   Assert.Equal("9201", Scalar("select mobileno from outbox where autono=6"))
                   main.failuretool.PerformClick()
                   Pump(0.3)
                   ObjFailure.lsvfailure.Items(0).Checked = True
                   ObjFailure.resendtool.PerformClick()
                   Assert.Equal("9301", Scalar("select mobileno from outbox where autono=7"))
                   ' The resent fail row starts again at attempt 1, though it had 4, and it leaves
                   ' the fail table.
                   Assert.Equal(1, CInt(Scalar("select attempt from outbox where autono=7")))
                   Assert.Equal(0, CInt(Scalar("select count(*) from fail")))
               End Sub)
    End Sub

    <Fact>
    Public Sub DeleteCommandsEmptyTheirTableOnlyAfterYesAndCaptionsFollow()
        Ui.Run(Sub()
                   ' One outbox row is from today and one is three days old. The outbox caption
                   ' counts both, while the Today label counts only today's row.
                   Execute("insert into outbox values(1,'9000','a.wav','Any'," & Stamp(Now) & ",1,'Pending','1',0)")
                   Execute("insert into outbox values(2,'9001','a.wav','Any'," & Stamp(Now.AddDays(-3)) & ",1,'Pending','2',0)")
                   Execute("insert into success values(1,'9201','a.wav','Any','Channel1'," & Stamp(Now) & ",2," & Stamp(Now) & ",1,5,True,'Answered','','1','')")
                   Execute("insert into fail values(1,'9301','b.wav','Channel3','Channel3'," & Stamp(Now) & ",4," & Stamp(Now) & ",0,'Busy','','Busy','1',0)")
                   Dim main = StartProgram()
                   Assert.Equal("Outbox (2)", main.cmdoutbox.Text)
                   Assert.Equal("Today : 1", main.lblout.Text)
                   Assert.Equal("Success (1)", main.cmdsent.Text)
                   Assert.Equal("Fail (1)", main.cmdfailure.Text)
                   ' Answer is still No, as each test's setup leaves it, so these confirmations
                   ' are declined and every table keeps its rows.
                   main.mnuDeleteOutbox.PerformClick()
                   main.mnuDeleteSuccess.PerformClick()
                   main.mnuDeleteFail.PerformClick()
                   Assert.Equal(2, CInt(Scalar("select count(*) from outbox")))
                   Assert.Equal(1, CInt(Scalar("select count(*) from success")))
                   Assert.Equal(1, CInt(Scalar("select count(*) from fail")))
                   ' With Yes, each delete empties its whole table, and the captions then drop
                   ' their count instead of showing zero.
                   Answer = "Yes"
                   main.mnuDeleteOutbox.PerformClick()
                   main.mnuDeleteSuccess.PerformClick()
                   main.mnuDeleteFail.PerformClick()
                   Assert.Equal(0, CInt(Scalar("select count(*) from outbox")) + CInt(Scalar("select count(*) from success")) + CInt(Scalar("select count(*) from fail")))
                   Assert.Equal("Outbox", main.cmdoutbox.Text)
                   Assert.Equal("Success", main.cmdsent.Text)
                   Assert.Equal("Fail", main.cmdfailure.Text)
                   Assert.Equal("Today : 0", main.lblout.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ScheduleEntriesPauseAndResumeTheCheckedEntry()
        Ui.Run(Sub()
                   ' Both entries fall due two days ahead, so the scheduler cannot move them
                   ' during the test.
                   Execute("insert into schedule values(1,'8101','a.wav','Any',1," & Stamp(Today.AddDays(2)) & "," & Stamp(New Date(1, 1, 1, 10, 30, 0)) & ",'UnProcessed')")
                   Execute("insert into schedule values(2,'8102','a.wav','Any',1," & Stamp(Today.AddDays(2)) & "," & Stamp(New Date(1, 1, 1, 11, 0, 0)) & ",'UnProcessed')")
                   Dim main = StartProgram()
                   main.mnuschentries.PerformClick()
                   Pump(0.3)
                   ' Items(0) must be entry 1, since only that entry's status changes. It is
                   ' checked again before Resume.
                   ObjSchedule.lsvschedule.Items(0).Checked = True
                   ObjSchedule.pausetool.PerformClick()
                   Assert.Equal("Pause", Scalar("select status from schedule where autono=1"))
                   Assert.Equal("UnProcessed", Scalar("select status from schedule where autono=2"))
                   ObjSchedule.lsvschedule.Items(0).Checked = True
                   ObjSchedule.resumetool.PerformClick()
                   Assert.Equal("UnProcessed", Scalar("select status from schedule where autono=1"))
                   ' The caption still counts both entries after a pause and a resume.
                   Assert.Equal("Schedule (2)", main.cmdschedule.Text)
                   Assert.Equal("", String.Join(" | ", Boxes))
               End Sub)
    End Sub
End Class
