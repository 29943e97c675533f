Partial Public Class frmStartVoiceCallNew
    Inherits Form

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' The Catch block is empty, so any exception ends the tick without notice, for example an
        ' index past the end of one of the arrays or a control that is Nothing. Every statement
        ' after the failing one is skipped until the next tick starts again from the top. That
        ' includes the whole release pass.
        Try

            If Me.cmdstart1.Enabled = False Then
                ' Every value in this block comes from index 1 of its array, and the blocks below
                ' use indexes 2 to 32. Index 0 is never read by this handler.
                lblmobile1.Text = MobNo(1)

                ' AFile, Durtn and Status are copied exactly as stored, with no trimming,
                ' formatting or checks. A value written to one of these arrays shows up on the
                ' next tick that finds the start button disabled.
                lblaudiofile1.Text = AFile(1)
                ' Any units or number format for the duration must already be part of the Durtn
                ' value, because the label shows the text unchanged.
                lblduration1.Text = Durtn(1)
                lblstatus1.Text = Status(1)
                ' Assigning Text replaces the whole log on every tick. The TextBox caret and
                ' scroll position go back to the start each time.
                txtlog1.Text = VoiceLog(1)

                ' The image is reloaded only when a path is set. An empty string leaves the
                ' previous icon in place. When a path is set, PictureBox.LoadAsync reads it again
                ' on every tick; a path it cannot read shows the error image and does not stop
                ' the other lines.
                If ObjPBSignal(1) <> "" Then
                    PBSignal1.LoadAsync(ObjPBSignal(1))
                End If
                ' If ObjMobNo holds a String, VB treats Nothing in this comparison as an empty
                ' string. An empty value then also shows "Not Mapped".
                If ObjMobNo(1) <> Nothing Then
                    ' The value is wrapped in brackets, for example "5551234" shows as
                    ' "(5551234)".
                    lblmob1.Text = "(" & ObjMobNo(1) & ")"
                Else
                    ' This branch runs when ObjMobNo(1) is Nothing or empty, as the comparison
                    ' above describes. The label is rewritten on every tick, so it switches back
                    ' to the bracketed number as soon as the array holds a value.
                    lblmob1.Text = "Not Mapped"
                End If


            End If
            If Me.cmdstart2.Enabled = False Then
                lblmobile2.Text = MobNo(2)

                lblaudiofile2.Text = AFile(2)
                lblduration2.Text = Durtn(2)
                lblstatus2.Text = Status(2)
                txtlog2.Text = VoiceLog(2)

                If ObjPBSignal(2) <> "" Then
                    PBSignal2.LoadAsync(ObjPBSignal(2))
                End If
                If ObjMobNo(2) <> Nothing Then
                    ' Two labels show numbers for each line. lblmobile2 takes MobNo(2) as it
                    ' stands, while lblmob2 takes ObjMobNo(2) and adds brackets or the "Not
                    ' Mapped" text.
                    lblmob2.Text = "(" & ObjMobNo(2) & ")"
                Else
                    lblmob2.Text = "Not Mapped"
                End If


            End If


            If Me.cmdstart3.Enabled = False Then
                lblmobile3.Text = MobNo(3)

                lblaudiofile3.Text = AFile(3)
                lblduration3.Text = Durtn(3)
                lblstatus3.Text = Status(3)
                txtlog3.Text = VoiceLog(3)

                If ObjPBSignal(3) <> "" Then
                    PBSignal3.LoadAsync(ObjPBSignal(3))
                End If
                If ObjMobNo(3) <> Nothing Then
                    lblmob3.Text = "(" & ObjMobNo(3) & ")"
                Else
                    lblmob3.Text = "Not Mapped"
                End If


            End If


            If Me.cmdstart4.Enabled = False Then
                lblmobile4.Text = MobNo(4)

                lblaudiofile4.Text = AFile(4)
                lblduration4.Text = Durtn(4)
                lblstatus4.Text = Status(4)
                txtlog4.Text = VoiceLog(4)

                If ObjPBSignal(4) <> "" Then
                    PBSignal4.LoadAsync(ObjPBSignal(4))
                End If
                If ObjMobNo(4) <> Nothing Then
                    lblmob4.Text = "(" & ObjMobNo(4) & ")"
                Else
                    lblmob4.Text = "Not Mapped"
                End If


            End If

            If Me.cmdstart5.Enabled = False Then
                lblmobile5.Text = MobNo(5)

                lblaudiofile5.Text = AFile(5)
                lblduration5.Text = Durtn(5)
                lblstatus5.Text = Status(5)
                txtlog5.Text = VoiceLog(5)

                If ObjPBSignal(5) <> "" Then
                    PBSignal5.LoadAsync(ObjPBSignal(5))
                End If
                If ObjMobNo(5) <> Nothing Then
                    lblmob5.Text = "(" & ObjMobNo(5) & ")"
                Else
                    lblmob5.Text = "Not Mapped"
                End If


            End If


            If Me.cmdstart6.Enabled = False Then
                lblmobile6.Text = MobNo(6)

                lblaudiofile6.Text = AFile(6)
                lblduration6.Text = Durtn(6)
                lblstatus6.Text = Status(6)
                txtlog6.Text = VoiceLog(6)

                If ObjPBSignal(6) <> "" Then
                    PBSignal6.LoadAsync(ObjPBSignal(6))
                End If
                If ObjMobNo(6) <> Nothing Then
                    lblmob6.Text = "(" & ObjMobNo(6) & ")"
                Else
                    lblmob6.Text = "Not Mapped"
                End If


            End If


            If Me.cmdstart7.Enabled = False Then
                lblmobile7.Text = MobNo(7)

                lblaudiofile7.Text = AFile(7)
                lblduration7.Text = Durtn(7)
                lblstatus7.Text = Status(7)
                txtlog7.Text = VoiceLog(7)

                ' Like the mobile number test, if ObjPBSignal holds a String, Nothing is treated
                ' here as an empty string. An entry that was never set therefore leaves the
                ' previous icon in place, just as an empty one does.
                If ObjPBSignal(7) <> "" Then
                    PBSignal7.LoadAsync(ObjPBSignal(7))
                End If
                If ObjMobNo(7) <> Nothing Then
                    lblmob7.Text = "(" & ObjMobNo(7) & ")"
                Else
                    lblmob7.Text = "Not Mapped"
                End If


            End If


            If Me.cmdstart8.Enabled = False Then
                lblmobile8.Text = MobNo(8)

                lblaudiofile8.Text = AFile(8)
                lblduration8.Text = Durtn(8)
                lblstatus8.Text = Status(8)
                txtlog8.Text = VoiceLog(8)

                If ObjPBSignal(8) <> "" Then
                    PBSignal8.LoadAsync(ObjPBSignal(8))
                End If
                If ObjMobNo(8) <> Nothing Then
                    ' For example, ObjMobNo(8) = "12345" makes lblmob8 read "(12345)". Clearing
                    ' the entry on the next tick changes it to "Not Mapped".
                    lblmob8.Text = "(" & ObjMobNo(8) & ")"

                Else
                    lblmob8.Text = "Not Mapped"
                End If


            End If

            If Me.cmdstart9.Enabled = False Then
                lblmobile9.Text = MobNo(9)

                lblaudiofile9.Text = AFile(9)
                lblduration9.Text = Durtn(9)
                lblstatus9.Text = Status(9)
                txtlog9.Text = VoiceLog(9)

                If ObjPBSignal(9) <> "" Then
                    PBSignal9.LoadAsync(ObjPBSignal(9))
                End If
                If ObjMobNo(9) <> Nothing Then
                    lblmob9.Text = "(" & ObjMobNo(9) & ")"
                Else
                    lblmob9.Text = "Not Mapped"
                End If


            End If

            If Me.cmdstart10.Enabled = False Then
                lblmobile10.Text = MobNo(10)

                lblaudiofile10.Text = AFile(10)
                lblduration10.Text = Durtn(10)
                lblstatus10.Text = Status(10)
                txtlog10.Text = VoiceLog(10)

                If ObjPBSignal(10) <> "" Then
                    PBSignal10.LoadAsync(ObjPBSignal(10))
                End If
                If ObjMobNo(10) <> Nothing Then
                    lblmob10.Text = "(" & ObjMobNo(10) & ")"
                Else
                    lblmob10.Text = "Not Mapped"
                End If


            End If


            If Me.cmdstart11.Enabled = False Then
                lblmobile11.Text = MobNo(11)

                lblaudiofile11.Text = AFile(11)
                lblduration11.Text = Durtn(11)
                lblstatus11.Text = Status(11)
                txtlog11.Text = VoiceLog(11)

                If ObjPBSignal(11) <> "" Then
                    PBSignal11.LoadAsync(ObjPBSignal(11))
                End If
                If ObjMobNo(11) <> Nothing Then
                    lblmob11.Text = "(" & ObjMobNo(11) & ")"
                Else
                    lblmob11.Text = "Not Mapped"
                End If


            End If

            If Me.cmdstart12.Enabled = False Then
                lblmobile12.Text = MobNo(12)

                lblaudiofile12.Text = AFile(12)
                lblduration12.Text = Durtn(12)
                lblstatus12.Text = Status(12)
                txtlog12.Text = VoiceLog(12)

                If ObjPBSignal(12) <> "" Then
                    PBSignal12.LoadAsync(ObjPBSignal(12))
                End If
                If ObjMobNo(12) <> Nothing Then
                    lblmob12.Text = "(" & ObjMobNo(12) & ")"
                Else
                    lblmob12.Text = "Not Mapped"
                End If


            End If

            If Me.cmdstart13.Enabled = False Then
                lblmobile13.Text = MobNo(13)

                lblaudiofile13.Text = AFile(13)
                lblduration13.Text = Durtn(13)
                lblstatus13.Text = Status(13)
                txtlog13.Text = VoiceLog(13)

                If ObjPBSignal(13) <> "" Then
                    PBSignal13.LoadAsync(ObjPBSignal(13))
                End If
                If ObjMobNo(13) <> Nothing Then
                    lblmob13.Text = "(" & ObjMobNo(13) & ")"
                Else
                    lblmob13.Text = "Not Mapped"
                End If


            End If

            If Me.cmdstart14.Enabled = False Then
                lblmobile14.Text = MobNo(14)

                lblaudiofile14.Text = AFile(14)
                lblduration14.Text = Durtn(14)
                lblstatus14.Text = Status(14)
                txtlog14.Text = VoiceLog(14)

                If ObjPBSignal(14) <> "" Then
                    PBSignal14.LoadAsync(ObjPBSignal(14))
                End If
                If ObjMobNo(14) <> Nothing Then
                    lblmob14.Text = "(" & ObjMobNo(14) & ")"
                Else
                    lblmob14.Text = "Not Mapped"
                End If


            End If

            If Me.cmdstart15.Enabled = False Then
                lblmobile15.Text = MobNo(15)

                lblaudiofile15.Text = AFile(15)
                lblduration15.Text = Durtn(15)
                lblstatus15.Text = Status(15)
                txtlog15.Text = VoiceLog(15)

                If ObjPBSignal(15) <> "" Then
                    PBSignal15.LoadAsync(ObjPBSignal(15))
                End If
                If ObjMobNo(15) <> Nothing Then
                    lblmob15.Text = "(" & ObjMobNo(15) & ")"
                Else
                    lblmob15.Text = "Not Mapped"
                End If


            End If

            If Me.cmdstart16.Enabled = False Then
                lblmobile16.Text = MobNo(16)

                lblaudiofile16.Text = AFile(16)
                lblduration16.Text = Durtn(16)
                lblstatus16.Text = Status(16)
                txtlog16.Text = VoiceLog(16)

                If ObjPBSignal(16) <> "" Then
                    PBSignal16.LoadAsync(ObjPBSignal(16))
                End If
                If ObjMobNo(16) <> Nothing Then
                    lblmob16.Text = "(" & ObjMobNo(16) & ")"
                Else
                    lblmob16.Text = "Not Mapped"
                End If


            End If
            If Me.cmdstart17.Enabled = False Then
                lblmobile17.Text = MobNo(17)

                lblaudiofile17.Text = AFile(17)
                lblduration17.Text = Durtn(17)
                lblstatus17.Text = Status(17)
                txtlog17.Text = VoiceLog(17)

                If ObjPBSignal(17) <> "" Then
                    PBSignal17.LoadAsync(ObjPBSignal(17))
                End If
                If ObjMobNo(17) <> Nothing Then
                    lblmob17.Text = "(" & ObjMobNo(17) & ")"
                Else
                    lblmob17.Text = "Not Mapped"
                End If


            End If
            If Me.cmdstart18.Enabled = False Then
                lblmobile18.Text = MobNo(18)

                lblaudiofile18.Text = AFile(18)
                lblduration18.Text = Durtn(18)
                lblstatus18.Text = Status(18)
                txtlog18.Text = VoiceLog(18)

                If ObjPBSignal(18) <> "" Then
                    PBSignal18.LoadAsync(ObjPBSignal(18))
                End If
                If ObjMobNo(18) <> Nothing Then
                    lblmob18.Text = "(" & ObjMobNo(18) & ")"
                Else
                    lblmob18.Text = "Not Mapped"
                End If


            End If
            If Me.cmdstart19.Enabled = False Then
                lblmobile19.Text = MobNo(19)

                lblaudiofile19.Text = AFile(19)
                lblduration19.Text = Durtn(19)
                lblstatus19.Text = Status(19)
                txtlog19.Text = VoiceLog(19)

                If ObjPBSignal(19) <> "" Then
                    PBSignal19.LoadAsync(ObjPBSignal(19))
                End If
                If ObjMobNo(19) <> Nothing Then
                    lblmob19.Text = "(" & ObjMobNo(19) & ")"
                Else
                    lblmob19.Text = "Not Mapped"
                End If


            End If
            If Me.cmdstart20.Enabled = False Then
                lblmobile20.Text = MobNo(20)

                lblaudiofile20.Text = AFile(20)
                lblduration20.Text = Durtn(20)
                lblstatus20.Text = Status(20)
                txtlog20.Text = VoiceLog(20)

                If ObjPBSignal(20) <> "" Then
                    PBSignal20.LoadAsync(ObjPBSignal(20))
                End If
                If ObjMobNo(20) <> Nothing Then
                    lblmob20.Text = "(" & ObjMobNo(20) & ")"
                Else
                    lblmob20.Text = "Not Mapped"
                End If


            End If

            If Me.cmdstart21.Enabled = False Then
                lblmobile21.Text = MobNo(21)

                lblaudiofile21.Text = AFile(21)
                lblduration21.Text = Durtn(21)
                lblstatus21.Text = Status(21)
                txtlog21.Text = VoiceLog(21)

                If ObjPBSignal(21) <> "" Then
                    PBSignal21.LoadAsync(ObjPBSignal(21))
                End If
                If ObjMobNo(21) <> Nothing Then
                    lblmob21.Text = "(" & ObjMobNo(21) & ")"
                Else
                    lblmob21.Text = "Not Mapped"
                End If


            End If


            If Me.cmdstart22.Enabled = False Then
                lblmobile22.Text = MobNo(22)

                lblaudiofile22.Text = AFile(22)
                lblduration22.Text = Durtn(22)
                lblstatus22.Text = Status(22)
                txtlog22.Text = VoiceLog(22)

                If ObjPBSignal(22) <> "" Then
                    PBSignal22.LoadAsync(ObjPBSignal(22))
                End If
                If ObjMobNo(22) <> Nothing Then
                    lblmob22.Text = "(" & ObjMobNo(22) & ")"
                Else
                    lblmob22.Text = "Not Mapped"
                End If


            End If

            If Me.cmdstart23.Enabled = False Then
                lblmobile23.Text = MobNo(23)

                lblaudiofile23.Text = AFile(23)
                lblduration23.Text = Durtn(23)
                lblstatus23.Text = Status(23)
                txtlog23.Text = VoiceLog(23)

                If ObjPBSignal(23) <> "" Then
                    PBSignal23.LoadAsync(ObjPBSignal(23))
                End If
                If ObjMobNo(23) <> Nothing Then
                    lblmob23.Text = "(" & ObjMobNo(23) & ")"
                Else
                    lblmob23.Text = "Not Mapped"
                End If


            End If

            If Me.cmdstart24.Enabled = False Then
                lblmobile24.Text = MobNo(24)

                lblaudiofile24.Text = AFile(24)
                lblduration24.Text = Durtn(24)
                lblstatus24.Text = Status(24)
                txtlog24.Text = VoiceLog(24)

                If ObjPBSignal(24) <> "" Then
                    PBSignal24.LoadAsync(ObjPBSignal(24))
                End If
                If ObjMobNo(24) <> Nothing Then
                    lblmob24.Text = "(" & ObjMobNo(24) & ")"
                Else
                    lblmob24.Text = "Not Mapped"
                End If


            End If
            If Me.cmdstart25.Enabled = False Then
                lblmobile25.Text = MobNo(25)

                lblaudiofile25.Text = AFile(25)
                lblduration25.Text = Durtn(25)
                lblstatus25.Text = Status(25)
                txtlog25.Text = VoiceLog(25)

                If ObjPBSignal(25) <> "" Then
                    PBSignal25.LoadAsync(ObjPBSignal(25))
                End If
                If ObjMobNo(25) <> Nothing Then
                    lblmob25.Text = "(" & ObjMobNo(25) & ")"
                Else
                    lblmob25.Text = "Not Mapped"
                End If


            End If
            If Me.cmdstart26.Enabled = False Then
                lblmobile26.Text = MobNo(26)

                lblaudiofile26.Text = AFile(26)
                lblduration26.Text = Durtn(26)
                lblstatus26.Text = Status(26)
                txtlog26.Text = VoiceLog(26)

                If ObjPBSignal(26) <> "" Then
                    PBSignal26.LoadAsync(ObjPBSignal(26))
                End If
                If ObjMobNo(26) <> Nothing Then
                    lblmob26.Text = "(" & ObjMobNo(26) & ")"
                Else
                    lblmob26.Text = "Not Mapped"
                End If


            End If
            If Me.cmdstart27.Enabled = False Then
                lblmobile27.Text = MobNo(27)

                lblaudiofile27.Text = AFile(27)
                lblduration27.Text = Durtn(27)
                lblstatus27.Text = Status(27)
                txtlog27.Text = VoiceLog(27)

                If ObjPBSignal(27) <> "" Then
                    PBSignal27.LoadAsync(ObjPBSignal(27))
                End If
                If ObjMobNo(27) <> Nothing Then
                    lblmob27.Text = "(" & ObjMobNo(27) & ")"
                Else
                    lblmob27.Text = "Not Mapped"
                End If


            End If
            If Me.cmdstart28.Enabled = False Then
                lblmobile28.Text = MobNo(28)

                lblaudiofile28.Text = AFile(28)
                lblduration28.Text = Durtn(28)
                lblstatus28.Text = Status(28)
                txtlog28.Text = VoiceLog(28)

                If ObjPBSignal(28) <> "" Then
                    PBSignal28.LoadAsync(ObjPBSignal(28))
                End If
                If ObjMobNo(28) <> Nothing Then
                    lblmob28.Text = "(" & ObjMobNo(28) & ")"
                Else
                    lblmob28.Text = "Not Mapped"
                End If


            End If
            If Me.cmdstart29.Enabled = False Then
                lblmobile29.Text = MobNo(29)

                lblaudiofile29.Text = AFile(29)
                lblduration29.Text = Durtn(29)
                lblstatus29.Text = Status(29)
                txtlog29.Text = VoiceLog(29)

                If ObjPBSignal(29) <> "" Then
                    PBSignal29.LoadAsync(ObjPBSignal(29))
                End If
                If ObjMobNo(29) <> Nothing Then
                    lblmob29.Text = "(" & ObjMobNo(29) & ")"
                Else
                    lblmob29.Text = "Not Mapped"
                End If


            End If
            If Me.cmdstart30.Enabled = False Then
                lblmobile30.Text = MobNo(30)

                lblaudiofile30.Text = AFile(30)
                lblduration30.Text = Durtn(30)
                lblstatus30.Text = Status(30)
                txtlog30.Text = VoiceLog(30)

                If ObjPBSignal(30) <> "" Then
                    PBSignal30.LoadAsync(ObjPBSignal(30))
                End If
                If ObjMobNo(30) <> Nothing Then
                    lblmob30.Text = "(" & ObjMobNo(30) & ")"
                Else
                    lblmob30.Text = "Not Mapped"
                End If


            End If
            If Me.cmdstart31.Enabled = False Then
                lblmobile31.Text = MobNo(31)

                lblaudiofile31.Text = AFile(31)
                lblduration31.Text = Durtn(31)
                lblstatus31.Text = Status(31)
                txtlog31.Text = VoiceLog(31)

                If ObjPBSignal(31) <> "" Then
                    PBSignal31.LoadAsync(ObjPBSignal(31))
                End If
                If ObjMobNo(31) <> Nothing Then
                    lblmob31.Text = "(" & ObjMobNo(31) & ")"
                Else
                    lblmob31.Text = "Not Mapped"
                End If


            End If
            If Me.cmdstart32.Enabled = False Then
                lblmobile32.Text = MobNo(32)

                lblaudiofile32.Text = AFile(32)
                lblduration32.Text = Durtn(32)
                lblstatus32.Text = Status(32)
                txtlog32.Text = VoiceLog(32)

                If ObjPBSignal(32) <> "" Then
                    PBSignal32.LoadAsync(ObjPBSignal(32))
                End If
                If ObjMobNo(32) <> Nothing Then
                    lblmob32.Text = "(" & ObjMobNo(32) & ")"
                Else
                    lblmob32.Text = "Not Mapped"
                End If


            End If

            If Voiceflag(1) = True Then
                cmdstart1.Enabled = True
                ' The stop button is disabled in the same step that enables start, so the two
                ' buttons of a line are never enabled together after a release.
                cmdstop1.Enabled = False
                ' The volume combo is enabled again at release. Nothing in this handler ever
                ' disables it.
                cmbvol1.Enabled = True
                ' Only the array reference is dropped. Setting it to Nothing neither stops nor
                ' waits for the thread that ran the call.
                thrVoiceCall(1) = Nothing
            End If
            If Voiceflag(2) = True Then
                cmdstart2.Enabled = True
                cmdstop2.Enabled = False
                cmbvol2.Enabled = True
                thrVoiceCall(2) = Nothing
            End If
            If Voiceflag(3) = True Then
                cmdstart3.Enabled = True
                cmdstop3.Enabled = False
                cmbvol3.Enabled = True
                thrVoiceCall(3) = Nothing
            End If
            If Voiceflag(4) = True Then
                cmdstart4.Enabled = True
                cmdstop4.Enabled = False
                cmbvol4.Enabled = True
                thrVoiceCall(4) = Nothing
            End If
            ' Each release block reads only its own flag, so lines are released independently and
            ' in index order within one tick.
            If Voiceflag(5) = True Then
                cmdstart5.Enabled = True
                cmdstop5.Enabled = False
                cmbvol5.Enabled = True
                thrVoiceCall(5) = Nothing
            End If
            If Voiceflag(6) = True Then
                cmdstart6.Enabled = True
                cmdstop6.Enabled = False
                cmbvol6.Enabled = True
                thrVoiceCall(6) = Nothing
            End If
            If Voiceflag(7) = True Then
                cmdstart7.Enabled = True
                cmdstop7.Enabled = False
                cmbvol7.Enabled = True
                thrVoiceCall(7) = Nothing
            End If
            If Voiceflag(8) = True Then
                cmdstart8.Enabled = True
                cmdstop8.Enabled = False
                cmbvol8.Enabled = True
                thrVoiceCall(8) = Nothing
            End If
            If Voiceflag(9) = True Then
                cmdstart9.Enabled = True
                cmdstop9.Enabled = False
                cmbvol9.Enabled = True
                thrVoiceCall(9) = Nothing
            End If
            If Voiceflag(10) = True Then
                cmdstart10.Enabled = True
                cmdstop10.Enabled = False
                cmbvol10.Enabled = True
                thrVoiceCall(10) = Nothing
            End If
            If Voiceflag(11) = True Then
                cmdstart11.Enabled = True
                cmdstop11.Enabled = False
                cmbvol11.Enabled = True
                thrVoiceCall(11) = Nothing
            End If
            If Voiceflag(12) = True Then
                cmdstart12.Enabled = True
                cmdstop12.Enabled = False
                cmbvol12.Enabled = True
                thrVoiceCall(12) = Nothing
            End If
            If Voiceflag(13) = True Then
                cmdstart13.Enabled = True
                cmdstop13.Enabled = False
                cmbvol13.Enabled = True
                thrVoiceCall(13) = Nothing
            End If
            If Voiceflag(14) = True Then
                cmdstart14.Enabled = True
                cmdstop14.Enabled = False
                cmbvol14.Enabled = True
                thrVoiceCall(14) = Nothing
            End If
            If Voiceflag(15) = True Then
                cmdstart15.Enabled = True
                cmdstop15.Enabled = False
                cmbvol15.Enabled = True
                thrVoiceCall(15) = Nothing
            End If
            If Voiceflag(16) = True Then
                cmdstart16.Enabled = True
                cmdstop16.Enabled = False
                cmbvol16.Enabled = True
                thrVoiceCall(16) = Nothing
            End If
            If Voiceflag(17) = True Then
                cmdstart17.Enabled = True
                cmdstop17.Enabled = False
                cmbvol17.Enabled = True
                thrVoiceCall(17) = Nothing
            End If
            If Voiceflag(18) = True Then
                cmdstart18.Enabled = True
                cmdstop18.Enabled = False
                cmbvol18.Enabled = True
                thrVoiceCall(18) = Nothing
            End If
            If Voiceflag(19) = True Then
                cmdstart19.Enabled = True
                cmdstop19.Enabled = False
                cmbvol19.Enabled = True
                thrVoiceCall(19) = Nothing
            End If
            If Voiceflag(20) = True Then
                cmdstart20.Enabled = True
                cmdstop20.Enabled = False
                cmbvol20.Enabled = True
                thrVoiceCall(20) = Nothing
            End If
            If Voiceflag(21) = True Then
                cmdstart21.Enabled = True
                cmdstop21.Enabled = False
                cmbvol21.Enabled = True
                thrVoiceCall(21) = Nothing
            End If
            If Voiceflag(22) = True Then
                cmdstart22.Enabled = True
                cmdstop22.Enabled = False
                cmbvol22.Enabled = True
                thrVoiceCall(22) = Nothing
            End If
            If Voiceflag(23) = True Then
                cmdstart23.Enabled = True
                cmdstop23.Enabled = False
                cmbvol23.Enabled = True
                thrVoiceCall(23) = Nothing
            End If
            If Voiceflag(24) = True Then
                cmdstart24.Enabled = True
                cmdstop24.Enabled = False
                cmbvol24.Enabled = True
                thrVoiceCall(24) = Nothing
            End If
            If Voiceflag(25) = True Then
                cmdstart25.Enabled = True
                cmdstop25.Enabled = False
                cmbvol25.Enabled = True
                thrVoiceCall(25) = Nothing
            End If
            If Voiceflag(26) = True Then
                cmdstart26.Enabled = True
                cmdstop26.Enabled = False
                cmbvol26.Enabled = True
                thrVoiceCall(26) = Nothing
            End If
            If Voiceflag(27) = True Then
                cmdstart27.Enabled = True
                cmdstop27.Enabled = False
                cmbvol27.Enabled = True
                thrVoiceCall(27) = Nothing
            End If
            If Voiceflag(28) = True Then
                cmdstart28.Enabled = True
                cmdstop28.Enabled = False
                cmbvol28.Enabled = True
                thrVoiceCall(28) = Nothing
            End If
            If Voiceflag(29) = True Then
                cmdstart29.Enabled = True
                cmdstop29.Enabled = False
                cmbvol29.Enabled = True
                thrVoiceCall(29) = Nothing
            End If
            If Voiceflag(30) = True Then
                cmdstart30.Enabled = True
                cmdstop30.Enabled = False
                cmbvol30.Enabled = True
                thrVoiceCall(30) = Nothing
            End If
            If Voiceflag(31) = True Then
                cmdstart31.Enabled = True
                cmdstop31.Enabled = False
                cmbvol31.Enabled = True
                thrVoiceCall(31) = Nothing
            End If
            ' The last line released. The Voiceflag and thrVoiceCall arrays must hold index 32.
            If Voiceflag(32) = True Then
                cmdstart32.Enabled = True
                cmdstop32.Enabled = False
                cmbvol32.Enabled = True
                thrVoiceCall(32) = Nothing
            End If
        Catch ex As Exception

        End Try
    End Sub


End Class
