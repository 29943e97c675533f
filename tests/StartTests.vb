''' <summary>
''' Starts the program through its splash screen on a fresh database and checks what the user first
''' sees, then opens each screen from the main window's menus and toolbar. Each test runs its body
''' through Ui.Run and fails if any message box was answered.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartOpensMainWindowWithCallScreen()
        Ui.Run(Sub()
                   ' The one group has two contacts, one flagged True and one False; the Contacts
                   ' caption reads 1, so only the True contact counts.
                   Execute("insert into groupmaster values('Friends',2)")
                   Execute("insert into contactmaster values('A','B','5551','Friends',True)")
                   Execute("insert into contactmaster values('C','D','5552','Friends',False)")
                   Dim main = StartProgram()
                   Assert.True(main.Visible)
                   Assert.Equal("Groups (1)", main.cmdgroup.Text)
                   Assert.Equal("Contacts (1)", main.cmdcontact.Text)
                   Assert.Equal("Outbox", main.cmdoutbox.Text)
                   Assert.NotNull(ObjVoiceCallNew)
                   Assert.True(ObjVoiceCallNew.Visible)
                   Assert.Same(main, ObjVoiceCallNew.MdiParent)
                   ' Throwing with the joined texts puts each box's caption and text into the
                   ' failure message.
                   If Boxes.Count > 0 Then Throw New Exception(String.Join(" | ", Boxes))
               End Sub)
    End Sub

    <Fact>
    Public Sub EveryScreenOpensFromItsMenuWithNoErrorBox()
        Ui.Run(Sub()
                   Dim main = StartProgram()
                   For Each item In New ToolStripItem() {main.mnusetting1, main.mnuuser, main.grouptool, main.contacttool, main.mnuschentries, main.inboxtool, main.outboxtool, main.senttool, main.failuretool, main.mnucompose, main.mnuvoiceprofile, main.mnuoutdir, main.mnuhttp, main.mnureplyurl, main.mnuaboutus}
                       item.PerformClick()
                       Pump(0.3)
                   Next
                   If Boxes.Count > 0 Then Throw New Exception(String.Join(" | ", Boxes))
                   ' Screens are matched by form Name among the forms still visible after all the
                   ' clicks, so each one must stay open while the later ones open.
                   Dim open = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).Select(Function(f) f.Name).ToList()
                   For Each name In {"frmSetting1", "frmUserManagement", "frmGroup", "frmContact", "frmSchedule", "frmInbox", "frmOutbox", "frmSent", "frmFailure", "frmCompose", "frmVoiceProfile", "frmForwardFromDir", "frmHttpSettings", "frmReplyURL", "frmAboutUs1"}
                       Assert.Contains(name, open)
                   Next
               End Sub)
    End Sub
End Class
