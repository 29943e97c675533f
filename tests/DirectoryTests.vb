''' <summary>Voice Profile and Outbox From Directory.</summary>
Public Class DirectoryTests
    <Fact>
    Public Sub SavedProfileShowsInBothProfileLists()
        Ui.Run(Sub()
                   Dim main = StartProgram()
                   main.mnuvoiceprofile.PerformClick()
                   Pump(0.3)
                   ObjVoicePrfl.addtool1.PerformClick()
                   ObjVoicePrfl.savetool1.PerformClick()
                   Assert.Contains("Cann't Empty: Please Enter Profile Name.", Boxes)
                   ObjVoicePrfl.txtname.Text = "Morning"
                   ObjVoicePrfl.txtaudio.Text = "/tmp/morning.wav"
                   ObjVoicePrfl.cmbchannel.Text = "Channel2"
                   ObjVoicePrfl.savetool1.PerformClick()
                   Pump(0.3)
                   Assert.Equal(1, ObjVoicePrfl.lsvprofile.Items.Count)
                   main.mnuoutdir.PerformClick()
                   main.mnuuser.PerformClick()
                   Pump(0.3)
                   Assert.Contains("Morning", ObjDirOutbox.cmbprofile.Items.Cast(Of Object)().Select(Function(o) o.ToString))
                   Assert.Contains("Morning", ObjUserMgt.cmbprofile.Items.Cast(Of Object)().Select(Function(o) o.ToString))
               End Sub)
    End Sub

    <Fact>
    Public Sub StartedFolderQueuesEachDroppedListOnceUntilStopped()
        Ui.Run(Sub()
                   Dim lists = Path.Combine(Folder, "lists")
                   Directory.CreateDirectory(lists)
                   Execute("insert into voiceprofile values('Evening','/audio/evening.wav','Channel4',3)")
                   Dim main = StartProgram()
                   main.mnuoutdir.PerformClick()
                   Pump(0.3)
                   Dim form = ObjDirOutbox
                   form.txtpath.Text = lists
                   form.txtaudio.Text = "/audio"
                   form.cmbprofile.Text = "Evening"
                   form.cmdsave.PerformClick()
                   form.cmdstart.PerformClick()
                   File.WriteAllLines(Path.Combine(lists, "one.txt"), {"5551001", "5551002,special.wav"})
                   Assert.True(WaitFor(Function() CInt(Scalar("select count(*) from outbox")) = 2, 10))
                   Assert.Equal("/audio/evening.wav", Scalar("select audiopath from outbox where mobileno='5551001'"))
                   Assert.Equal(Path.Combine("/audio", "special.wav"), Scalar("select audiopath from outbox where mobileno='5551002'"))
                   Assert.Equal("Channel4", Scalar("select channel from outbox where mobileno='5551002'"))
                   Assert.Equal(3, CInt(Scalar("select priority from outbox where mobileno='5551002'")))
                   File.WriteAllLines(Path.Combine(lists, "two.txt"), {"5552001"})
                   Assert.True(WaitFor(Function() CInt(Scalar("select count(*) from outbox")) = 3, 10))
                   Assert.True(WaitFor(Function() Directory.GetFiles(lists).Length = 0, 5))
                   form.cmdstop.PerformClick()
                   Pump(1.5)
                   File.WriteAllLines(Path.Combine(lists, "three.txt"), {"5553001"})
                   Pump(3)
                   Assert.Equal(3, CInt(Scalar("select count(*) from outbox")))
                   form.cmdclose.PerformClick()
                   main.mnuoutdir.PerformClick()
                   Pump(0.3)
                   ObjDirOutbox.cmdstart.PerformClick()
                   Assert.True(WaitFor(Function() CInt(Scalar("select count(*) from outbox")) = 4, 10))
                   Pump(2.5)
                   Assert.Equal(4, CInt(Scalar("select count(*) from outbox")))
                   Assert.Equal(1, CInt(Scalar("select count(*) from outbox where mobileno='5553001'")))
                   Assert.Empty(Directory.GetFiles(lists))
               End Sub)
    End Sub
End Class
