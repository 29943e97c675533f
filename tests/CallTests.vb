''' <summary>The Voice Call Details screen and its channels, through the SIP client stand-in.</summary>
Public Class CallTests
    ''' <summary>A silent 8 kHz mono 16-bit WAV of the given seconds.</summary>
    Private Function Wav(ByVal name As String, ByVal seconds As Double) As String
        Dim file = Path.Combine(Folder, name)
        Dim size = CInt(seconds * 16000)
        Using w As New BinaryWriter(System.IO.File.Create(file))
            w.Write("RIFF".ToCharArray) : w.Write(36 + size) : w.Write("WAVE".ToCharArray)
            w.Write("fmt ".ToCharArray) : w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(8000) : w.Write(16000) : w.Write(CShort(2)) : w.Write(CShort(16))
            w.Write("data".ToCharArray) : w.Write(size) : w.Write(New Byte(size - 1) {})
        End Using
        Return file
    End Function

    Private Sub Queue(ByVal no As Integer, ByVal mobile As String, ByVal audio As String, ByVal channel As String)
        Execute(String.Format("insert into outbox values({0},'{1}','{2}','{3}',#{4}#,1,'Pending','{0}',0)", no, mobile, audio, channel, Format(Now, "M/d/yyyy HH:mm:ss")))
    End Sub

    <Fact>
    Public Sub ChannelCallsItsRowsAndFilesEachAsSuccessOrFail()
        Ui.Run(Sub()
                   Dim good = Wav("good.wav", 0.3)
                   Queue(1, "5550001", good, "Channel1")
                   Queue(2, "55-x", good, "Channel1")
                   Queue(3, "5550003", Path.Combine(Folder, "missing.wav"), "Any")
                   Queue(4, "5550004", good, "Channel2")
                   Dim main = StartProgram()
                   Dim calls = ObjVoiceCallNew
                   calls.Timer1.Interval = 200
                   calls.cmdstart1.PerformClick()
                   Assert.True(WaitFor(Function() CInt(Scalar("select count(*) from outbox")) = 1, 30))
                   Assert.Equal("5550004", Scalar("select mobileno from outbox"))
                   Assert.Equal(True, Scalar("select callcomplete from success where mobileno='5550001'"))
                   Assert.DoesNotContain(vbLf, CStr(Scalar("select detail from success where mobileno='5550001'")))
                   Assert.Equal("Channel1", Scalar("select processbychannel from success where mobileno='5550001'"))
                   Assert.Equal("Invalid number 55-x", Scalar("select failreason from fail where mobileno='55-x'"))
                   Assert.StartsWith("Invalid audio file", Scalar("select failreason from fail where mobileno='5550003'"))
                   Pump(0.5)
                   Assert.Equal("5550003", calls.lblmobile1.Text)
                   Assert.StartsWith("Failed: Invalid audio file", calls.lblstatus1.Text)
                   Assert.Contains("Calling 5550001", calls.txtlog1.Text)
                   calls.cmdstop1.PerformClick()
                   Assert.True(Voiceflag(1))
                   Assert.True(calls.cmdstart1.Enabled)
                   main.senttool.PerformClick()
                   Pump(0.3)
                   ObjSent.searchtool.PerformClick()
                   ObjSent.cmbcomplete.Text = "True"
                   ObjSent.cmdsearch.PerformClick()
                   Assert.Equal("5550001", ObjSent.lsvsend.Items.Cast(Of ListViewItem).Single().SubItems(2).Text)
                   Assert.Equal("", String.Join(" | ", Boxes))
               End Sub)
    End Sub

    <Fact>
    Public Sub ChannelSettingsRowGovernsHoursDefaultFileAndMaxPlay()
        Ui.Run(Sub()
                   Dim message = Wav("message.wav", 3)
                   Dim beep = Wav("beep.wav", 0.2)
                   Execute("insert into settings values('Channel1',0,'" & beep & "','Before',1,0,5,0,'" & Format(Now.AddHours(1), "HH:mm") & "','23:59',3,1,False,0,0)")
                   Queue(1, "5550001", message, "Channel1")
                   Dim main = StartProgram()
                   ObjVoiceCallNew.cmdstart1.PerformClick()
                   Pump(3)
                   Assert.Equal("Pending", Scalar("select status from outbox"))
                   Assert.Equal("Outside call hours", Status(1))
                   ' Hours that run over midnight and hold now.
                   Execute("update settings set starttime='" & Format(Now.AddHours(2), "HH:mm") & "', endtime='" & Format(Now.AddHours(1), "HH:mm") & "' where channel='Channel1'")
                   Assert.True(WaitFor(Function() CInt(Scalar("select count(*) from success")) = 1, 15))
                   Assert.Equal(False, Scalar("select callcomplete from success"))
                   Pump(1.5)
                   Assert.Equal("Success", Status(1))
                   Assert.Contains("/play """ & beep & """ /play """ & message & """", VoiceLog(1))
                   Assert.Contains("/maxplay 1", VoiceLog(1))
               End Sub)
    End Sub

    <Fact>
    Public Sub ResendComposeResendPlacesEveryQueuedNumberOnce()
        Ui.Run(Sub()
                   Dim stamp = "#" & Format(Now, "M/d/yyyy HH:mm:ss") & "#"
                   Execute("insert into success values(1,'9201','a.wav','Any','Channel1'," & stamp & ",1," & stamp & ",1,5,True,'Answered','','1','')")
                   Execute("insert into success values(2,'9202','a.wav','Any','Channel1'," & stamp & ",1," & stamp & ",1,5,True,'Answered','','2','')")
                   Dim main = StartProgram()
                   main.senttool.PerformClick()
                   Pump(0.3)
                   ObjSent.lsvsend.Items(0).Checked = True
                   ObjSent.resendtool.PerformClick()
                   main.cmdcompose.PerformClick()
                   Pump(0.3)
                   ObjCompose.txtmobileno.Text = "5557"
                   ObjCompose.txtaudio.Text = "a.wav"
                   ObjCompose.cmbchannel.Text = "Channel1"
                   ObjCompose.cmdsend.PerformClick()
                   ObjSent.lsvsend.Items(1).Checked = True
                   ObjSent.resendtool.PerformClick()
                   Assert.Equal(3, CInt(Scalar("select count(*) from outbox")))
                   ObjVoiceCallNew.cmdstart1.PerformClick()
                   Assert.True(WaitFor(Function() CInt(Scalar("select count(*) from outbox")) = 0, 20))
                   For Each mobile In {"9201", "5557", "9202"}
                       Assert.Equal(1, CInt(Scalar("select count(*) from fail where mobileno='" & mobile & "'")))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub CallCutOffByExitIsPlacedAfterRestart()
        Ui.Run(Sub()
                   Queue(1, "5550001", Wav("good.wav", 0.1), "Any")
                   Execute("update outbox set status='Processing'")
                   Dim main = StartProgram()
                   Assert.Equal("Pending", Scalar("select status from outbox"))
                   ObjVoiceCallNew.cmdstart1.PerformClick()
                   Assert.True(WaitFor(Function() CInt(Scalar("select count(*) from success where mobileno='5550001'")) = 1, 15))
               End Sub)
    End Sub

    <Fact>
    Public Sub ChannelWithoutTheClientStopsWithTheReasonInItsLog()
        Ui.Run(Sub()
                   VoiceCallClass.SipClient = Path.Combine(Folder, "none.exe")
                   Queue(1, "5550001", Wav("good.wav", 0.1), "Any")
                   Dim main = StartProgram()
                   ObjVoiceCallNew.cmdstart2.PerformClick()
                   Assert.True(WaitFor(Function() Voiceflag(2), 10))
                   Assert.Contains("Cannot run the SIP client", VoiceLog(2))
                   Assert.Equal("Pending", Scalar("select status from outbox"))
               End Sub)
    End Sub

    <Fact>
    Public Sub StartAllAndStopAllDriveEveryChannelAndClearLogEmptiesTheLogs()
        Ui.Run(Sub()
                   Dim main = StartProgram()
                   Dim calls = ObjVoiceCallNew
                   Dim interval = calls.Timer1.Interval
                   calls.Timer1.Interval = 200
                   calls.cmdstart1.Enabled = False : calls.cmdstart32.Enabled = False
                   ObjPBSignal(1) = Path.Combine(Folder, "missing.png")
                   MobNo(32) = "7777"
                   Assert.True(WaitFor(Function() calls.lblmobile32.Text = "7777", 5))
                   ObjPBSignal(1) = ""
                   calls.Timer1.Interval = interval
                   main.mnuStartAllChannel.PerformClick()
                   Assert.True(Enumerable.Range(1, 32).All(Function(n) Not Voiceflag(n)))
                   Assert.False(calls.cmdstart32.Enabled)
                   main.mnuStopAllChannel.PerformClick()
                   Assert.True(Enumerable.Range(1, 32).All(Function(n) Voiceflag(n)))
                   Assert.True(calls.cmdstart32.Enabled And Not calls.cmdstop32.Enabled And calls.cmbvol32.Enabled)
                   For Each part In {(calls.cmdstartall, calls.cmdstopall, 1, 10), (calls.cmdstartall2, calls.cmdstopall2, 11, 20), (calls.cmdstartall3, calls.cmdstopall3, 21, 30), (calls.cmdstartall4, calls.cmdstopall4, 31, 32)}
                       calls.TabControl1.SelectedTab = part.Item1.Parent
                       Pump(0.2)
                       part.Item1.PerformClick()
                       Assert.True(Enumerable.Range(part.Item3, part.Item4 - part.Item3 + 1).All(Function(n) Not Voiceflag(n)))
                       part.Item2.PerformClick()
                       Assert.True(Enumerable.Range(part.Item3, part.Item4 - part.Item3 + 1).All(Function(n) Voiceflag(n)))
                   Next
                   Assert.True(WaitFor(Function() Enumerable.Range(1, 32).All(Function(n) Not thrVoiceCall(n).IsAlive), 10))
                   For Each clear In {calls.cmdclear1, calls.cmdclear2, calls.cmdclear3, calls.cmdclear4}
                       calls.TabControl1.SelectedTab = clear.Parent
                       Pump(0.2)
                       clear.PerformClick()
                   Next
                   Assert.True(Enumerable.Range(1, 32).All(Function(n) VoiceLog(n) = " "))
                   Assert.Equal("", String.Join(" | ", Boxes))
                   main.mnuStartAllChannel.PerformClick()
                   main.Close()
                   Assert.True(Enumerable.Range(1, 32).All(Function(n) Voiceflag(n) And objVoiceCallClass(n) Is Nothing))
               End Sub)
    End Sub

    <Fact>
    Public Sub OlderTenChannelScreenStartsAndStopsItsChannels()
        Ui.Run(Sub()
                   Dim main = StartProgram()
                   Dim older As New frmStartVoiceCall With {.MdiParent = main}
                   older.Show()
                   Pump(0.3)
                   older.cmdstartall.PerformClick()
                   Assert.True(Enumerable.Range(1, 10).All(Function(n) Not Voiceflag(n)))
                   older.cmdstopall.PerformClick()
                   older.cmdclear.PerformClick()
                   Assert.True(Enumerable.Range(1, 10).All(Function(n) Voiceflag(n)))
                   Assert.Equal("", String.Join(" | ", Boxes))
               End Sub)
    End Sub
End Class
