''' <summary>
''' The application's main form: it opens the database connection, shows the main window and
''' hides itself. It stays loaded, hidden, until the application exits.
''' </summary>
Public Class frmSplashScreen

    Private Sub frmSplashScreen_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Application.DoEvents()
        con.Open()
        VoiceCallClass.RequeueUnfinished()
        ObjMDI = New MDIParent
        ObjMDI.Show()
        Me.Hide()
    End Sub
End Class
