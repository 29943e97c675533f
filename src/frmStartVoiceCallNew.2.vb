Partial Public Class frmStartVoiceCallNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stops channel 24 on screen. It swaps the start and stop buttons, unlocks the volume choice,
    ''' sets Voiceflag(24) and shows the zero-strength signal picture. The other numbered stop
    ''' handlers do the same for their own index.
    ''' </summary>
    Sub cmdstop24_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop24.Click
        Try

            ' Start comes back and stop goes off, so the channel's own stop button cannot be
            ' pressed twice in a row.
            cmdstart24.Enabled = True
            cmdstop24.Enabled = False
            cmbvol24.Enabled = True
            ' The channel number is written straight into the array index. Copying this handler
            ' for another channel means changing the number here and in every control name above.
            Voiceflag(24) = True
            ' The picture is loaded last. If the file under AppPath\Resources is missing or
            ' unreadable, Load throws after the buttons and flag are already set, so only the
            ' indicator is left as it was.
            PBSignal24.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            ' The error is shown in a modal box and the handler then returns normally. A group
            ' handler that called it goes on to the next channel once the box is closed.
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop25_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop25.Click
        Try
            cmdstart25.Enabled = True
            cmdstop25.Enabled = False
            cmbvol25.Enabled = True
            Voiceflag(25) = True
            PBSignal25.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop26_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop26.Click
        Try
            cmdstart26.Enabled = True
            cmdstop26.Enabled = False
            cmbvol26.Enabled = True
            Voiceflag(26) = True
            PBSignal26.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop27_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop27.Click
        Try
            cmdstart27.Enabled = True
            cmdstop27.Enabled = False
            cmbvol27.Enabled = True
            Voiceflag(27) = True
            PBSignal27.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop28_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop28.Click
        Try
            cmdstart28.Enabled = True
            cmdstop28.Enabled = False
            cmbvol28.Enabled = True
            Voiceflag(28) = True
            PBSignal28.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop29_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop29.Click
        Try
            cmdstart29.Enabled = True
            cmdstop29.Enabled = False
            cmbvol29.Enabled = True
            Voiceflag(29) = True
            PBSignal29.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop30_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop30.Click
        Try
            cmdstart30.Enabled = True
            cmdstop30.Enabled = False
            cmbvol30.Enabled = True
            Voiceflag(30) = True
            PBSignal30.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop31_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop31.Click
        Try
            cmdstart31.Enabled = True
            cmdstop31.Enabled = False
            cmbvol31.Enabled = True
            Voiceflag(31) = True
            PBSignal31.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop32_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop32.Click
        Try
            cmdstop32.Enabled = True
            cmdstop32.Enabled = False
            cmdstop32.Enabled = True
            Voiceflag(32) = True
            PBSignal32.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Clears the stored logs of channels 21 to 30, the same range that cmdstartall3 and
    ''' cmdstopall3 drive. Only VoiceLog changes here; the text boxes are not touched.
    ''' </summary>
    Sub cmdclear3_Click(sender As Object, ByVal e As System.EventArgs)
        ' Each entry gets a single space rather than Nothing, so a later read of any cleared index
        ' still returns a string.
        VoiceLog(21) = " "
        VoiceLog(22) = " "
        VoiceLog(23) = " "
        VoiceLog(24) = " "
        VoiceLog(25) = " "
        VoiceLog(26) = " "
        VoiceLog(27) = " "
        VoiceLog(28) = " "
        VoiceLog(29) = " "
        VoiceLog(30) = " "
    End Sub
    ''' <summary>
    ''' Clears the stored logs of channels 11 to 20, the range of cmdstartall2 and cmdstopall2.
    ''' </summary>
    Sub cmdclear2_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdclear2.Click
        VoiceLog(11) = " "
        VoiceLog(12) = " "
        VoiceLog(13) = " "
        VoiceLog(14) = " "
        VoiceLog(15) = " "
        VoiceLog(16) = " "
        VoiceLog(17) = " "
        VoiceLog(18) = " "
        VoiceLog(19) = " "
        VoiceLog(20) = " "
    End Sub
    ''' <summary>
    ''' Clears the stored logs of channels 1 to 10, the range of cmdstartall and cmdstopall.
    ''' </summary>
    Sub cmdclear1_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdclear1.Click
        VoiceLog(1) = " "
        VoiceLog(2) = " "
        VoiceLog(3) = " "
        VoiceLog(4) = " "
        VoiceLog(5) = " "
        VoiceLog(6) = " "
        VoiceLog(7) = " "
        VoiceLog(8) = " "
        VoiceLog(9) = " "
        VoiceLog(10) = " "
    End Sub
    ''' <summary>
    ''' Group four has only channels 31 and 32, so only two entries are cleared.
    ''' </summary>
    Private Sub cmdclear4_Click(sender As Object, ByVal e As System.EventArgs)
        VoiceLog(31) = " "
        VoiceLog(32) = " "
    End Sub
    ''' <summary>
    ''' A click selects the whole log so it can be copied in one step. Because every click selects
    ''' again, a click cannot place the caret inside the text. The other txtlog click handlers
    ''' behave the same way.
    ''' </summary>
    Private Sub txtlog1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog1.Click
        txtlog1.SelectAll()
    End Sub

    Private Sub txtlog2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog2.Click
        txtlog2.SelectAll()

    End Sub

    Private Sub txtlog3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtlog3.Click
        txtlog3.SelectAll()
    End Sub

    Private Sub txtlog4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog4.Click
        txtlog4.SelectAll()
    End Sub

    Private Sub txtlog5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtlog5.Click
        txtlog5.SelectAll()
    End Sub

    Private Sub txtlog6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtlog6.Click
        txtlog6.SelectAll()
    End Sub

    Private Sub txtlog7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtlog7.Click
        txtlog7.SelectAll()
    End Sub

    Private Sub txtlog8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtlog8.Click
        txtlog8.SelectAll()
    End Sub

    Private Sub txtlog9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtlog9.Click
        txtlog9.SelectAll()
    End Sub

    Private Sub txtlog10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtlog10.Click
        txtlog10.SelectAll()
    End Sub

    Private Sub txtlog11_Click(sender As Object, e As EventArgs) Handles txtlog11.Click
        txtlog11.SelectAll()
    End Sub

    Private Sub txtlog12_Click(sender As Object, e As EventArgs) Handles txtlog12.Click
        txtlog12.SelectAll()
    End Sub

    Private Sub txtlog13_Click(sender As Object, e As EventArgs) Handles txtlog13.Click
        txtlog13.SelectAll()
    End Sub

    Private Sub txtlog14_Click(sender As Object, e As EventArgs) Handles txtlog14.Click
        txtlog14.SelectAll()
    End Sub

    Private Sub txtlog15_Click(sender As Object, e As EventArgs) Handles txtlog15.Click
        txtlog15.SelectAll()
    End Sub

    Private Sub txtlog16_Click(sender As Object, e As EventArgs) Handles txtlog16.Click
        txtlog16.SelectAll()
    End Sub

    Private Sub txtlog17_Click(sender As Object, e As EventArgs) Handles txtlog17.Click
        txtlog17.SelectAll()
    End Sub

    Private Sub txtlog18_Click(sender As Object, e As EventArgs) Handles txtlog18.Click
        txtlog18.SelectAll()
    End Sub

    Private Sub txtlog19_Click(sender As Object, e As EventArgs) Handles txtlog19.Click
        txtlog19.SelectAll()
    End Sub

    Private Sub txtlog20_Click(sender As Object, e As EventArgs) Handles txtlog20.Click
        txtlog20.SelectAll()
    End Sub

    Private Sub txtlog21_Click(sender As Object, e As EventArgs)
        txtlog21.SelectAll()
    End Sub

    Private Sub txtlog22_Click(sender As Object, e As EventArgs)
        txtlog22.SelectAll()
    End Sub

    Private Sub txtlog23_Click(sender As Object, e As EventArgs)
        txtlog23.SelectAll()
    End Sub

    Private Sub txtlog24_Click(sender As Object, e As EventArgs)
        txtlog24.SelectAll()
    End Sub

    Private Sub txtlog25_Click(sender As Object, e As EventArgs)
        txtlog25.SelectAll()
    End Sub

    Private Sub txtlog26_Click(sender As Object, e As EventArgs)
        txtlog26.SelectAll()
    End Sub

    Private Sub txtlog27_Click(sender As Object, e As EventArgs)
        txtlog27.SelectAll()
    End Sub

    Private Sub txtlog28_Click(sender As Object, e As EventArgs)
        txtlog28.SelectAll()
    End Sub

    Private Sub txtlog29_Click(sender As Object, e As EventArgs)
        txtlog29.SelectAll()
    End Sub

    Private Sub txtlog30_Click(sender As Object, e As EventArgs)
        txtlog30.SelectAll()
    End Sub

    Private Sub txtlog31_Click(sender As Object, e As EventArgs)
        txtlog31.SelectAll()
    End Sub

    Private Sub txtlog32_Click(sender As Object, e As EventArgs)
        txtlog32.SelectAll()
    End Sub

    ''' <summary>
    ''' Starts channels 1 to 10. The group button is disabled before any channel starts, so a click
    ''' queued during the run cannot start the group a second time.
    ''' </summary>
    Private Sub cmdstartall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstartall.Click
        cmdstartall.Enabled = False
        cmdstopall.Enabled = True
        ' The group button's sender and e are passed on, so each channel handler sees the group
        ' button as sender, not its own button. Channels start one after another in index order on
        ' the UI thread.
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
    ''' Starts channels 11 to 20 in the same way as group one.
    ''' </summary>
    Private Sub cmdstartall2_Click(sender As Object, e As EventArgs) Handles cmdstartall2.Click
        cmdstartall2.Enabled = False
        cmdstopall2.Enabled = True
        cmdstart11_Click(sender, e)
        cmdstart12_Click(sender, e)
        cmdstart13_Click(sender, e)
        cmdstart14_Click(sender, e)
        cmdstart15_Click(sender, e)
        cmdstart16_Click(sender, e)
        cmdstart17_Click(sender, e)
        cmdstart18_Click(sender, e)
        cmdstart19_Click(sender, e)
        cmdstart20_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Starts channels 21 to 30 in the same way as group one.
    ''' </summary>
    Private Sub cmdstartall3_Click(sender As Object, e As EventArgs)
        cmdstartall3.Enabled = False
        cmdstopall3.Enabled = True
        cmdstart21_Click(sender, e)
        cmdstart22_Click(sender, e)
        cmdstart23_Click(sender, e)
        cmdstart24_Click(sender, e)
        cmdstart25_Click(sender, e)
        cmdstart26_Click(sender, e)
        cmdstart27_Click(sender, e)
        cmdstart28_Click(sender, e)
        cmdstart29_Click(sender, e)
        cmdstart30_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Group four has only channels 31 and 32.
    ''' </summary>
    Private Sub cmdstartall4_Click(sender As Object, e As EventArgs)
        cmdstartall4.Enabled = False
        cmdstopall4.Enabled = True
        cmdstart31_Click(sender, e)
        cmdstart32_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Group stop mirrors group start: it turns start-all back on, disables itself, then runs each
    ''' channel's stop handler in index order. The single-channel buttons never change the group
    ''' buttons, so after individual clicks the group buttons can disagree with the channels.
    ''' </summary>
    Private Sub cmdstopall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstopall.Click
        cmdstartall.Enabled = True
        cmdstopall.Enabled = False
        cmdstop1_Click(sender, e)
        cmdstop2_Click(sender, e)
        cmdstop3_Click(sender, e)
        cmdstop4_Click(sender, e)
        cmdstop5_Click(sender, e)
        cmdstop6_Click(sender, e)
        cmdstop7_Click(sender, e)
        cmdstop8_Click(sender, e)
        cmdstop9_Click(sender, e)
        cmdstop10_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Stops channels 11 to 20 in the same way as group one.
    ''' </summary>
    Private Sub cmdstopall2_Click(sender As Object, e As EventArgs) Handles cmdstopall2.Click
        cmdstartall2.Enabled = True
        cmdstopall2.Enabled = False
        cmdstop11_Click(sender, e)
        cmdstop12_Click(sender, e)
        cmdstop13_Click(sender, e)
        cmdstop14_Click(sender, e)
        cmdstop15_Click(sender, e)
        cmdstop16_Click(sender, e)
        cmdstop17_Click(sender, e)
        cmdstop18_Click(sender, e)
        cmdstop19_Click(sender, e)
        cmdstop20_Click(sender, e)
    End Sub
    ''' <summary>
    ''' cmdstop24 to cmdstop30 each catch their own exceptions, so a failed picture load in one of
    ''' them does not keep the later channels in this group from stopping.
    ''' </summary>
    Private Sub cmdstopall3_Click(sender As Object, e As EventArgs)
        cmdstartall3.Enabled = True
        cmdstopall3.Enabled = False
        cmdstop21_Click(sender, e)
        cmdstop22_Click(sender, e)
        cmdstop23_Click(sender, e)
        cmdstop24_Click(sender, e)
        cmdstop25_Click(sender, e)
        cmdstop26_Click(sender, e)
        cmdstop27_Click(sender, e)
        cmdstop28_Click(sender, e)
        cmdstop29_Click(sender, e)
        cmdstop30_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Group four stops only channels 31 and 32.
    ''' </summary>
    Private Sub cmdstopall4_Click(sender As Object, e As EventArgs)
        cmdstartall4.Enabled = True
        cmdstopall4.Enabled = False
        cmdstop31_Click(sender, e)
        cmdstop32_Click(sender, e)
    End Sub
End Class
