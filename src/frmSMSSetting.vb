' Runs a maximized screen for maintaining the smssettings table, which maps a channel to its SMS
' text. It lists all rows in a checkbox ListView, with sortable columns, and lets the user add,
' delete checked rows, or view one row. The form moves between two modes. In browse mode, Add and
' Delete are on and the inputs are locked. In entry mode, Save and Cancel are on and the inputs
' are open. Other handlers read savetool1.Enabled to tell which mode is active. The fields col,
' first, channel and context are shared across handlers, so they hold state from one event to the
' next.
Imports System.Data.OleDb

Public Class frmSMSSetting
    Dim channel As String
    Dim i As Integer
    Dim col As ColumnHeader
    Dim li As ListViewItem
    Dim context As String
    Dim exist, first As Boolean
    ''' <summary>
    ''' Sets browse mode: only Add and Delete are usable. savetool1 being disabled is what lets
    ''' lsvsetting_ItemChecked load the checked row into the inputs.
    ''' </summary>
    Private Sub EnableButton()
        addtool1.Enabled = True
        savetool1.Enabled = False
        deletetool1.Enabled = True
        canceltool1.Enabled = False
    End Sub
    ''' <summary>
    ''' Sets entry mode, the inverse of EnableButton. While Save is enabled, checking rows no longer
    ''' overwrites what the user is typing.
    ''' </summary>
    Private Sub DisableButton()
        addtool1.Enabled = False
        savetool1.Enabled = True
        deletetool1.Enabled = False
        canceltool1.Enabled = True
    End Sub
    Private Sub EnableText()
        cmbchannel.Enabled = True
        txtsms.Enabled = True
    End Sub

    Private Sub DisableText()
        cmbchannel.Enabled = False
        txtsms.Enabled = False
    End Sub
    Private Sub ClearFields()
        cmbchannel.Text = ""
        txtsms.Clear()
    End Sub
    ''' <summary>
    ''' Runs on every activation, not just the first, so the form is re-maximized each time it
    ''' regains focus.
    ''' </summary>
    Private Sub frmSMSSetting_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        WindowState = FormWindowState.Maximized
        Me.Width = ScreenW
        Me.Height = ScreenH
    End Sub
    Private Sub frmSMSSetting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Width = ScreenW
        Me.Height = ScreenH
        RefreshForm()
    End Sub
    ''' <summary>
    ''' Resets to browse mode with empty, locked inputs and reloads the list. Any failure is shown
    ''' with its stack trace instead of being raised.
    ''' </summary>
    Public Sub RefreshForm()
        Try
            Me.Width = ScreenW
            Me.Height = ScreenH
            EnableButton()
            DisableText()
            ClearFields()
            FillList()

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the ListView columns and rows from the query, so the headers follow whatever fields
    ''' smssettings returns. It sets first to True so the next SortRecord call leaves the image key
    ''' of the column that col still points to unchanged.
    ''' </summary>
    Private Sub FillList()
        Try

            first = True
            lsvsetting.View = View.Details
            lsvsetting.Clear()
            com = New OleDbCommand("select * from smssettings order by channel", con)
            dr = com.ExecuteReader
            ' An extra leading column, 30 wide, holds the checkbox. The database fields therefore
            ' start at column and subitem index 1, which is why other methods read SubItems(1) as
            ' the channel.
            col = New ColumnHeader
            col.Width = 30
            col.Text = ""
            lsvsetting.Columns.Add(col)
            For i = 0 To dr.FieldCount - 1
                col = New ColumnHeader
                col.Text = dr.GetName(i)
                If i = 0 Then
                    col.Width = 150
                Else
                    col.Width = 400
                End If
                col.TextAlign = HorizontalAlignment.Left
                lsvsetting.Columns.Add(col)
            Next

            While (dr.Read = True)
                li = New ListViewItem
                li.Checked = False
                For i = 0 To dr.FieldCount - 1
                    ' VB treats Nothing as an empty string in this comparison, so empty and DBNull
                    ' values both go to the else branch and show as a single space.
                    If dr.Item(i).ToString <> Nothing Then
                        li.SubItems.Add(dr.Item(i))
                    Else
                        li.SubItems.Add(" ")
                    End If
                Next
                lsvsetting.Items.Add(li)
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    Private Sub addtool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addtool1.Click
        EnableText()
        DisableButton()
        ClearFields()
        cmbchannel.Focus()
        context = "Add"
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click

        Me.Close()
    End Sub

    Private Sub closetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closetool1.Click
        cmdclose_Click(sender, e)
    End Sub

    Private Sub canceltool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canceltool1.Click
        ClearFields()
        DisableText()
        EnableButton()
        Label59.Focus()

    End Sub


    ''' <summary>
    ''' Uses whatever channel is in cmbchannel, which lsvsetting_ItemChecked fills only when exactly
    ''' one row is checked. Setting context to "Edit" makes savetool1_Click skip the duplicate check
    ''' and insert.
    ''' </summary>
    Private Sub edittool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If cmbchannel.Text <> "" Then
            context = "Edit"
            DisableButton()
            EnableText()
            channel = cmbchannel.Text
            cmbchannel.Focus()
        Else
            MsgBox("Edit can not apply on more then one Channel.Select only one Channel.", , "Invalid Selection")
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Deletes each checked row by the channel in its first data column, then reloads the list. The
    ''' reload runs even when the user answers No.
    ''' </summary>
    Private Sub DeleteRecords()
        Try
            If MessageBox.Show("Really  want to Delete Checked Records?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                For Each li In lsvsetting.CheckedItems
                    channel = li.SubItems(1).Text
                    com = New OleDbCommand("delete from smssettings where channel='" & Rep(channel) & "' ", con)
                    com.ExecuteNonQuery()
                Next
                ObjMDI.messagelabel.Text = "Checked Records Deleted Successfully."
            End If
            FillList()
            ' Unchecking chkall fires chkall_CheckedChanged, which unchecks every item. The list
            ' was just rebuilt, so no items are checked anyway.
            chkall.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub
    Private Sub deletetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletetool1.Click
        DeleteRecords()
    End Sub

    Private Sub lsvsetting_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lsvsetting.ColumnClick
        SortRecord(e.Column)
    End Sub
    ''' <summary>
    ''' Keeps the current sort column in the shared col field and marks it with an arrow image key.
    ''' Clicking the same column again flips the order: arrow-up becomes Descending. A new column,
    ''' or a column whose key is empty, sorts Ascending. Right after FillList, col is the last
    ''' header added, so clicking that column sorts Ascending because its key is still empty.
    ''' </summary>
    Private Sub SortRecord(ByVal c As Integer)
        'Get the new sorting column.
        Dim new_sorting_column As ColumnHeader = lsvsetting.Columns(c)

        ' Figure out the new sorting order.
        Dim sort_order As System.Windows.Forms.SortOrder
        If (col Is Nothing) Then
            ''' New column. Sort ascending.
            sort_order = SortOrder.Ascending
        Else
            ''' See if this is the same column.
            If new_sorting_column.Equals(col) Then
                ''' Same column. Switch the sort order.
                If col.ImageKey = "arrow-up.gif" Then
                    sort_order = SortOrder.Descending
                Else
                    sort_order = SortOrder.Ascending
                End If
            Else
                ''' New column. Sort ascending.
                sort_order = SortOrder.Ascending
            End If

            ''' Remove the old sort indicator.
            If Not first Then
                col.ImageKey = ""
            End If
            first = False
        End If

        ''' Display the new sort order.
        col = new_sorting_column
        If (sort_order = SortOrder.Ascending) Then
            col.ImageKey = "arrow-up.gif"
        Else
            col.ImageKey = "arrow-down.gif"
        End If

        ''' Create a comparer.
        lsvsetting.ListViewItemSorter = New ListViewComparer(c, sort_order)

        ''' Sort.
        lsvsetting.Sort()
    End Sub
    ''' <summary>
    ''' Acts only in browse mode. With exactly one row checked, it fetches that row by channel into
    ''' the inputs. With zero or several checked, it clears the inputs. Checking a second row
    ''' therefore empties fields that the first check had filled.
    ''' </summary>
    Private Sub lsvsetting_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lsvsetting.ItemChecked
        If savetool1.Enabled = False Then
            If lsvsetting.CheckedItems.Count = 1 Then
                channel = lsvsetting.CheckedItems.Item(0).SubItems.Item(1).Text
                com = New OleDbCommand("select * from smssettings where channel=?  ", con)
                com.Parameters.AddWithValue("@channel", channel)
                dr = com.ExecuteReader
                If dr.Read = True Then
                    cmbchannel.Text = dr("channel")
                    txtsms.Text = dr("smstext")
                End If
                dr.Close()
            Else
                ClearFields()
            End If
        End If
    End Sub

    Private Sub lsvsetting_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lsvsetting.KeyUp
        If e.KeyCode = Keys.Delete Then
            DeleteRecords()
        End If
    End Sub

    ''' <summary>
    ''' Each assignment fires lsvsetting_ItemChecked. As the checked count passes 1 and then grows,
    ''' the inputs are filled once and then cleared.
    ''' </summary>
    Private Sub chkall_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkall.CheckedChanged
        If chkall.Checked = True Then
            For Each li In lsvsetting.Items
                li.Checked = True
            Next
        Else
            For Each li In lsvsetting.Items
                li.Checked = False
            Next
        End If
    End Sub
    ''' <summary>
    ''' Only ever sets exist to True. The caller must reset it to False beforehand, or a stale True
    ''' would block every insert.
    ''' </summary>
    Private Sub CheckAlready()
        com = New OleDbCommand("select * from smssettings where channel=? ", con)
        com.Parameters.AddWithValue("@channel", cmbchannel.Text)
        dr = com.ExecuteReader
        If dr.Read = True Then
            MsgBox("Setting already Exist.", , "Exist")
            exist = True
        End If
        dr.Close()
    End Sub

    ''' <summary>
    ''' The duplicate check and insert run only outside Edit context. In both cases a successful
    ''' pass resets context and returns the form to browse mode.
    ''' </summary>
    Private Sub savetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savetool1.Click
        Try
            If cmbchannel.Text = "" Then
                MsgBox("Please Select Channel.", 64, "Cann't Empty")
                cmbchannel.Focus()
                Exit Sub
            Else
            End If

            If context <> "Edit" Then
                exist = False
                CheckAlready()
                If exist = False Then
                    ' OleDb binds ? placeholders by position, not by name. The values must
                    ' therefore follow the table's column order, channel first and then the SMS
                    ' text.
                    com = New OleDbCommand("insert into smssettings values(?,? )", con)
                    com.Parameters.AddWithValue("@channel", cmbchannel.Text)
                    com.Parameters.AddWithValue("@smstext", txtsms.Text)
                    com.ExecuteNonQuery()
                Else
                    cmbchannel.Focus()
                    Exit Sub
                End If
            End If
            context = ""
            ClearFields()
            EnableButton()
            DisableText()
            FillList()
            ToolStrip1.Focus()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

End Class
