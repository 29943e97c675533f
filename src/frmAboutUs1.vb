''' <summary>About Us: the program's title and version.</summary>
Public Class frmAboutUs1

    Private Sub frmAboutUs1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Title and version are read from the assembly's own information, so they follow the build
        ' settings and need no edit here.
        Label1.Text = My.Application.Info.Title & vbCrLf & "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click, Cancel_Button.Click
        Me.Close()
    End Sub
End Class
