''' <summary>UnRegister: Yes forgets the registration. Closing brings back the hidden main window.</summary>
Public Class Dialog2

    ''' <summary>
    ''' Clears the shared registration flag that the FormClosed handler reads next.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        isRegisteredUser = False
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs on every close, whether by Yes or Cancel, so the two menu items match the flag when the
    ''' main window reappears.
    ''' </summary>
    Private Sub Dialog2_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ObjMDI.mnuregister.Visible = Not isRegisteredUser
        ObjMDI.mnuunregister.Visible = isRegisteredUser
        ObjMDI.Show()
    End Sub
End Class
