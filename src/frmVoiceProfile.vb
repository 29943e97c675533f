Imports System.Data.OleDb

''' <summary>
''' The voice profiles (name, audio file, channel, priority) that Outbox From Directory and User
''' Management choose from. New, Save, Delete and Cancel work as on SMS Settings.
''' </summary>
Public Class frmVoiceProfile
    ''' <summary>
    ''' Shared by several handlers: i is the loop counter in Load and RefreshForm, and li holds the
    ''' current row in RefreshForm, Delete and ItemChecked.
    ''' </summary>
    Dim i As Integer
    Dim li As ListViewItem

    ''' <summary>
    ''' Browse mode (False) allows New and Delete, and edit mode (True) allows Save, Cancel and the
    ''' inputs. ItemChecked reads savetool1.Enabled to tell which mode is active.
    ''' </summary>
    Private Sub SetMode(ByVal editing As Boolean)
        addtool1.Enabled = Not editing
        savetool1.Enabled = editing
        deletetool1.Enabled = Not editing
        canceltool1.Enabled = editing
        txtname.Enabled = editing
        txtaudio.Enabled = editing
        cmdbrowse.Enabled = editing
        cmbchannel.Enabled = editing
        cmbpriority.Enabled = editing
    End Sub

    Private Sub ClearFields()
        txtname.Clear()
        txtaudio.Clear()
        ' Index 0 is "Any" for channel and "1" for priority. This needs the items that Load adds
        ' before its first RefreshForm, because an empty combo would throw here.
        cmbchannel.SelectedIndex = 0
        cmbpriority.SelectedIndex = 0
    End Sub

    Private Sub frmVoiceProfile_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs on every activation, so the form is maximized again each time it gets focus.
        WindowState = FormWindowState.Maximized
    End Sub

    Private Sub frmVoiceProfile_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        cmbchannel.Items.Add("Any")
        ' Gives "Any" followed by Channel1 to Channel32, and that text is stored as the channel.
        For i = 1 To 32
            cmbchannel.Items.Add("Channel" & i)
        Next
        For i = 1 To 99
            cmbpriority.Items.Add(CStr(i))
        Next
        RefreshForm()
    End Sub

    Public Sub RefreshForm()
        SetMode(False)
        ClearFields()
        ' Clear removes the columns as well as the rows, so the columns are rebuilt from the
        ' reader on every refresh.
        lsvprofile.Clear()
        ' Uses the shared con, com and dr, and relies on con already being open.
        com = New OleDbCommand("select * from voiceprofile order by vprofilename", con)
        dr = com.ExecuteReader
        ' The empty first column shows the item's own text, so field i goes to SubItems(i+1): name
        ' at 1, audio at 2, channel at 3 and priority at 4, as Delete and ItemChecked expect.
        lsvprofile.Columns.Add("", 30)
        For i = 0 To dr.FieldCount - 1
            ' The second field, the audio path in Save's insert order, gets 400 pixels.
            lsvprofile.Columns.Add(dr.GetName(i), If(i = 1, 400, 150))
        Next
        While dr.Read
            li = New ListViewItem
            For i = 0 To dr.FieldCount - 1
                li.SubItems.Add(dr(i).ToString)
            Next
            lsvprofile.Items.Add(li)
        End While
        dr.Close()
    End Sub

    Private Sub addtool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addtool1.Click
        SetMode(True)
        ClearFields()
        txtname.Focus()
    End Sub

    Private Sub savetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savetool1.Click
        Try
            If txtname.Text.Trim = "" Then
                MsgBox("Please Enter Profile Name.", 64, "Cann't Empty")
                txtname.Focus()
                Exit Sub
            End If
            com = New OleDbCommand("select count(*) from voiceprofile where vprofilename=?", con)
            com.Parameters.AddWithValue("@vprofilename", txtname.Text.Trim)
            ' A count of 0 means the trimmed name is new; a profile that already exists stops the
            ' save and stays in edit mode.
            If com.ExecuteScalar > 0 Then
                MsgBox("Profile already Exist.", , "Exist")
                txtname.Focus()
                Exit Sub
            End If
            ' The positional insert depends on the table's column order: name, audio path,
            ' channel, priority.
            com = New OleDbCommand("insert into voiceprofile values(?,?,?,?)", con)
            com.Parameters.AddWithValue("@vprofilename", txtname.Text.Trim)
            com.Parameters.AddWithValue("@audiopath", txtaudio.Text)
            com.Parameters.AddWithValue("@channel", cmbchannel.Text)
            ' Val turns the chosen text, e.g. "12", into 12; text with no leading digits gives 0.
            com.Parameters.AddWithValue("@priority", Val(cmbpriority.Text))
            com.ExecuteNonQuery()
            ObjMDI.messagelabel.Text = "Voice Profile Saved."
            ' Returns to browse mode and reloads the list, so the new row appears.
            RefreshForm()
        Catch ex As Exception
            ' On error the form stays in edit mode, so the entry can be corrected and saved again.
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    Private Sub deletetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletetool1.Click
        ' With nothing checked there is no prompt.
        If lsvprofile.CheckedItems.Count = 0 Then Exit Sub
        If MessageBox.Show("Really  want to Delete Checked Records?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' Each checked row is deleted by its name with its own command, so rows deleted before
            ' a failure stay deleted.
            For Each li In lsvprofile.CheckedItems
                com = New OleDbCommand("delete from voiceprofile where vprofilename=?", con)
                com.Parameters.AddWithValue("@vprofilename", li.SubItems(1).Text)
                com.ExecuteNonQuery()
            Next
            ObjMDI.messagelabel.Text = "Checked Records Deleted Successfully."
            RefreshForm()
        End If
    End Sub

    Private Sub canceltool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canceltool1.Click
        ' Rebuilding the list discards the edit and clears all checks.
        RefreshForm()
    End Sub

    Private Sub cmdbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdbrowse.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then txtaudio.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub lsvprofile_ItemChecked(ByVal sender As Object, ByVal e As ItemCheckedEventArgs) Handles lsvprofile.ItemChecked
        ' In browse mode exactly one checked row shows its fields.
        If savetool1.Enabled = False And lsvprofile.CheckedItems.Count = 1 Then
            ' Unchecking down to one row also refills the fields from the row that is still
            ' checked. Setting cmbchannel.Text to the stored value selects the matching item.
            li = lsvprofile.CheckedItems(0)
            txtname.Text = li.SubItems(1).Text
            txtaudio.Text = li.SubItems(2).Text
            cmbchannel.Text = li.SubItems(3).Text
            cmbpriority.Text = li.SubItems(4).Text
        End If
    End Sub

    ''' <summary>
    ''' Serves both the close button and the toolbar's close tool.
    ''' </summary>
    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click, closetool1.Click
        Me.Close()
    End Sub
End Class
