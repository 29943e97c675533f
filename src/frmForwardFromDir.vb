Imports NAudio
Imports NAudio.Wave
Imports System.IO
Imports System.Net.Sockets
Imports System.Data.OleDb
Imports Microsoft.Office.Interop

Public Class frmForwardFromDir
    Dim i As Integer
    Dim f(50) As String

    Private Sub FillProfile()
        ' Clearing replaces the designer's preset items and avoids duplicates on reload.
        cmbprofile.Items.Clear()
        com = New OleDbCommand("select * from VoiceProfile order by vprofilename", con)
        dr = com.ExecuteReader
        While dr.Read = True
            cmbprofile.Items.Add(dr("vprofilename"))
        End While
        dr.Close()
    End Sub

    Private Sub frmForwardFromDir_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub frmForwardFromDir_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' FillProfile must run first: cmbprofile is a DropDownList, so setting its Text later only
        ' selects the saved profile if that name is among the loaded items.
        FillProfile()
        com = New OleDbCommand("select * from forwardoutbox", con)
        dr = com.ExecuteReader
        ' Only the first row is read; an empty table leaves all three fields blank.
        If dr.Read = True Then
            txtpath.Text = dr("folderpath")
            txtaudio.Text = dr("audiopath")
            cmbprofile.Text = dr("voiceprofile")
        End If
        dr.Close()
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub

    Private Sub cmdsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsave.Click
        ' Each check exits before the delete, so a failed check leaves the stored row untouched.
        If txtpath.Text = "" Then
            MsgBox("Please Select Folder Path", , "Can't Empty") : txtpath.Focus() : Exit Sub
        End If

        If txtaudio.Text = "" Then
            MsgBox("Please Select Audio Folder Path", , "Can't Empty") : txtaudio.Focus() : Exit Sub
        End If

        If cmbprofile.Text = "" Then
            MsgBox("Please Select Profile", , "Can't Empty") : cmbprofile.Focus() : Exit Sub
        End If

        ' Delete then insert keeps forwardoutbox at one row, which is all Load reads. The insert
        ' is positional, so the values must follow the table's column order.
        com = New OleDbCommand("delete  from forwardoutbox", con)
        com.ExecuteNonQuery()

        com1 = New OleDbCommand("insert into forwardoutbox values('" & Rep(txtpath.Text) & "','" & Rep(txtaudio.Text) & "','" & Rep(cmbprofile.Text) & "') ", con)
        com1.ExecuteNonQuery()

        MsgBox("Record Saved", , "Save")

    End Sub

    Private Sub cmdselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdselect.Click

        FolderBrowserDialog1.ShowNewFolderButton = False
        FolderBrowserDialog1.SelectedPath = "C:\brasatix\sms\"
        If (FolderBrowserDialog1.ShowDialog() = DialogResult.OK) Then
            txtpath.Text = FolderBrowserDialog1.SelectedPath & "\"
        End If

    End Sub

    Private Sub cmdstop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstop.Click
        ' Start and Stop are swapped so only Start stays active once the forwarder is stopped.
        fOutFlag = True
        cmdstart.Enabled = True
        cmdstop.Enabled = False
        objFOutbox = Nothing
    End Sub

    Private Sub cmdselect1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdselect1.Click
        FolderBrowserDialog1.ShowNewFolderButton = False
        FolderBrowserDialog1.SelectedPath = 0
        If (FolderBrowserDialog1.ShowDialog() = DialogResult.OK) Then
            txtaudio.Text = FolderBrowserDialog1.SelectedPath & "\"
        End If
    End Sub
End Class
