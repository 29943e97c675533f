Public Class StartTests
    <Fact>
    Public Sub StartOpensMainWindowWithCallScreen()
        Ui.Run(Sub()
                   Execute("insert into groupmaster values('Friends',2)")
                   Execute("insert into contactmaster values('A','B','5551',  'Friends',True)")
                   Execute("insert into contactmaster values('C','D','5552','Friends',False)")
                   Dim main = StartProgram()
                   Assert.True(main.Visible)
                   Assert.Equal("Groups (1)", main.cmdgroup.Text)
                   Assert.Equal("Contacts (1)", main.cmdcontact.Text)
                   Assert.Equal("Outbox", main.cmdoutbox.Text)
                   Assert.NotNull(ObjVoiceCallNew)
                   Assert.True(ObjVoiceCallNew.Visible)
                   Assert.Same(main, ObjVoiceCallNew.MdiParent)
               End Sub)
    End Sub
End Class
