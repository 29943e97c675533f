Partial Public Class frmStartVoiceCallNew
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts channel 1: locks its Start button and volume, clears Voiceflag(1) and runs a new
    ''' VoiceCallClass on thrVoiceCall(1). The other numbered start handlers do the same for their
    ''' own index.
    ''' </summary>
    Sub cmdstart1_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart1.Click
        ' Everything up to Start runs on the UI thread. Only Run executes on the new thread, so an
        ' exception thrown inside Run is not caught by this Try and never reaches the message box
        ' below.
        Try
            ' The three control changes come first. If a later step throws, they stay as set, with
            ' Start off and Stop on. Pressing this channel's stop button is then the way back to
            ' the idle layout of buttons and combo.
            cmdstart1.Enabled = False
            cmdstop1.Enabled = True
            ' Locking the combo means the volume cannot be changed on screen while the channel
            ' runs. The only way to pick a new value is to stop, choose, and start again.
            cmbvol1.Enabled = False
            ' Voiceflag(1) is the one per-channel value the stop handler sets. It is cleared here,
            ' before the thread is created and started, so a True left by an earlier stop is
            ' already gone when the new thread can first read it.
            Voiceflag(1) = False
            ' Val reads the leading number of the combo text and skips blanks. "75" gives 75,
            ' "80%" gives 80, and empty or non-numeric text gives 0. Val returns a Double. The
            ' text is read only once, at start. If the constructor throws, objVoiceCallClass(1)
            ' keeps whatever object it held before.
            objVoiceCallClass(1) = New VoiceCallClass(1, Val(cmbvol1.Text))
            ' AddressOf binds the delegate to the object stored one line above. Replacing
            ' objVoiceCallClass(1) later does not change which instance this thread runs. Run must
            ' match ThreadStart or ParameterizedThreadStart for the Thread constructor to accept
            ' it.
            thrVoiceCall(1) = New System.Threading.Thread(AddressOf objVoiceCallClass(1).Run)
            ' A background thread does not keep the process alive. Once the foreground threads
            ' end, the process exits even while Run is still executing, with no further notice to
            ' Run.
            thrVoiceCall(1).IsBackground = True
            ' Start returns at once, so this click handler finishes and the form stays responsive
            ' while Run goes on in parallel. Both array slots already hold the new object and
            ' thread at this point.
            thrVoiceCall(1).Start()
        Catch ex As Exception
            ' The modal box blocks the UI thread until it is closed. When cmdstartall_Click made
            ' this call, channels 2 to 10 wait for the box and then start as usual, because this
            ' handler returns normally after showing it.
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Channel 2 follows the same sequence as channel 1. The channel number appears both as each
    ''' array index and as the first VoiceCallClass argument. When such a block is copied, every one
    ''' of these occurrences must be changed together with the control names.
    ''' </summary>
    Sub cmdstart2_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart2.Click
        Try
            cmdstart2.Enabled = False
            cmdstop2.Enabled = True
            cmbvol2.Enabled = False
            Voiceflag(2) = False
            ' The first constructor argument repeats the array index. If the two ever differ, the
            ' object stored in slot 2 is built for another channel number.
            objVoiceCallClass(2) = New VoiceCallClass(2, Val(cmbvol2.Text))
            thrVoiceCall(2) = New System.Threading.Thread(AddressOf objVoiceCallClass(2).Run)
            thrVoiceCall(2).IsBackground = True
            thrVoiceCall(2).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Channel 3 reads its volume from cmbvol3 only. Each channel has its own combo, and no value
    ''' is shared between channels here.
    ''' </summary>
    Sub cmdstart3_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart3.Click
        Try
            cmdstart3.Enabled = False
            cmdstop3.Enabled = True
            cmbvol3.Enabled = False
            Voiceflag(3) = False
            objVoiceCallClass(3) = New VoiceCallClass(3, Val(cmbvol3.Text))
            thrVoiceCall(3) = New System.Threading.Thread(AddressOf objVoiceCallClass(3).Run)
            thrVoiceCall(3).IsBackground = True
            thrVoiceCall(3).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' The handler does not check cmdstart4.Enabled. A direct call, as from cmdstartall_Click, runs
    ''' it even while channel 4 is already going. In that case a new object and thread replace the
    ''' references stored in slot 4.
    ''' </summary>
    Sub cmdstart4_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart4.Click
        Try
            cmdstart4.Enabled = False
            cmdstop4.Enabled = True
            cmbvol4.Enabled = False
            Voiceflag(4) = False
            objVoiceCallClass(4) = New VoiceCallClass(4, Val(cmbvol4.Text))
            thrVoiceCall(4) = New System.Threading.Thread(AddressOf objVoiceCallClass(4).Run)
            thrVoiceCall(4).IsBackground = True
            thrVoiceCall(4).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Channel 5 is the middle of group one. cmdstartall_Click reaches it only after channels 1 to
    ''' 4 have each returned, one after another on the UI thread.
    ''' </summary>
    Sub cmdstart5_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart5.Click
        Try
            cmdstart5.Enabled = False
            cmdstop5.Enabled = True
            cmbvol5.Enabled = False
            Voiceflag(5) = False
            objVoiceCallClass(5) = New VoiceCallClass(5, Val(cmbvol5.Text))
            thrVoiceCall(5) = New System.Threading.Thread(AddressOf objVoiceCallClass(5).Run)
            thrVoiceCall(5).IsBackground = True
            thrVoiceCall(5).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' The thread for channel 6 is started last, after both array slots are filled. By the time Run
    ''' begins, objVoiceCallClass(6) and thrVoiceCall(6) already refer to this run.
    ''' </summary>
    Sub cmdstart6_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart6.Click
        Try
            cmdstart6.Enabled = False
            cmdstop6.Enabled = True
            cmbvol6.Enabled = False
            Voiceflag(6) = False
            objVoiceCallClass(6) = New VoiceCallClass(6, Val(cmbvol6.Text))
            thrVoiceCall(6) = New System.Threading.Thread(AddressOf objVoiceCallClass(6).Run)
            thrVoiceCall(6).IsBackground = True
            thrVoiceCall(6).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' The start handler never touches PBSignal7. Only cmdstop7_Click sets that picture, so the
    ''' indicator keeps whatever image it last had until something else changes it.
    ''' </summary>
    Sub cmdstart7_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart7.Click
        Try
            cmdstart7.Enabled = False
            cmdstop7.Enabled = True
            cmbvol7.Enabled = False
            Voiceflag(7) = False
            objVoiceCallClass(7) = New VoiceCallClass(7, Val(cmbvol7.Text))
            thrVoiceCall(7) = New System.Threading.Thread(AddressOf objVoiceCallClass(7).Run)
            thrVoiceCall(7).IsBackground = True
            thrVoiceCall(7).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstart8_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart8.Click
        Try
            cmdstart8.Enabled = False
            cmdstop8.Enabled = True
            cmbvol8.Enabled = False
            Voiceflag(8) = False
            objVoiceCallClass(8) = New VoiceCallClass(8, Val(cmbvol8.Text))
            thrVoiceCall(8) = New System.Threading.Thread(AddressOf objVoiceCallClass(8).Run)
            thrVoiceCall(8).IsBackground = True
            thrVoiceCall(8).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Channel 9 of group one, started by cmdstartall_Click just before channel 10.
    ''' </summary>
    Sub cmdstart9_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart9.Click
        Try
            cmdstart9.Enabled = False
            cmdstop9.Enabled = True
            cmbvol9.Enabled = False
            Voiceflag(9) = False
            objVoiceCallClass(9) = New VoiceCallClass(9, Val(cmbvol9.Text))
            thrVoiceCall(9) = New System.Threading.Thread(AddressOf objVoiceCallClass(9).Run)
            thrVoiceCall(9).IsBackground = True
            thrVoiceCall(9).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Channel 10 is the last one cmdstartall_Click starts. After it returns, the group start
    ''' handler ends.
    ''' </summary>
    Sub cmdstart10_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart10.Click
        Try
            cmdstart10.Enabled = False
            cmdstop10.Enabled = True
            cmbvol10.Enabled = False
            Voiceflag(10) = False
            objVoiceCallClass(10) = New VoiceCallClass(10, Val(cmbvol10.Text))
            thrVoiceCall(10) = New System.Threading.Thread(AddressOf objVoiceCallClass(10).Run)
            thrVoiceCall(10).IsBackground = True
            thrVoiceCall(10).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Channel 11 opens group two, and cmdstartall2_Click calls it first. Its controls are the
    ''' cmdstart11, cmdstop11 and cmbvol11 set, with slot 11 in each array.
    ''' </summary>
    Sub cmdstart11_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart11.Click
        Try
            cmdstart11.Enabled = False
            cmdstop11.Enabled = True
            cmbvol11.Enabled = False
            Voiceflag(11) = False
            objVoiceCallClass(11) = New VoiceCallClass(11, Val(cmbvol11.Text))
            thrVoiceCall(11) = New System.Threading.Thread(AddressOf objVoiceCallClass(11).Run)
            thrVoiceCall(11).IsBackground = True
            thrVoiceCall(11).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstart12_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart12.Click
        Try
            cmdstart12.Enabled = False
            cmdstop12.Enabled = True
            cmbvol12.Enabled = False
            Voiceflag(12) = False
            objVoiceCallClass(12) = New VoiceCallClass(12, Val(cmbvol12.Text))
            thrVoiceCall(12) = New System.Threading.Thread(AddressOf objVoiceCallClass(12).Run)
            thrVoiceCall(12).IsBackground = True
            thrVoiceCall(12).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstart13_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart13.Click
        Try
            cmdstart13.Enabled = False
            cmdstop13.Enabled = True
            cmbvol13.Enabled = False
            Voiceflag(13) = False
            objVoiceCallClass(13) = New VoiceCallClass(13, Val(cmbvol13.Text))
            thrVoiceCall(13) = New System.Threading.Thread(AddressOf objVoiceCallClass(13).Run)
            thrVoiceCall(13).IsBackground = True
            thrVoiceCall(13).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstart14_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart14.Click
        Try
            cmdstart14.Enabled = False
            cmdstop14.Enabled = True
            cmbvol14.Enabled = False
            Voiceflag(14) = False
            objVoiceCallClass(14) = New VoiceCallClass(14, Val(cmbvol14.Text))
            thrVoiceCall(14) = New System.Threading.Thread(AddressOf objVoiceCallClass(14).Run)
            thrVoiceCall(14).IsBackground = True
            thrVoiceCall(14).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstart15_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart15.Click
        Try
            cmdstart15.Enabled = False
            cmdstop15.Enabled = True
            cmbvol15.Enabled = False
            Voiceflag(15) = False
            objVoiceCallClass(15) = New VoiceCallClass(15, Val(cmbvol15.Text))
            thrVoiceCall(15) = New System.Threading.Thread(AddressOf objVoiceCallClass(15).Run)
            thrVoiceCall(15).IsBackground = True
            thrVoiceCall(15).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Channel 16 sits in the middle of group two. Like every start handler, it disables its own
    ''' Start button as its first step, even if the steps after it fail.
    ''' </summary>
    Sub cmdstart16_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart16.Click
        Try
            cmdstart16.Enabled = False
            cmdstop16.Enabled = True
            cmbvol16.Enabled = False
            Voiceflag(16) = False
            objVoiceCallClass(16) = New VoiceCallClass(16, Val(cmbvol16.Text))
            thrVoiceCall(16) = New System.Threading.Thread(AddressOf objVoiceCallClass(16).Run)
            thrVoiceCall(16).IsBackground = True
            thrVoiceCall(16).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstart17_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart17.Click
        Try
            cmdstart17.Enabled = False
            cmdstop17.Enabled = True
            cmbvol17.Enabled = False
            Voiceflag(17) = False
            objVoiceCallClass(17) = New VoiceCallClass(17, Val(cmbvol17.Text))
            thrVoiceCall(17) = New System.Threading.Thread(AddressOf objVoiceCallClass(17).Run)
            thrVoiceCall(17).IsBackground = True
            thrVoiceCall(17).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstart18_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart18.Click
        Try
            cmdstart18.Enabled = False
            cmdstop18.Enabled = True
            cmbvol18.Enabled = False
            Voiceflag(18) = False
            objVoiceCallClass(18) = New VoiceCallClass(18, Val(cmbvol18.Text))
            thrVoiceCall(18) = New System.Threading.Thread(AddressOf objVoiceCallClass(18).Run)
            thrVoiceCall(18).IsBackground = True
            thrVoiceCall(18).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstart19_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart19.Click
        Try
            cmdstart19.Enabled = False
            cmdstop19.Enabled = True
            cmbvol19.Enabled = False
            Voiceflag(19) = False
            objVoiceCallClass(19) = New VoiceCallClass(19, Val(cmbvol19.Text))
            thrVoiceCall(19) = New System.Threading.Thread(AddressOf objVoiceCallClass(19).Run)
            thrVoiceCall(19).IsBackground = True
            thrVoiceCall(19).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Channel 20 is the last one cmdstartall2_Click starts.
    ''' </summary>
    Sub cmdstart20_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart20.Click
        Try
            cmdstart20.Enabled = False
            cmdstop20.Enabled = True
            cmbvol20.Enabled = False
            Voiceflag(20) = False
            objVoiceCallClass(20) = New VoiceCallClass(20, Val(cmbvol20.Text))
            thrVoiceCall(20) = New System.Threading.Thread(AddressOf objVoiceCallClass(20).Run)
            thrVoiceCall(20).IsBackground = True
            thrVoiceCall(20).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Channel 21 opens group three, which cmdstartall3_Click starts in index order up to channel
    ''' 30.
    ''' </summary>
    Sub cmdstart21_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart21.Click
        Try
            cmdstart21.Enabled = False
            cmdstop21.Enabled = True
            cmbvol21.Enabled = False
            Voiceflag(21) = False
            objVoiceCallClass(21) = New VoiceCallClass(21, Val(cmbvol21.Text))
            thrVoiceCall(21) = New System.Threading.Thread(AddressOf objVoiceCallClass(21).Run)
            thrVoiceCall(21).IsBackground = True
            thrVoiceCall(21).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstart22_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart22.Click
        Try
            cmdstart22.Enabled = False
            cmdstop22.Enabled = True
            cmbvol22.Enabled = False
            Voiceflag(22) = False
            objVoiceCallClass(22) = New VoiceCallClass(22, Val(cmbvol22.Text))
            thrVoiceCall(22) = New System.Threading.Thread(AddressOf objVoiceCallClass(22).Run)
            thrVoiceCall(22).IsBackground = True
            thrVoiceCall(22).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstart23_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart23.Click
        Try
            cmdstart23.Enabled = False
            cmdstop23.Enabled = True
            cmbvol23.Enabled = False
            Voiceflag(23) = False
            objVoiceCallClass(23) = New VoiceCallClass(23, Val(cmbvol23.Text))
            thrVoiceCall(23) = New System.Threading.Thread(AddressOf objVoiceCallClass(23).Run)
            thrVoiceCall(23).IsBackground = True
            thrVoiceCall(23).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstart24_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart24.Click
        Try
            cmdstart24.Enabled = False
            cmdstop24.Enabled = True
            cmbvol24.Enabled = False
            Voiceflag(24) = False
            objVoiceCallClass(24) = New VoiceCallClass(24, Val(cmbvol24.Text))
            thrVoiceCall(24) = New System.Threading.Thread(AddressOf objVoiceCallClass(24).Run)
            thrVoiceCall(24).IsBackground = True
            thrVoiceCall(24).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstart25_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart25.Click
        Try
            cmdstart25.Enabled = False
            cmdstop25.Enabled = True
            cmbvol25.Enabled = False
            Voiceflag(25) = False
            objVoiceCallClass(25) = New VoiceCallClass(25, Val(cmbvol25.Text))
            thrVoiceCall(25) = New System.Threading.Thread(AddressOf objVoiceCallClass(25).Run)
            thrVoiceCall(25).IsBackground = True
            thrVoiceCall(25).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstart26_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart26.Click
        Try
            cmdstart26.Enabled = False
            cmdstop26.Enabled = True
            cmbvol26.Enabled = False
            Voiceflag(26) = False
            objVoiceCallClass(26) = New VoiceCallClass(26, Val(cmbvol26.Text))
            thrVoiceCall(26) = New System.Threading.Thread(AddressOf objVoiceCallClass(26).Run)
            thrVoiceCall(26).IsBackground = True
            thrVoiceCall(26).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstart27_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart27.Click
        Try
            cmdstart27.Enabled = False
            cmdstop27.Enabled = True
            cmbvol27.Enabled = False
            Voiceflag(27) = False
            objVoiceCallClass(27) = New VoiceCallClass(27, Val(cmbvol27.Text))
            thrVoiceCall(27) = New System.Threading.Thread(AddressOf objVoiceCallClass(27).Run)
            thrVoiceCall(27).IsBackground = True
            thrVoiceCall(27).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstart28_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart28.Click
        Try
            cmdstart28.Enabled = False
            cmdstop28.Enabled = True
            cmbvol28.Enabled = False
            Voiceflag(28) = False
            objVoiceCallClass(28) = New VoiceCallClass(28, Val(cmbvol28.Text))
            thrVoiceCall(28) = New System.Threading.Thread(AddressOf objVoiceCallClass(28).Run)
            thrVoiceCall(28).IsBackground = True
            thrVoiceCall(28).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstart29_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart29.Click
        Try
            cmdstart29.Enabled = False
            cmdstop29.Enabled = True
            cmbvol29.Enabled = False
            Voiceflag(29) = False
            objVoiceCallClass(29) = New VoiceCallClass(29, Val(cmbvol29.Text))
            thrVoiceCall(29) = New System.Threading.Thread(AddressOf objVoiceCallClass(29).Run)
            thrVoiceCall(29).IsBackground = True
            thrVoiceCall(29).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Channel 30 is the last one cmdstartall3_Click starts.
    ''' </summary>
    Sub cmdstart30_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart30.Click
        Try
            cmdstart30.Enabled = False
            cmdstop30.Enabled = True
            cmbvol30.Enabled = False
            Voiceflag(30) = False
            objVoiceCallClass(30) = New VoiceCallClass(30, Val(cmbvol30.Text))
            thrVoiceCall(30) = New System.Threading.Thread(AddressOf objVoiceCallClass(30).Run)
            thrVoiceCall(30).IsBackground = True
            thrVoiceCall(30).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Channel 31 belongs to group four together with channel 32. cmdstartall4_Click starts just
    ''' these two.
    ''' </summary>
    Sub cmdstart31_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart31.Click
        Try
            cmdstart31.Enabled = False
            cmdstop31.Enabled = True
            cmbvol31.Enabled = False
            Voiceflag(31) = False
            objVoiceCallClass(31) = New VoiceCallClass(31, Val(cmbvol31.Text))
            thrVoiceCall(31) = New System.Threading.Thread(AddressOf objVoiceCallClass(31).Run)
            thrVoiceCall(31).IsBackground = True
            thrVoiceCall(31).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Channel 32 is the highest index used. Voiceflag, objVoiceCallClass and thrVoiceCall must
    ''' therefore reach index 32. With a shorter array, the first indexed line throws
    ''' IndexOutOfRangeException, which the Catch shows after the buttons have already been swapped.
    ''' </summary>
    Sub cmdstart32_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstart32.Click
        Try
            cmdstart32.Enabled = False
            cmdstop32.Enabled = True
            cmbvol32.Enabled = False
            Voiceflag(32) = False
            objVoiceCallClass(32) = New VoiceCallClass(32, Val(cmbvol32.Text))
            thrVoiceCall(32) = New System.Threading.Thread(AddressOf objVoiceCallClass(32).Run)
            thrVoiceCall(32).IsBackground = True
            thrVoiceCall(32).Start()
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop1_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop1.Click
        ' Stop changes only the form controls and Voiceflag(1). It does not call into
        ' objVoiceCallClass(1) or thrVoiceCall(1), and it returns without waiting for the thread.
        Try
            ' Turning Start back on lets the next click build a fresh VoiceCallClass. The volume
            ' combo is unlocked too, so a value picked now is the one that next start reads.
            cmdstart1.Enabled = True
            cmdstop1.Enabled = False
            cmbvol1.Enabled = True
            ' True is the value cmdstart1_Click clears before launching the thread. The flag is
            ' set even for a channel that was never started, as happens when cmdstopall_Click
            ' stops the whole group.
            Voiceflag(1) = True
            ' PictureBox.Load reads the file from disk on the UI thread every time a stop runs. A
            ' group stop therefore reads the same file once per channel, one load after another.
            PBSignal1.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            ' Any exception from the steps above lands here. After the box is closed, the handler
            ' returns normally to its caller.
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Channel 2 uses the same stop steps as channel 1, with cmdstart2, cmdstop2, cmbvol2,
    ''' PBSignal2 and slot 2 of Voiceflag.
    ''' </summary>
    Sub cmdstop2_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop2.Click
        Try
            cmdstart2.Enabled = True
            cmdstop2.Enabled = False
            cmbvol2.Enabled = True
            Voiceflag(2) = True
            PBSignal2.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop3_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop3.Click
        Try
            cmdstart3.Enabled = True
            cmdstop3.Enabled = False
            cmbvol3.Enabled = True
            Voiceflag(3) = True
            PBSignal3.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Stopping an idle channel leaves the form in the same end state: Start on, Stop off, combo
    ''' unlocked and flag True. Only the picture is reloaded.
    ''' </summary>
    Sub cmdstop4_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop4.Click
        Try
            cmdstart4.Enabled = True
            cmdstop4.Enabled = False
            cmbvol4.Enabled = True
            Voiceflag(4) = True
            PBSignal4.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop5_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop5.Click
        Try
            cmdstart5.Enabled = True
            cmdstop5.Enabled = False
            cmbvol5.Enabled = True
            Voiceflag(5) = True
            PBSignal5.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop6_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop6.Click
        Try
            cmdstart6.Enabled = True
            cmdstop6.Enabled = False
            cmbvol6.Enabled = True
            Voiceflag(6) = True
            PBSignal6.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop7_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop7.Click
        Try
            cmdstart7.Enabled = True
            cmdstop7.Enabled = False
            cmbvol7.Enabled = True
            Voiceflag(7) = True
            PBSignal7.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop8_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop8.Click
        Try
            cmdstart8.Enabled = True
            cmdstop8.Enabled = False
            cmbvol8.Enabled = True
            Voiceflag(8) = True
            PBSignal8.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop9_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop9.Click
        Try
            cmdstart9.Enabled = True
            cmdstop9.Enabled = False
            cmbvol9.Enabled = True
            Voiceflag(9) = True
            PBSignal9.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Channel 10 is the last one cmdstopall_Click stops.
    ''' </summary>
    Sub cmdstop10_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop10.Click
        Try
            cmdstart10.Enabled = True
            cmdstop10.Enabled = False
            cmbvol10.Enabled = True
            Voiceflag(10) = True
            PBSignal10.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Channel 11 is the first one stopped by cmdstopall2_Click.
    ''' </summary>
    Sub cmdstop11_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop11.Click
        Try
            cmdstart11.Enabled = True
            cmdstop11.Enabled = False
            cmbvol11.Enabled = True
            Voiceflag(11) = True
            PBSignal11.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop12_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop12.Click
        Try
            cmdstart12.Enabled = True
            cmdstop12.Enabled = False
            cmbvol12.Enabled = True
            Voiceflag(12) = True
            PBSignal12.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop13_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop13.Click
        Try
            cmdstart13.Enabled = True
            cmdstop13.Enabled = False
            cmbvol13.Enabled = True
            Voiceflag(13) = True
            PBSignal13.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop14_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop14.Click
        Try
            cmdstart14.Enabled = True
            cmdstop14.Enabled = False
            cmbvol14.Enabled = True
            Voiceflag(14) = True
            PBSignal14.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop15_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop15.Click
        Try
            cmdstart15.Enabled = True
            cmdstop15.Enabled = False
            cmbvol15.Enabled = True
            Voiceflag(15) = True
            PBSignal15.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop16_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop16.Click
        Try
            cmdstart16.Enabled = True
            cmdstop16.Enabled = False
            cmbvol16.Enabled = True
            Voiceflag(16) = True
            PBSignal16.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop17_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop17.Click
        Try
            cmdstart17.Enabled = True
            cmdstop17.Enabled = False
            cmbvol17.Enabled = True
            Voiceflag(17) = True
            PBSignal17.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop18_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop18.Click
        Try
            cmdstart18.Enabled = True
            cmdstop18.Enabled = False
            cmbvol18.Enabled = True
            Voiceflag(18) = True
            PBSignal18.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop19_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop19.Click
        Try
            cmdstart19.Enabled = True
            cmdstop19.Enabled = False
            cmbvol19.Enabled = True
            Voiceflag(19) = True
            PBSignal19.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Channel 20 ends the stop sequence of group two.
    ''' </summary>
    Sub cmdstop20_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop20.Click
        Try
            cmdstart20.Enabled = True
            cmdstop20.Enabled = False
            cmbvol20.Enabled = True
            Voiceflag(20) = True
            PBSignal20.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Channel 21 is the first one stopped by cmdstopall3_Click.
    ''' </summary>
    Sub cmdstop21_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop21.Click
        Try
            cmdstart21.Enabled = True
            cmdstop21.Enabled = False
            cmbvol21.Enabled = True
            Voiceflag(21) = True
            PBSignal21.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Sub cmdstop22_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop22.Click
        Try
            cmdstart22.Enabled = True
            cmdstop22.Enabled = False
            cmbvol22.Enabled = True
            Voiceflag(22) = True
            PBSignal22.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Channel 23 is the last in group three stopped before cmdstop24_Click.
    ''' </summary>
    Sub cmdstop23_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop23.Click
        Try
            cmdstart23.Enabled = True
            cmdstop23.Enabled = False
            cmbvol23.Enabled = True
            Voiceflag(23) = True
            PBSignal23.Load(AppPath & "\Resources\Signal_strength_0.png")
        Catch ex As Exception
            MsgBox(ex.Message + vbNewLine + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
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
    ''' <summary>
    ''' Channel 25 follows the same steps as channel 24. It is reached by cmdstopall3_Click once
    ''' channel 24's handler has returned, whether or not that handler showed an error.
    ''' </summary>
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
    ''' <summary>
    ''' Channel 30 ends the stop sequence of group three.
    ''' </summary>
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
    ''' <summary>
    ''' Channel 31 is stopped by cmdstopall4_Click together with channel 32.
    ''' </summary>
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
    ''' <summary>
    ''' With this handler, each index from 1 to 32 has exactly one start and one stop handler in
    ''' this class. Each is wired to its button through its own Handles clause.
    ''' </summary>
    Sub cmdstop32_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdstop32.Click
        Try
            cmdstart32.Enabled = True
            cmdstop32.Enabled = False
            cmbvol32.Enabled = True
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
    Sub cmdclear3_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdclear3.Click
        ' Each entry gets a single space rather than Nothing, so a later read of any cleared index
        ' still returns a string.
        VoiceLog(21) = " "
        ' Every entry is written exactly once, so the order of these lines does not matter.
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
        ' Same single-space value as the other clear handlers use, here for channels 11 to 20.
        ' Voiceflag is not checked, so the entries are overwritten whether those channels are
        ' running or stopped.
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
        ' Group one is cleared from channel 1 upward. VoiceLog must reach index 32 for the clear
        ' handlers of all four groups to work.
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
    Private Sub cmdclear4_Click(sender As Object, ByVal e As System.EventArgs) Handles cmdclear4.Click
        ' Each entry gets the same single-space value that the other three groups use.
        VoiceLog(31) = " "
        VoiceLog(32) = " "
    End Sub
    ''' <summary>
    ''' A click selects the whole log so it can be copied in one step. Because every click selects
    ''' again, a click cannot place the caret inside the text. The other txtlog click handlers
    ''' behave the same way.
    ''' </summary>
    Private Sub txtlog1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtlog1.Click
        ' SelectAll only marks the text. It does not copy anything to the clipboard, so the user
        ' still copies the selection by hand.
        txtlog1.SelectAll()
    End Sub

    ''' <summary>
    ''' The blank line before End Sub has no effect. The behaviour is the same as for txtlog1.
    ''' </summary>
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

    ''' <summary>
    ''' From here on the handlers use the short parameter form. ByVal is the default and Object is
    ''' System.Object, so these signatures are equivalent to the earlier ones.
    ''' </summary>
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

    Private Sub txtlog21_Click(sender As Object, e As EventArgs) Handles txtlog21.Click
        txtlog21.SelectAll()
    End Sub

    Private Sub txtlog22_Click(sender As Object, e As EventArgs) Handles txtlog22.Click
        txtlog22.SelectAll()
    End Sub

    Private Sub txtlog23_Click(sender As Object, e As EventArgs) Handles txtlog23.Click
        txtlog23.SelectAll()
    End Sub

    Private Sub txtlog24_Click(sender As Object, e As EventArgs) Handles txtlog24.Click
        txtlog24.SelectAll()
    End Sub

    Private Sub txtlog25_Click(sender As Object, e As EventArgs) Handles txtlog25.Click
        txtlog25.SelectAll()
    End Sub

    Private Sub txtlog26_Click(sender As Object, e As EventArgs) Handles txtlog26.Click
        txtlog26.SelectAll()
    End Sub

    Private Sub txtlog27_Click(sender As Object, e As EventArgs) Handles txtlog27.Click
        txtlog27.SelectAll()
    End Sub

    Private Sub txtlog28_Click(sender As Object, e As EventArgs) Handles txtlog28.Click
        txtlog28.SelectAll()
    End Sub

    Private Sub txtlog29_Click(sender As Object, e As EventArgs) Handles txtlog29.Click
        txtlog29.SelectAll()
    End Sub

    Private Sub txtlog30_Click(sender As Object, e As EventArgs) Handles txtlog30.Click
        txtlog30.SelectAll()
    End Sub

    Private Sub txtlog31_Click(sender As Object, e As EventArgs) Handles txtlog31.Click
        txtlog31.SelectAll()
    End Sub

    ''' <summary>
    ''' txtlog32 is the last log box. Each index from 1 to 32 has its own click handler that selects
    ''' the whole text.
    ''' </summary>
    Private Sub txtlog32_Click(sender As Object, e As EventArgs) Handles txtlog32.Click
        txtlog32.SelectAll()
    End Sub

    ''' <summary>
    ''' Starts channels 1 to 10. The group button is disabled before any channel starts, so a click
    ''' queued during the run cannot start the group a second time.
    ''' </summary>
    Private Sub cmdstartall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstartall.Click
        cmdstartall.Enabled = False
        ' Stop-all is enabled before any channel starts. Once this handler returns, the group can
        ' be stopped as a whole, even if a channel showed an error during the run.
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
        ' When this call returns, a thread has been started for each of channels 1 to 10, except
        ' any channel whose start threw and showed the message box.
        cmdstart10_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Starts channels 11 to 20 in the same way as group one.
    ''' </summary>
    Private Sub cmdstartall2_Click(sender As Object, e As EventArgs) Handles cmdstartall2.Click
        ' Group two uses its own pair of group buttons. The group buttons of the other three
        ' groups are left unchanged.
        cmdstartall2.Enabled = False
        cmdstopall2.Enabled = True
        ' Each called handler also disables that channel's own Start button as its first step.
        ' After this run, the single buttons of channels 11 to 20 are all disabled, even for a
        ' channel whose start failed.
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
    Private Sub cmdstartall3_Click(sender As Object, e As EventArgs) Handles cmdstartall3.Click
        ' Group three's start-all is disabled before channels 21 to 30 start, the same order as in
        ' the other groups.
        cmdstartall3.Enabled = False
        cmdstopall3.Enabled = True
        ' A channel in this range that was already started by its own button is started again
        ' here. It gets a new object and thread, because the channel handlers check nothing first.
        cmdstart21_Click(sender, e)
        cmdstart22_Click(sender, e)
        cmdstart23_Click(sender, e)
        cmdstart24_Click(sender, e)
        cmdstart25_Click(sender, e)
        cmdstart26_Click(sender, e)
        cmdstart27_Click(sender, e)
        cmdstart28_Click(sender, e)
        cmdstart29_Click(sender, e)
        ' Channel 30 ends group three's start run.
        cmdstart30_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Group four has only channels 31 and 32.
    ''' </summary>
    Private Sub cmdstartall4_Click(sender As Object, e As EventArgs) Handles cmdstartall4.Click
        ' Group four's buttons change before its two channels start, as in the larger groups.
        cmdstartall4.Enabled = False
        cmdstopall4.Enabled = True
        ' Channel 31 starts before channel 32, one after the other on the UI thread.
        cmdstart31_Click(sender, e)
        cmdstart32_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Group stop mirrors group start: it turns start-all back on, disables itself, then runs each
    ''' channel's stop handler in index order. The single-channel buttons never change the group
    ''' buttons, so after individual clicks the group buttons can disagree with the channels.
    ''' </summary>
    Private Sub cmdstopall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstopall.Click
        ' Start-all is re-enabled before the channels stop. Since all of this runs on the UI
        ' thread, the button cannot be clicked again until this handler returns.
        cmdstartall.Enabled = True
        cmdstopall.Enabled = False
        ' The group button's sender and e are passed to each stop handler. Those handlers ignore
        ' both arguments, so the result is the same as clicking each stop button in turn.
        cmdstop1_Click(sender, e)
        cmdstop2_Click(sender, e)
        cmdstop3_Click(sender, e)
        cmdstop4_Click(sender, e)
        cmdstop5_Click(sender, e)
        cmdstop6_Click(sender, e)
        cmdstop7_Click(sender, e)
        cmdstop8_Click(sender, e)
        cmdstop9_Click(sender, e)
        ' Channel 10 ends group one. Each stop has loaded the zero-strength picture for its own
        ' PictureBox by this point, unless that channel's load threw.
        cmdstop10_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Stops channels 11 to 20 in the same way as group one.
    ''' </summary>
    Private Sub cmdstopall2_Click(sender As Object, e As EventArgs) Handles cmdstopall2.Click
        ' Group two's own pair of buttons is swapped back. The group buttons of the other groups
        ' are not touched.
        cmdstartall2.Enabled = True
        cmdstopall2.Enabled = False
        ' Channels 11 to 20 are stopped in index order, including any that were never started.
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
    Private Sub cmdstopall3_Click(sender As Object, e As EventArgs) Handles cmdstopall3.Click
        ' Group three's start-all comes back on before any of channels 21 to 30 is stopped.
        cmdstartall3.Enabled = True
        cmdstopall3.Enabled = False
        ' Channels 21 to 23 go first, then channel 24, whose handler carries the detailed notes on
        ' this shared stop sequence.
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
    Private Sub cmdstopall4_Click(sender As Object, e As EventArgs) Handles cmdstopall4.Click
        ' Group four's buttons are swapped back first, then its two channels are stopped.
        cmdstartall4.Enabled = True
        cmdstopall4.Enabled = False
        ' Channel 31 stops before channel 32. Each call leaves its own channel's Start button
        ' enabled and its flag set to True.
        cmdstop31_Click(sender, e)
        cmdstop32_Click(sender, e)
    End Sub
End Class
