''' <summary>Export to Excel, CSV and text files, and the Groups import, through the Excel stand-in.</summary>
Public Class ExcelTests
    Private Shared ReadOnly Stamp As String = "#" & Format(Now, "M/d/yyyy HH:mm:ss") & "#"

    ''' <summary>The screens read the templates from the program's folder, here the test host's.</summary>
    Private Sub Templates()
        Dim data = Path.Combine(Application.StartupPath, "Data")
        Directory.CreateDirectory(data)
        For Each template In Directory.GetFiles(Path.Combine(Home, "Data"), "Dummy*")
            File.Copy(template, Path.Combine(data, Path.GetFileName(template)), True)
        Next
    End Sub

    ''' <summary>Exports through the button to each kind of file, then to a refused one; a field with a comma is quoted in CSV and text.</summary>
    Private Sub CheckExport(ByVal export As ToolStripItem, ByVal mobile As String, ByVal template As String, Optional ByVal comma As String = Nothing)
        For Each kind In {"xls", "xlsx", "csv", "txt"}
            FileName = Path.Combine(Folder, template & "." & kind)
            export.PerformClick()
            Assert.True(File.Exists(FileName), String.Join(" | ", Boxes))
            Dim lines = File.ReadAllLines(FileName)
            Assert.Contains(lines, Function(l) l.Contains(mobile))
            If kind.StartsWith("xls") Then Assert.Equal(File.ReadAllLines(Path.Combine(Home, "Data", template & ".xls"))(0), lines(0))
            If comma IsNot Nothing And Not kind.StartsWith("xls") Then Assert.Contains(lines, Function(l) l.Contains(mobile & ",""" & comma & ""","))
        Next
        FileName = Path.Combine(Folder, template & ".doc")
        export.PerformClick()
        Assert.False(File.Exists(FileName))
        Assert.Equal("Invalid Type: Invalid File Type", Boxes.Last)
        Boxes.Clear()
    End Sub

    <Fact>
    Public Sub EachScreenExportsItsRowsToExcelCsvAndText()
        Ui.Run(Sub()
                   Templates()
                   Execute("insert into inbox values(1,'4001','x,y.wav','Channel1'," & Stamp & ",5,True,'Answered','','In','')")
                   Execute("insert into outbox values(1,'4002','x,y.wav','Any'," & Stamp & ",1,'Pending','1',0)")
                   Execute("insert into success values(1,'4003','x,y.wav','Any','Channel1'," & Stamp & ",2," & Stamp & ",1,5,True,'Answered','','1','')")
                   Execute("insert into fail values(1,'4004','x,y.wav','Channel3','Channel3'," & Stamp & ",4," & Stamp & ",0,'Busy','','Busy','1',0)")
                   Execute("insert into schedule values(1,'4005','x,y.wav','Any',1," & Stamp & "," & Stamp & ",'UnProcessed')")
                   Execute("insert into groupmaster values('Club',1)")
                   Execute("insert into contactmaster values('Ann','Lee','4006','Club',True)")
                   Dim main = StartProgram()
                   main.inboxtool.PerformClick()
                   CheckExport(ObjInbox.exporttool, "4001", "DummyInbox", "x,y.wav")
                   main.outboxtool.PerformClick()
                   CheckExport(ObjOutbox.exporttool, "4002", "DummyOutbox", "x,y.wav")
                   main.senttool.PerformClick()
                   CheckExport(ObjSent.exporttool, "4003", "DummySuccess", "x,y.wav")
                   main.failuretool.PerformClick()
                   CheckExport(ObjFailure.exporttool, "4004", "DummyFail", "x,y.wav")
                   main.mnuschentries.PerformClick()
                   CheckExport(ObjSchedule.exporttool, "4005", "DummySchedule", "x,y.wav")
                   main.grouptool.PerformClick()
                   Pump(0.3)
                   Dim export As New ToolStripButton
                   AddHandler export.Click, Sub() ObjGroup.cmdexport.PerformClick()
                   CheckExport(export, "4006", "DummyGroup")
               End Sub)
    End Sub

    <Fact>
    Public Sub GroupsImportsContactsFromExcelAndCsvIntoTheSelectedGroup()
        Ui.Run(Sub()
                   Execute("insert into groupmaster values('Club',0)")
                   Execute("insert into groupmaster values('Other',0)")
                   Dim main = StartProgram()
                   main.grouptool.PerformClick()
                   Pump(0.3)
                   Dim groups = ObjGroup
                   groups.lsvgroup.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "Club").Selected = True
                   FileName = Path.Combine(Folder, "contacts.xls")
                   File.WriteAllLines(FileName, {"First Name" & vbTab & "Last Name" & vbTab & "Mobile No", "Ann" & vbTab & "Lee" & vbTab & "4101", "Bob" & vbTab & vbTab & "4102"})
                   groups.cmdimport.PerformClick()
                   Assert.Equal(2, CInt(Scalar("select count(*) from contactmaster where groupname='Club'")))
                   Assert.Equal(2, CInt(Scalar("select noofcontact from groupmaster where groupname='Club'")))
                   groups.lsvgroup.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "Club").Selected = True
                   FileName = Path.Combine(Folder, "contacts.csv")
                   File.WriteAllLines(FileName, {"First Name,Last Name,Mobile No", "Cid,Moe,4103"})
                   groups.cmdimport.PerformClick()
                   Assert.Equal(3, CInt(Scalar("select noofcontact from groupmaster where groupname='Club'")))
                   Assert.Equal("", Scalar("select lastname from contactmaster where mobileno='4102'"))
                   Assert.Equal(0, CInt(Scalar("select noofcontact from groupmaster where groupname='Other'")))
                   Assert.Equal("", String.Join(" | ", Boxes))

                   groups.lsvgroup.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "Club").Selected = True
                   FileName = Path.Combine(Folder, "short.csv")
                   File.WriteAllLines(FileName, {"First Name,Last Name,Mobile No", "Dee,Roe,4104", "", "Eve,Poe,4105"})
                   groups.cmdimport.PerformClick()
                   Assert.Contains("System.IndexOutOfRangeException", Boxes.Single())
                   Assert.Equal(1, CInt(Scalar("select count(*) from contactmaster where mobileno='4104'")))
                   Boxes.Clear()
                   FileName = Path.Combine(Folder, "contacts.xls")
                   groups.lsvgroup.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "Club").Selected = True
                   groups.cmdimport.PerformClick()
                   FileName = Path.Combine(Folder, "group.txt")
                   groups.lsvgroup.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "Club").Selected = True
                   groups.cmdexport.PerformClick()
                   Assert.Equal(7, File.ReadAllLines(FileName).Length)
                   Assert.Equal("", String.Join(" | ", Boxes))
               End Sub)
    End Sub
End Class
