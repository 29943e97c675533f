''' <summary>HTTP Settings, Reply Url, Register, UnRegister and About.</summary>
Public Class DialogTests
    <Fact>
    Public Sub HttpAndReplyUrlSettingsRefuseEmptyAndPersist()
        Ui.Run(Sub()
                   Dim main = StartProgram()
                   main.mnuhttp.PerformClick()
                   Pump(0.3)
                   ObjHttpSettings.cmdsave.PerformClick()
                   Assert.Equal("Can't Empty: Please Enter Port", Boxes.Last)
                   ObjHttpSettings.txtport.Text = "8090"
                   ObjHttpSettings.cmdsave.PerformClick()
                   ObjHttpSettings.cmdclose.PerformClick()
                   main.mnureplyurl.PerformClick()
                   Pump(0.3)
                   ObjReplyURL.cmdsave.PerformClick()
                   Assert.Equal("Can't Empty: Please Enter Reply URL", Boxes.Last)
                   ObjReplyURL.txturl.Text = "http://127.0.0.1/reply"
                   ObjReplyURL.cmdsave.PerformClick()
                   ObjReplyURL.cmdclose.PerformClick()
                   Pump(0.3)
                   main.mnuhttp.PerformClick()
                   main.mnureplyurl.PerformClick()
                   Pump(0.3)
                   Assert.Equal("8090", ObjHttpSettings.txtport.Text)
                   Assert.Equal("http://127.0.0.1/reply", ObjReplyURL.txturl.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub RegisterAsksForAKeyAndReportsTheServersRefusal()
        Dim server = Process.Start(New ProcessStartInfo(Path.Combine(Home, "RegServer.exe")) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Try
            server.StandardOutput.ReadLine()
            Ui.Run(Sub()
                       Dim main = StartProgram()
                       main.mnuregister.PerformClick()
                       Pump(0.3)
                       Assert.False(main.Visible)
                       Dia1.OK_Button.PerformClick()
                       Assert.Equal("Cann't Empty: Please Enter Registration Key.", Boxes.Last)
                       Dia1.txtkey.Text = "ABCD-1234"
                       Dia1.OK_Button.PerformClick()
                       Pump(0.3)
                       Assert.Equal("Register: Registration Refused: REFUSED Invalid registration key", Boxes.Last)
                       Assert.False(isRegisteredUser)
                       Assert.True(main.Visible)
                       Assert.True(main.mnuregister.Visible)

                       isRegisteredUser = True
                       main.mnuunregister.PerformClick()
                       Pump(0.3)
                       Dia2.OK_Button.PerformClick()
                       Pump(0.3)
                       Assert.False(isRegisteredUser)
                       Assert.True(main.Visible)
                   End Sub)
        Finally
            server.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub AboutShowsTitleAndVersionAndCloses()
        Ui.Run(Sub()
                   Dim main = StartProgram()
                   main.mnuaboutus.PerformClick()
                   Pump(0.3)
                   Assert.Contains("Version 2.0.0", ObjAboutUs.Label1.Text)
                   ObjAboutUs.OK_Button.PerformClick()
                   Assert.True(ObjAboutUs.IsDisposed)
               End Sub)
    End Sub
End Class
