''' <summary>Compose, Reply and Contacts.</summary>
Public Class ComposeTests
    <Fact>
    Public Sub ComposeQueuesTypedNumbersAndGroupNowAndScheduled()
        Ui.Run(Sub()
                   Execute("insert into groupmaster values('Friends',2)")
                   Execute("insert into contactmaster values('A','B','6001','Friends',True)")
                   Execute("insert into contactmaster values('C','D','6002','Friends',True)")
                   Execute("insert into contactmaster values('E','F','6003','Friends',False)")
                   Dim main = StartProgram()
                   main.cmdcompose.PerformClick()
                   Pump(0.3)
                   Dim compose = ObjCompose
                   compose.cmdsend.PerformClick()
                   compose.txtmobileno.Text = "5551, 5552"
                   compose.cmdsend.PerformClick()
                   Pump(0.3)
                   Assert.Equal({"Cann't Empty: Please Enter Mobile No or Select Group.", "Cann't Empty: Please Select Audio File."}, Boxes)
                   compose.cmbgroup.Text = "Friends"
                   compose.txtaudio.Text = "/tmp/hello.wav"
                   compose.cmbchannel.Text = "Channel1"
                   compose.cmdsend.PerformClick()
                   Assert.Equal(4, CInt(Scalar("select count(*) from outbox where status='Pending' and channel='Channel1' and attempt=0")))
                   Assert.Equal(0, CInt(Scalar("select count(*) from outbox where mobileno='6003'")))

                   main.mnucompose.PerformClick()
                   Pump(0.3)
                   Assert.True(compose.chkschedule.Checked)
                   compose.dtpdate.Value = Today.AddDays(1)
                   compose.dtptime.Value = Today.AddHours(9)
                   compose.cmdsend.PerformClick()
                   Assert.Equal(4, CInt(Scalar("select count(*) from schedule where status='UnProcessed'")))
                   Assert.Equal(Today.AddDays(1), CDate(Scalar("select scheduledate from schedule where mobileno='5552'")))
                   Assert.Equal(TimeSpan.FromHours(9), CDate(Scalar("select scheduletime from schedule where mobileno='5552'")).TimeOfDay)
                   Assert.Equal(4, CInt(Scalar("select count(*) from outbox")))
               End Sub)
    End Sub

    <Fact>
    Public Sub ReplyFillsTheNumberOfTheCheckedRow()
        Ui.Run(Sub()
                   Execute("insert into outbox values(1,'5557001','a.wav','Any',Now(),1,'Pending','1',0)".Replace("Now()", "#" & Format(Now, "M/d/yyyy HH:mm:ss") & "#"))
                   Dim main = StartProgram()
                   main.outboxtool.PerformClick()
                   Pump(0.3)
                   ObjOutbox.lsvoutbox.Items(0).Checked = True
                   ObjOutbox.replytool.PerformClick()
                   Pump(0.3)
                   Assert.Equal("5557001", ObjCompose.txtmobileno.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ContactsAddEditDeactivateAndDeleteKeepGroupCounts()
        Ui.Run(Sub()
                   Execute("insert into groupmaster values('Team',0)")
                   Dim main = StartProgram()
                   main.contacttool.PerformClick()
                   Pump(0.3)
                   Dim contacts = ObjContact
                   contacts.addtool1.PerformClick()
                   contacts.txtfname.Text = "Ann"
                   contacts.cmbgroup.Text = "Team"
                   contacts.savetool1.PerformClick()
                   Assert.Contains("Cann't Empty: Please Enter Mobile No.", Boxes)
                   contacts.txtmobile.Text = "7001"
                   contacts.savetool1.PerformClick()
                   Pump(0.3)
                   Assert.Equal(1, CInt(Scalar("select noofcontact from groupmaster where groupname='Team'")))
                   Assert.Equal("Contacts (1)", main.cmdcontact.Text)
                   main.grouptool.PerformClick()
                   Pump(0.3)
                   Assert.Equal("7001", ObjGroup.lsvcontact.Items(0).SubItems(2).Text)

                   contacts.lsvcontact.Items(0).Checked = True
                   contacts.edittool1.PerformClick()
                   contacts.txtlname.Text = "Lee"
                   contacts.chkactive.Checked = False
                   contacts.savetool1.PerformClick()
                   Assert.Equal("Lee", Scalar("select lastname from contactmaster where mobileno='7001'"))
                   Assert.Equal(0, CInt(Scalar("select noofcontact from groupmaster where groupname='Team'")))
                   Assert.Equal("Contacts", main.cmdcontact.Text)

                   contacts.lsvcontact.Items(0).Checked = True
                   Answer = "Yes"
                   contacts.deletetool1.PerformClick()
                   Assert.Equal(0, CInt(Scalar("select count(*) from contactmaster")))
               End Sub)
    End Sub
End Class
