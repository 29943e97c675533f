Imports System.Data.OleDb

''' <summary>
''' The contacts (contactmaster): New, Save, Edit, Delete and Cancel in the style of Settings. After
''' each change the groups' contact counts and the main window's Contacts caption are recounted.
''' </summary>
Public Class frmContact
    ''' <summary>
    ''' Loop counter shared by RefreshForm's column and field loops.
    ''' </summary>
    Dim i As Integer
    Dim li As ListViewItem
    ''' <summary>
    ''' context is "Add", "Edit" or empty and picks Save's SQL; mobile and group keep the edited
    ''' row's original key, since the fields may change both before Save.
    ''' </summary>
    Dim context, mobile, group As String

    ''' <summary>
    ''' Editing enables the fields, Save and Cancel and disables New, Edit and Delete; browse mode
    ''' is the reverse. ItemChecked reads savetool1.Enabled to tell the two modes apart.
    ''' </summary>
    Private Sub SetMode(ByVal editing As Boolean)
        addtool1.Enabled = Not editing
        edittool1.Enabled = Not editing
        savetool1.Enabled = editing
        deletetool1.Enabled = Not editing
        canceltool1.Enabled = editing
        txtfname.Enabled = editing
        txtlname.Enabled = editing
        txtmobile.Enabled = editing
        cmbgroup.Enabled = editing
        chkactive.Enabled = editing
    End Sub

    Private Sub ClearFields()
        txtfname.Clear()
        txtlname.Clear()
        txtmobile.Clear()
        cmbgroup.SelectedIndex = -1
        ' A new contact starts as active, so it is counted in its group unless unchecked.
        chkactive.Checked = True
    End Sub

    Private Sub frmContact_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        WindowState = FormWindowState.Maximized
    End Sub

    Private Sub frmContact_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        RefreshForm()
    End Sub

    ''' <summary>
    ''' Reloads the group list, returns to browse mode and rebuilds the list; Load, Save, Delete and
    ''' Cancel all end here.
    ''' </summary>
    Public Sub RefreshForm()
        cmbgroup.Items.Clear()
        com = New OleDbCommand("select groupname from groupmaster order by groupname", con)
        dr = com.ExecuteReader
        While dr.Read
            cmbgroup.Items.Add(dr(0))
        End While
        dr.Close()
        context = ""
        SetMode(False)
        ClearFields()
        ' Clear also drops the columns, so the headers are rebuilt from the reader on each refresh
        ' instead of piling up.
        lsvcontact.Clear()
        com = New OleDbCommand("select * from contactmaster order by groupname, firstname", con)
        dr = com.ExecuteReader
        ' The narrow unnamed column holds the check box and the item's empty text, so field i
        ' lands in SubItems(i + 1): by the insert's column order, 1 is firstname, 3 mobileno, 4
        ' groupname and 5 active.
        lsvcontact.Columns.Add("", 30)
        For i = 0 To dr.FieldCount - 1
            lsvcontact.Columns.Add(dr.GetName(i), 150)
        Next
        While dr.Read
            li = New ListViewItem
            For i = 0 To dr.FieldCount - 1
                li.SubItems.Add(dr(i).ToString)
            Next
            lsvcontact.Items.Add(li)
        End While
        dr.Close()
    End Sub

    Private Sub addtool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addtool1.Click
        context = "Add"
        SetMode(True)
        ClearFields()
        txtfname.Focus()
    End Sub

    Private Sub edittool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edittool1.Click
        ' Edit needs exactly one checked row, whose fields ItemChecked has already shown.
        If lsvcontact.CheckedItems.Count <> 1 Then
            MsgBox("Please Select One Record To Edit.", , "Invalid Selection")
            Exit Sub
        End If
        context = "Edit"
        ' The original number and group are kept before the user can change them.
        mobile = lsvcontact.CheckedItems(0).SubItems(3).Text
        group = lsvcontact.CheckedItems(0).SubItems(4).Text
        SetMode(True)
        txtfname.Focus()
    End Sub

    Private Sub savetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savetool1.Click
        Try
            ' Only the number is required; names and group may be left empty.
            If txtmobile.Text.Trim = "" Then
                MsgBox("Please Enter Mobile No.", 64, "Cann't Empty")
                txtmobile.Focus()
                Exit Sub
            End If
            If context = "Edit" Then
                ' The WHERE uses the kept number and group, so a changed number or group still
                ' finds the old row.
                com = New OleDbCommand("update contactmaster set firstname=?,lastname=?,mobileno=?,groupname=?,active=? where mobileno=? and groupname=?", con)
            Else
                com = New OleDbCommand("insert into contactmaster values(?,?,?,?,?)", con)
            End If
            ' Positional binding: these five follow both the SET list and the insert's column
            ' order, and the two key values must come after them to match the WHERE.
            com.Parameters.AddWithValue("@firstname", txtfname.Text)
            com.Parameters.AddWithValue("@lastname", txtlname.Text)
            com.Parameters.AddWithValue("@mobileno", txtmobile.Text.Trim)
            com.Parameters.AddWithValue("@groupname", cmbgroup.Text)
            com.Parameters.AddWithValue("@active", chkactive.Checked)
            If context = "Edit" Then
                com.Parameters.AddWithValue("@oldmobileno", mobile)
                com.Parameters.AddWithValue("@oldgroupname", group)
            End If
            com.ExecuteNonQuery()
            ObjMDI.messagelabel.Text = "Contact Saved."
            ' Counts are refreshed before RefreshForm resets the screen, so a contact that moves
            ' group or changes its active state is reflected at once.
            CountContacts()
            RefreshForm()
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    Private Sub deletetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletetool1.Click
        ' With nothing checked the button does nothing, without a prompt.
        If lsvcontact.CheckedItems.Count = 0 Then Exit Sub
        If MessageBox.Show("Really  want to Delete Checked Records?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' Rows are identified by number and group together, the same key Edit uses.
            For Each li In lsvcontact.CheckedItems
                com = New OleDbCommand("delete from contactmaster where mobileno=? and groupname=?", con)
                com.Parameters.AddWithValue("@mobileno", li.SubItems(3).Text)
                com.Parameters.AddWithValue("@groupname", li.SubItems(4).Text)
                com.ExecuteNonQuery()
            Next
            ObjMDI.messagelabel.Text = "Checked Records Deleted Successfully."
            CountContacts()
            RefreshForm()
        End If
    End Sub

    ''' <summary>Recounts each group's active contacts and the main window's Contacts caption.</summary>
    Private Sub CountContacts()
        ' The group names are collected and dr1 closed before the loop issues its own commands on
        ' the same connection.
        Dim groups As New List(Of String)
        dr1 = New OleDbCommand("select groupname from groupmaster", con).ExecuteReader
        While dr1.Read
            groups.Add(dr1(0))
        End While
        dr1.Close()
        For Each groupname As String In groups
            com1 = New OleDbCommand("select count(*) from contactmaster where groupname=? and active=True", con)
            com1.Parameters.AddWithValue("@groupname", groupname)
            com2 = New OleDbCommand("update groupmaster set noofcontact=? where groupname=?", con)
            ' The count query runs as the parameter is added, so each group stores its current
            ' number of active contacts, 0 when it has none.
            com2.Parameters.AddWithValue("@noofcontact", com1.ExecuteScalar)
            com2.Parameters.AddWithValue("@groupname", groupname)
            com2.ExecuteNonQuery()
        Next
        ' For 12 active contacts the button reads "Contacts (12)"; for 0 it reads just "Contacts".
        Dim ch As Integer = New OleDbCommand("select count(*) from contactmaster where active=True ", con).ExecuteScalar
        ObjMDI.cmdcontact.Text = If(ch <> 0, "Contacts (" & ch & ")", "Contacts")
    End Sub

    Private Sub canceltool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canceltool1.Click
        ' Cancel discards the edits by reloading from the table.
        RefreshForm()
    End Sub

    Private Sub lsvcontact_ItemChecked(ByVal sender As Object, ByVal e As ItemCheckedEventArgs) Handles lsvcontact.ItemChecked
        ' In browse mode exactly one checked row shows its fields.
        If savetool1.Enabled = False And lsvcontact.CheckedItems.Count = 1 Then
            li = lsvcontact.CheckedItems(0)
            ' Cells 1 to 5 follow the column layout built in RefreshForm.
            txtfname.Text = li.SubItems(1).Text
            txtlname.Text = li.SubItems(2).Text
            txtmobile.Text = li.SubItems(3).Text
            cmbgroup.Text = li.SubItems(4).Text
            ' The cell holds the boolean's text form, such as "True", which CBool reads back.
            chkactive.Checked = CBool(li.SubItems(5).Text)
        End If
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click, closetool1.Click
        Me.Close()
    End Sub
End Class
