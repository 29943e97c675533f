' Lets the user save a watch folder, an audio folder and a voice profile into the forwardoutbox
' settings row. It also runs a background thread that turns text files dropped in that folder into
' outbox entries. Load fills the profile list and shows the saved row, Save replaces the row, and
' Start and Stop create and retire the polling thread. The thread rereads the saved row on every
' pass, so settings saved while it runs apply from its next pass.
Imports NAudio
Imports NAudio.Wave
Imports System.IO
Imports System.Net.Sockets
Imports System.Data.OleDb
Imports Microsoft.Office.Interop

Public Class frmForwardFromDir

    Private Sub FillProfile()
        ' Clearing first keeps repeated calls from duplicating names; the query returns profiles
        ' sorted by name.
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
        FillProfile()
        com = New OleDbCommand("select * from forwardoutbox", con)
        dr = com.ExecuteReader
        ' Only the first row is used; if the table is empty the fields stay blank.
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
        If txtpath.Text = "" Then
            MsgBox("Please Select Folder Path", , "Can't Empty") : txtpath.Focus() : Exit Sub
        End If

        If txtaudio.Text = "" Then
            MsgBox("Please Select Audio Folder Path", , "Can't Empty") : txtaudio.Focus() : Exit Sub
        End If

        If cmbprofile.Text = "" Then
            MsgBox("Please Select Profile", , "Can't Empty") : cmbprofile.Focus() : Exit Sub
        End If

        ' Deleting every row before the insert leaves forwardoutbox with exactly one row, which
        ' Load and ReadFolder treat as the settings.
        com = New OleDbCommand("delete  from forwardoutbox", con)
        com.ExecuteNonQuery()

        ' Each value passes through Rep before being placed in a quoted literal, and the insert
        ' relies on the table's column order: folder path, audio path, profile.
        com1 = New OleDbCommand("insert into forwardoutbox values('" & Rep(txtpath.Text) & "','" & Rep(txtaudio.Text) & "','" & Rep(cmbprofile.Text) & "') ", con)
        com1.ExecuteNonQuery()

        MsgBox("Record Saved", , "Save")

    End Sub

    Private Sub cmdselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdselect.Click

        FolderBrowserDialog1.ShowNewFolderButton = False
        FolderBrowserDialog1.SelectedPath = "C:\brasatix\sms\"
        If (FolderBrowserDialog1.ShowDialog() = DialogResult.OK) Then
            ' A trailing backslash is appended to the chosen path.
            txtpath.Text = FolderBrowserDialog1.SelectedPath & "\"
        End If

    End Sub

    ''' <summary>
    ''' Mirror of cmdstop_Click: objFOutbox reads the saved folder until fOutFlag is set.
    ''' </summary>
    Private Sub cmdstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstart.Click
        fOutFlag = False
        cmdstart.Enabled = False
        cmdstop.Enabled = True
        ' A new thread is made on each start, and storing it in objFOutbox is what lets ReadFolder
        ' tell whether it is still the current thread.
        objFOutbox = New System.Threading.Thread(AddressOf ReadFolder)
        objFOutbox.IsBackground = True
        objFOutbox.Start()
    End Sub

    ''' <summary>
    ''' Each list file in the saved folder becomes outbox entries: one number a line, or
    ''' "number,audio file" with the file in the saved audio folder. The saved profile gives the
    ''' audio of plain lines, the channel and the priority. Once queued, a list file leaves the
    ''' folder, so that it is read once.
    ''' </summary>
    Private Sub ReadFolder()
        Dim thisThread As System.Threading.Thread = System.Threading.Thread.CurrentThread
        ' Both checks are needed: after Stop then Start, fOutFlag is False again, but the older
        ' thread no longer matches objFOutbox and so leaves its loop.
        While fOutFlag = False And objFOutbox Is thisThread
            Try
                ' A separate connection built from the shared connection string keeps this thread
                ' off con and the form's com and dr fields.
                Using cn As New OleDbConnection(con.ConnectionString)
                    cn.Open()
                    Dim rd As OleDbDataReader = New OleDbCommand("select f.folderpath, f.audiopath, p.audiopath, p.channel, p.priority from forwardoutbox f, voiceprofile p where p.vprofilename = f.voiceprofile", cn).ExecuteReader
                    ' If no profile matches the saved name, the join yields no row and the pass
                    ' does nothing.
                    If rd.Read Then
                        Dim folder As String = rd(0), audiofolder As String = rd(1), audio As String = rd(2), channel As String = rd(3), priority As Integer = rd(4)
                        For Each file In Directory.GetFiles(folder)
                            For Each line In System.IO.File.ReadAllLines(file)
                                Dim part() As String = line.Split(","c)
                                If part(0).Trim = "" Then Continue For
                                ' Example: "555123, hi.wav" queues 555123 with hi.wav under the
                                ' audio folder, while "555123" alone gets the profile's audio. Any
                                ' text after a second comma is ignored.
                                CreateOutBoxEntry(FindNextNo("outbox"), part(0).Trim, If(part.Length > 1, Path.Combine(audiofolder, part(1).Trim), audio), channel, priority, 0)
                            Next
                            ' The delete comes only after every line is queued; if any line
                            ' throws, the file stays and is read again from its first line on the
                            ' next pass.
                            System.IO.File.Delete(file)
                        Next
                    End If
                    rd.Close()
                End Using
            Catch ex As Exception
            End Try
            ' Errors are swallowed, so the loop keeps polling once a second.
            System.Threading.Thread.Sleep(1000)
        End While
    End Sub

    Private Sub cmdstop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdstop.Click
        fOutFlag = True
        cmdstart.Enabled = True
        cmdstop.Enabled = False
        ' Clearing objFOutbox makes the running thread exit at its next loop check, after it
        ' finishes the current pass and sleep.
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
