''' <summary>
''' Register: the registration server named by My.Settings.RegistrationServer checks the key.
''' Only its confirmation (an answer of OK) registers this copy; any other answer is shown as the
''' refusal. Closing brings back the hidden main window.
''' </summary>
Public Class Dialog1

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If txtkey.Text.Trim = "" Then
            MsgBox("Please Enter Registration Key.", 64, "Cann't Empty")
            txtkey.Focus()
            Exit Sub
        End If
        Try
            Dim answer As String = New System.Net.WebClient().DownloadString(My.Settings.RegistrationServer & "?key=" & Uri.EscapeDataString(txtkey.Text.Trim)).Trim
            If answer = "OK" Then
                isRegisteredUser = True
                MsgBox("Registration Successful.", 64, "Register")
            Else
                MsgBox("Registration Refused: " & answer, 16, "Register")
            End If
        Catch ex As Exception
            MsgBox("The registration server could not be reached: " & ex.Message, 16, "Register")
        End Try
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    Private Sub Dialog1_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ObjMDI.mnuregister.Visible = Not isRegisteredUser
        ObjMDI.mnuunregister.Visible = isRegisteredUser
        ObjMDI.Show()
    End Sub
End Class
