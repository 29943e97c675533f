Imports System.Data.OleDb

''' <summary>
''' Queues a call of one audio file to the typed numbers (comma-separated) and to the active
''' contacts of a group: into the outbox now, or into the schedule for the chosen date and time.
''' </summary>
Public Class frmCompose
    ''' <summary>
    ''' Loop counter shared by both fill loops in Load.
    ''' </summary>
    Dim i As Integer

    Private Sub frmCompose_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The blank first entry stands for no group; cmdsend skips the contact query when the
        ' group text is empty.
        cmbgroup.Items.Add("")
        com = New OleDbCommand("select groupname from groupmaster order by groupname", con)
        dr = com.ExecuteReader
        While dr.Read
            cmbgroup.Items.Add(dr(0))
        End While
        dr.Close()
        ' Index 0 is "Any". A call channel takes an outbox row whose channel is its own name or
        ' "Any", so this default lets the first channel to claim the row place the call.
        cmbchannel.Items.Add("Any")
        For i = 1 To 32
            cmbchannel.Items.Add("Channel" & i)
        Next
        ' Priority is stored as a number, and channels take rows in ascending priority, then
        ' AutoNo, so the default of 1 is served first.
        For i = 1 To 99
            cmbpriority.Items.Add(CStr(i))
        Next
        cmbchannel.SelectedIndex = 0
        cmbpriority.SelectedIndex = 0
    End Sub

    Private Sub chkschedule_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkschedule.CheckedChanged
        dtpdate.Enabled = chkschedule.Checked
        dtptime.Enabled = chkschedule.Checked
    End Sub

    Private Sub cmdbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdbrowse.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then txtaudio.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub cmdsend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsend.Click
        Try
            If txtmobileno.Text.Trim = "" And cmbgroup.Text = "" Then
                MsgBox("Please Enter Mobile No or Select Group.", 64, "Cann't Empty")
                txtmobileno.Focus()
                Exit Sub
            End If
            If txtaudio.Text = "" Then
                MsgBox("Please Select Audio File.", 64, "Cann't Empty")
                cmdbrowse.Focus()
                Exit Sub
            End If
            Dim numbers As New List(Of String)
            ' For "111, ,222," the pieces are "111", " ", "222" and "", and only "111" and "222"
            ' are kept, trimmed.
            For Each no As String In txtmobileno.Text.Split(","c)
                If no.Trim <> "" Then numbers.Add(no.Trim)
            Next
            If cmbgroup.Text <> "" Then
                ' Group contacts are appended after the typed numbers, and only those marked
                ' active are included.
                com = New OleDbCommand("select mobileno from contactmaster where groupname=? and active=True", con)
                com.Parameters.AddWithValue("@groupname", cmbgroup.Text)
                dr = com.ExecuteReader
                While dr.Read
                    numbers.Add(dr(0))
                End While
                dr.Close()
            End If
            For Each no In numbers
                If chkschedule.Checked Then
                    ' OleDb parameters bind by position, not by name, so they must stay in the
                    ' table's column order; the last column is filled with 'UnProcessed' directly
                    ' in the SQL.
                    com = New OleDbCommand("insert into schedule values(?,?,?,?,?,?,?,'UnProcessed')", con)
                    com.Parameters.AddWithValue("@autono", FindNextNo("schedule"))
                    com.Parameters.AddWithValue("@mobileno", no)
                    com.Parameters.AddWithValue("@audiopath", txtaudio.Text)
                    com.Parameters.AddWithValue("@channel", cmbchannel.Text)
                    com.Parameters.AddWithValue("@priority", Val(cmbpriority.Text))
                    com.Parameters.AddWithValue("@scheduledate", dtpdate.Value.Date)
                    ' Passing through the long time string keeps only the time of day from the
                    ' picker, with seconds where the culture's long format shows them.
                    com.Parameters.AddWithValue("@scheduletime", CDate(dtptime.Value.ToLongTimeString))
                    com.ExecuteNonQuery()
                Else
                    ' Without a schedule the call goes straight into the outbox, where a running
                    ' channel picks it up on its next pass.
                    CreateOutBoxEntry(FindNextNo("outbox"), no, txtaudio.Text, cmbchannel.Text, Val(cmbpriority.Text), 0)
                End If
            Next
            If chkschedule.Checked Then
                ' Reached only when every number was written; an exception part-way jumps to the
                ' Catch with the earlier rows already stored. A group with no active contacts and
                ' no typed numbers reports 0.
                ObjMDI.messagelabel.Text = numbers.Count & " Calls Scheduled."
            Else
                ObjMDI.messagelabel.Text = numbers.Count & " Calls Queued in Outbox."
            End If
            ObjMDI.RefreshCaption()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class
