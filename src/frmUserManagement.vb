Imports System.Data.OleDb
Public Class frmUserManagement
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form-wide working variables shared across handlers. i is the column loop counter reused by
    ''' FillList, FillListSearch and ReadFolder, and li is the current list row, also reused as the
    ''' loop variable when rows are checked or deleted.
    ''' </summary>
    Dim i, count, credit As Integer
    Dim priority, profile As String
    Dim col As ColumnHeader
    Dim li As ListViewItem
    Dim check, flag As Boolean
    Dim uname, pword, validity As String
    ''' <summary>
    ''' Holds the last search's SQL. An empty value means the full list is showing, and Activated
    ''' uses it to choose which list to rebuild.
    ''' </summary>
    Dim query As String
    ''' <summary>
    ''' Values for the ? placeholders in query, in placeholder order. OleDb binds parameters by
    ''' position, so this order must match the order the conditions were appended in
    ''' cmdsearch_Click.
    ''' </summary>
    Dim searchValues As New System.Collections.Generic.List(Of Object)
    ''' <summary>
    ''' Command and reader for the save and delete handlers. The Finally in savetool1_Click closes
    ''' dr22 on every path.
    ''' </summary>
    Dim com22 As OleDbCommand
    Dim dr22 As OleDbDataReader

#Region "Form Load,Activate"
    ''' <summary>
    ''' Starts in browse mode: the search panel is hidden, Add/Edit/Delete are enabled, Save/Cancel
    ''' are disabled and the entry panel is locked. It then loads the user list and the profile
    ''' choices.
    ''' </summary>
    Private Sub frmUserManagement_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pnlSearch.Visible = False
        EnableButton()
        Panel5.Enabled = False
        txtvalidity.Text = DateTimePicker1.Text
        DateTimePicker1.Value = Now
        FillList()
        FillProfile()
    End Sub
    ''' <summary>
    ''' Loads every VoiceProfile name, sorted by name, into the profile box. Clearing first keeps
    ''' repeated calls from adding duplicates.
    ''' </summary>
    Private Sub FillProfile()
        cmbprofile.Items.Clear()
        com = New OleDbCommand("select * from VoiceProfile order by vprofilename", con)
        dr = com.ExecuteReader
        Do While dr.Read
            cmbprofile.Items.Add(dr.Item("vprofilename"))
        Loop
        dr.Close()
    End Sub
    ''' <summary>
    ''' Adds one row per UserManagement record to lsvsearch without creating column headers, using
    ''' the same empty-value placeholder rule as FillList.
    ''' </summary>
    Private Sub ReadFolder()
        Try
            lsvsearch.View = View.Details
            lsvsearch.Clear()
            com = New OleDbCommand("select * from UserManagement", con)
            dr = com.ExecuteReader
            While dr.Read

                li = New ListViewItem
                li.Checked = False
                ' Field n becomes SubItems(n + 1) because the item's own text occupies index 0.
                For i = 0 To dr.FieldCount - 1
                    ' In Visual Basic a string compared with Nothing is compared with the empty
                    ' string. Empty text and database nulls, whose text is empty, therefore get a
                    ' single space, which keeps every later field at its own position.
                    If dr.Item(i).ToString <> Nothing Then
                        li.SubItems.Add(dr.Item(i))
                    Else
                        li.SubItems.Add(" ")
                    End If
                Next

                lsvsearch.Items.Add(li)
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' Copies the picker's displayed text into the validity box only when the drop-down closes. The
    ''' box, not the picker, is what gets saved.
    ''' </summary>
    Private Sub DateTimePicker1_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.CloseUp
        txtvalidity.Text = DateTimePicker1.Text
    End Sub
    ''' <summary>
    ''' Saves the entry panel as a new record or as changes to an existing one. The mode is read
    ''' from the Edit button, which Add disables and Edit leaves enabled.
    ''' </summary>
    Private Sub savetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savetool1.Click
        Try
            Dim cm As OleDbCommand
            Dim check As Boolean
            Dim userName = txtuname.Text
            com22 = New OleDbCommand("select * from UserManagement where UserName=?", con)
            com22.Parameters.AddWithValue("@UserName", userName)
            dr22 = com22.ExecuteReader
            ' Edit disabled means Add mode, so this branch inserts. Otherwise the Else branch
            ' updates the row keyed by the user name.
            If Not edittool1.Enabled = True Then

                ' The lookup filters by the typed name, so a returned row means the name is
                ' already taken and no insert is made.
                If dr22.Read Then
                    If dr22.GetValue(0) = userName Then
                        MsgBox(" UserName Already Exits")
                    Else
                        If chkcheck.Checked = True Then
                            check = True
                        Else
                            check = False
                        End If
                        ' The insert lists no column names, so the eight values must follow the
                        ' table's column order: name, password, validity, credit, active flag,
                        ' priority, channel, profile.
                        com22 = New OleDbCommand("insert into UserManagement Values(?,?,?,?,?,?,?,?)", con)
                        com22.Parameters.AddWithValue("@UserName", txtuname.Text)
                        com22.Parameters.AddWithValue("@UPassword", txtpword.Text)
                        com22.Parameters.AddWithValue("@Validity", txtvalidity.Text)
                        com22.Parameters.AddWithValue("@Credit", txtcredit.Text)
                        com22.Parameters.AddWithValue("@CheckActive", check)
                        com22.Parameters.AddWithValue("@Priority", cmbpriority.Text)
                        com22.Parameters.AddWithValue("@Channel", cmbChannel.Text)
                        com22.Parameters.AddWithValue("@profile", cmbprofile.Text)
                        com22.ExecuteNonQuery()
                        MsgBox("Record Saved Successfully", , "Saved")
                        ClearFields()
                        EnableButton()

                        ' After saving, the form returns to browse mode and the list is rebuilt
                        ' from the table.
                        Panel5.Enabled = False
                        txtvalidity.Text = DateTimePicker1.Text
                        DateTimePicker1.Value = Now
                        FillList()
                    End If
                Else
                    ' No existing row has this name, so the record is inserted with the same eight
                    ' values in the same order as above.
                    If chkcheck.Checked = True Then
                        check = True
                    Else
                        check = False
                    End If
                    com22 = New OleDbCommand("insert into UserManagement Values(?,?,?,?,?,?,?,?)", con)
                    com22.Parameters.AddWithValue("@UserName", txtuname.Text)
                    com22.Parameters.AddWithValue("@UPassword", txtpword.Text)
                    com22.Parameters.AddWithValue("@Validity", txtvalidity.Text)
                    com22.Parameters.AddWithValue("@Credit", txtcredit.Text)
                    com22.Parameters.AddWithValue("@CheckActive", check)
                    com22.Parameters.AddWithValue("@Priority", cmbpriority.Text)
                    com22.Parameters.AddWithValue("@Channel", cmbChannel.Text)
                    com22.Parameters.AddWithValue("@profile", cmbprofile.Text)
                    com22.ExecuteNonQuery()
                    MsgBox("Record Saved Successfully", , "Saved")
                    ClearFields()
                    EnableButton()

                    Panel5.Enabled = False
                    txtvalidity.Text = DateTimePicker1.Text
                    DateTimePicker1.Value = Now
                    FillList()
                End If
                dr22.Close()
            Else
                If chkcheck.Checked = True Then
                    check = True
                Else
                    check = False
                End If
                ' OleDb binds ? placeholders by position, so the user name is added last to fill
                ' the where clause placeholder.
                cm = New OleDbCommand("update UserManagement set UPassword=?,Validity=?,Credit=?,CheckActive=?,Priority=?,Channel=?,profile=? where UserName=?", con)
                cm.Parameters.AddWithValue("@UPassword", txtpword.Text)
                cm.Parameters.AddWithValue("@Validity", txtvalidity.Text)
                ' Val reads the leading number from the credit text, so an empty box is stored as
                ' 0.
                cm.Parameters.AddWithValue("@Credit", Val(txtcredit.Text))
                cm.Parameters.AddWithValue("@CheckActive", check)
                cm.Parameters.AddWithValue("@Priority", cmbpriority.Text)
                cm.Parameters.AddWithValue("@Channel", cmbChannel.Text)
                cm.Parameters.AddWithValue("@profile", cmbprofile.Text)
                cm.Parameters.AddWithValue("@UserName", txtuname.Text)
                cm.ExecuteNonQuery()
                MsgBox("Record Edited Successfully", , "Saved")
                ClearFields()
                EnableButton()

                Panel5.Enabled = False
                txtvalidity.Text = DateTimePicker1.Text
                DateTimePicker1.Value = Now
                FillList()
            End If
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        Finally
            ' Closes the lookup reader even when an exception skips the normal close.
            If dr22 IsNot Nothing Then dr22.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Runs each time the form gets focus. It maximizes the form and rebuilds the list, rerunning
    ''' the stored search with its saved values if one is active.
    ''' </summary>
    Private Sub frmUserManagement_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        WindowState = FormWindowState.Maximized
        If query <> "" Then FillListSearch() Else FillList()
    End Sub
#Region "Command Delec Control"
    ''' <summary>
    ''' Accepts only digits and Backspace in the credit box. Setting Handled to True discards any
    ''' other key.
    ''' </summary>
    Private Sub txtcredit_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtcredit.KeyPress
        If (e.KeyChar >= "0"c And e.KeyChar <= "9"c) Or e.KeyChar = ControlChars.Back Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Rebuilds the list from the stored search query and its parameter values. It adds one header
    ''' per returned field plus a leading blank column, and marks each row with an icon for its
    ''' active flag.
    ''' </summary>
    Private Sub FillListSearch()
        Try

            lsvsearch.View = View.Details
            lsvsearch.Clear()

            com = New OleDbCommand(query, con)
            ' Parameter names here are labels only; each value binds to the next ? in query, in
            ' list order.
            For pIndex As Integer = 0 To searchValues.Count - 1
                com.Parameters.AddWithValue("@p" & pIndex, searchValues(pIndex))
            Next
            dr = com.ExecuteReader ' Execute query

            ' The first 50-pixel column sits over the item's own empty text, next to the check
            ' box.
            col = New ColumnHeader
            col.Width = 50
            col.Text = ""
            lsvsearch.Columns.Add(col)

            For i = 0 To dr.FieldCount - 1
                col = New ColumnHeader
                col.Text = dr.GetName(i)
                col.Width = 130
                ' The sixth field gets a narrower 70-pixel column; the rest are 130.
                If i = 5 Then
                    col.Width = 70
                End If
                col.TextAlign = HorizontalAlignment.Left

                lsvsearch.Columns.Add(col)
            Next

            While dr.Read()
                li = New ListViewItem
                li.Checked = False
                For i = 0 To dr.FieldCount - 1
                    If dr.Item(i).ToString <> Nothing Then
                        li.SubItems.Add(dr.Item(i))
                    Else
                        li.SubItems.Add(" ")
                    End If
                Next

                ' Field 4 is the active flag in the insert's column order. True rows show
                ' Active.ico and all others Inactive.ico.
                If dr(4) = True Then
                    li.ImageKey = "Active.ico"

                Else
                    li.ImageKey = "Inactive.ico"
                End If
                lsvsearch.Items.Add(li)
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the list from every UserManagement record in the same column layout as
    ''' FillListSearch, but without status icons.
    ''' </summary>
    Private Sub FillList()
        Try
            ' The full list ends any search, so reactivation shows it again.
            query = ""
            lsvsearch.View = View.Details
            lsvsearch.Clear()

            com = New OleDbCommand("Select * from UserManagement", con)
            dr = com.ExecuteReader ' Execute query

            col = New ColumnHeader
            col.Width = 50
            col.Text = ""
            lsvsearch.Columns.Add(col)

            For i = 0 To dr.FieldCount - 1
                col = New ColumnHeader
                col.Text = dr.GetName(i)
                col.Width = 130
                If i = 5 Then
                    col.Width = 70
                End If
                col.TextAlign = HorizontalAlignment.Left

                lsvsearch.Columns.Add(col)
            Next

            ' Each record becomes one unchecked row. Because the item's own text is at index 0,
            ' field n is SubItems(n + 1), which is why the user name is read from SubItems(1)
            ' elsewhere.
            While dr.Read()
                li = New ListViewItem
                li.Checked = False
                For i = 0 To dr.FieldCount - 1
                    If dr.Item(i).ToString <> Nothing Then
                        li.SubItems.Add(dr.Item(i))
                    Else
                        li.SubItems.Add(" ")
                    End If
                Next

                lsvsearch.Items.Add(li)
            End While
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Fills the entry panel from the database when exactly one row is checked, and clears it when
    ''' zero or several rows are checked.
    ''' </summary>
    Private Sub lsvsearch_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lsvsearch.ItemChecked
        Try
            ' While Save is enabled (adding or editing), check changes are ignored, so the fields
            ' being entered or edited are not overwritten.
            If Not savetool1.Enabled = True Then
                If lsvsearch.CheckedItems.Count = 1 Then
                    ' SubItems(1) holds the first field, the user name, which keys the lookup
                    ' below. The other values read here are kept in the form fields.
                    uname = lsvsearch.CheckedItems(0).SubItems(1).Text
                    pword = lsvsearch.CheckedItems(0).SubItems(2).Text
                    validity = lsvsearch.CheckedItems(0).SubItems(3).Text
                    credit = lsvsearch.CheckedItems(0).SubItems(4).Text
                    check = lsvsearch.CheckedItems(0).SubItems(5).Text
                    priority = lsvsearch.CheckedItems(0).SubItems(6).Text
                    profile = lsvsearch.CheckedItems(0).SubItems(7).Text
                    com = New OleDbCommand("select * from UserManagement where UserName=?", con)
                    com.Parameters.AddWithValue("@UserName", uname)
                    com.ExecuteNonQuery()
                    dr = com.ExecuteReader()
                    ' Copies each returned row's columns into their controls; if several rows
                    ' match, the last one wins.
                    While dr.Read
                        txtuname.Text = dr.Item("UserName")
                        txtpword.Text = dr.Item("UPassword")
                        txtvalidity.Text = dr.Item("Validity")
                        txtcredit.Text = dr.Item("Credit")
                        chkcheck.Checked = dr.Item("CheckActive")
                        cmbpriority.Text = dr.Item("Priority")
                        cmbChannel.Text = dr.Item("Channel")
                        cmbprofile.Text = dr.Item("profile")
                    End While
                    dr.Close()
                Else
                    ClearFields()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message + ex.StackTrace)
        End Try
    End Sub
    ''' <summary>
    ''' Sets every listed row's check mark to match the select-all box. Each change raises
    ''' ItemChecked, which clears the fields once more than one row is checked.
    ''' </summary>
    Private Sub chkall_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkall.CheckedChanged
        If chkall.Checked Then
            For Each li In lsvsearch.Items
                li.Checked = True
            Next
        Else
            For Each li In lsvsearch.Items
                li.Checked = False
            Next
        End If
    End Sub
    ''' <summary>
    ''' After a Yes answer, deletes every checked row by user name, through one of two blocks chosen
    ''' by the select-all box. It then returns the list to its unfiltered, unchecked state.
    ''' </summary>
    Private Sub deletetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletetool1.Click
        Try
            ' With select-all on, the second block below is skipped because it requires select-all
            ' to be off, so the prompt is shown only once.
            If chkall.Checked = True Then

                If MessageBox.Show("Really  want to Delete Checked Records?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    ' Only the listed rows are checked, so a filtered list keeps the other users.
                    For Each li In lsvsearch.CheckedItems
                        com22 = New OleDbCommand("delete from UserManagement where UserName=? ", con)
                        com22.Parameters.AddWithValue("@UserName", li.SubItems(1).Text)
                        com22.ExecuteNonQuery()
                    Next
                    MsgBox("Record Deleted Successfully", , "Deleted")

                End If
            End If
            ' Several checked rows leave the fields empty, so the checked rows are read, not the name.
            If Not chkall.Checked And lsvsearch.CheckedItems.Count > 0 Then
                If MessageBox.Show("Really  want to Delete Checked Records?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    For Each li In lsvsearch.CheckedItems
                        com22 = New OleDbCommand("delete from UserManagement  where UserName=? ", con)
                        com22.Parameters.AddWithValue("@UserName", li.SubItems(1).Text)
                        com22.ExecuteNonQuery()
                    Next
                    MsgBox("Record Deleted Successfully", , "Deleted")
                End If
            End If
            ' Unchecking select-all runs its handler, which unchecks every row before the list is
            ' rebuilt.
            chkall.Checked = False
            ClearFields()
            FillList()
        Catch ex As Exception
            MsgBox(ex.Message + vbCrLf + ex.StackTrace, , "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Edit needs a loaded record, which ItemChecked provides when exactly one row is checked. Save
    ''' enabled with Edit still enabled is what savetool1_Click reads as edit mode.
    ''' </summary>
    Private Sub edittool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edittool1.Click
        If Not txtuname.Text = "" Then
            savetool1.Enabled = True
            addtool1.Enabled = False
            deletetool1.Enabled = False
            canceltool1.Enabled = True
            Panel5.Enabled = True
        Else
            MsgBox("Please Select One Record To Edit.", , "Invalid Selection")
        End If
        ' The rebuild also clears any search. With Save enabled, ItemChecked leaves the loaded
        ' fields alone.
        FillList()
    End Sub
    ''' <summary>
    ''' Add mode: DisableButton turns Edit off, which savetool1_Click reads as an insert, and the
    ''' entry panel is unlocked.
    ''' </summary>
    Private Sub addtool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addtool1.Click
        DisableButton()

        Panel5.Enabled = True
    End Sub
    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Drops any search and any unsaved entry, locks the panel and restores the browse-mode
    ''' buttons.
    ''' </summary>
    Private Sub canceltool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canceltool1.Click
        FillList()
        ClearFields()
        DisableText()
        EnableButton()
    End Sub
    Private Sub DisableText()
        Panel5.Enabled = False
    End Sub
    ''' <summary>
    ''' Browse-mode buttons. Save disabled also lets ItemChecked load a checked row.
    ''' </summary>
    Private Sub EnableButton()
        addtool1.Enabled = True
        edittool1.Enabled = True
        savetool1.Enabled = False
        deletetool1.Enabled = True
        canceltool1.Enabled = False
    End Sub
    ''' <summary>
    ''' Entry-mode buttons. Edit disabled here is what savetool1_Click reads as Add mode.
    ''' </summary>
    Private Sub DisableButton()
        addtool1.Enabled = False
        edittool1.Enabled = False
        savetool1.Enabled = True
        deletetool1.Enabled = False
        canceltool1.Enabled = True
    End Sub
    ''' <summary>
    ''' Empties the entry fields and unticks the active box. ItemChecked and the save, delete and
    ''' cancel handlers call it.
    ''' </summary>
    Public Sub ClearFields()
        txtuname.Text = ""
        txtpword.Text = ""
        txtvalidity.Text = ""
        txtcredit.Text = ""
        cmbpriority.Text = ""
        chkcheck.Checked = False
        cmbprofile.Text = ""
    End Sub
    ''' <summary>
    ''' The panel's entries are reset only when it opens, so pressing Search again while the panel
    ''' is shown keeps them.
    ''' </summary>
    Private Sub SearchTool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchTool1.Click
        If pnlSearch.Visible = False Then
            txtsearchname.Clear()
            txtFromDate.Clear()
            txtToDate.Clear()
            pnlSearch.Show()
        End If
    End Sub
    ''' <summary>
    ''' The From and To boxes get the picker text on close; cmdsearch_Click then checks them with
    ''' IsDate.
    ''' </summary>
    Private Sub DateTimePicker2_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.CloseUp
        txtFromDate.Text = DateTimePicker2.Text
    End Sub
    Private Sub DateTimePicker3_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker3.CloseUp
        txtToDate.Text = DateTimePicker3.Text
    End Sub
    ''' <summary>
    ''' Builds a parameterized search on name and validity range, stores it in query and
    ''' searchValues, and shows the results.
    ''' </summary>
    Private Sub cmdsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsearch.Click
        ' At least one criterion is required.
        If txtsearchname.Text = "" And txtFromDate.Text = "" And txtToDate.Text = "" Then
            MsgBox("Enter Details for Proper Search.", , "Enter Details")
        ElseIf (txtFromDate.Text = "") <> (txtToDate.Text = "") Then
            MsgBox("Please Select From and To Date", MsgBoxStyle.Information, "Information")
        ElseIf (txtFromDate.Text <> "" And Not IsDate(txtFromDate.Text)) Or (txtToDate.Text <> "" And Not IsDate(txtToDate.Text)) Then
            MsgBox("Enter a valid date.", , "Invalid Date")
        Else
            ' Once the checks pass, either the name test or the date pair adds at least one
            ' condition, so the where clause is never left empty. flag records whether an earlier
            ' condition needs " and " before the next one.
            flag = False
            searchValues.Clear()
            query = "select * from UserManagement where"

            If txtsearchname.Text <> "" Then
                If flag Then
                    query = query & " and "
                End If
                query = query & " lcase(UserName) like ?  "
                ' Matching is case-insensitive and by substring: the text is lower-cased like the
                ' column and wrapped in %, so "Ad" becomes "%ad%" and matches "admin" and "LEAD".
                searchValues.Add("%" & LCase(txtsearchname.Text) & "%")
                flag = True
            End If

            If Not txtFromDate.Text = "" And Not txtToDate.Text = "" Then

                If flag Then
                    query = query & " and "
                End If

                query = query & " Validity between ? and ? "
                searchValues.Add(CDate(txtFromDate.Text))
                ' Between includes both ends, and the upper bound is midnight of the day after the
                ' To date, so a validity value with any time of day on the To date still falls
                ' inside the range.
                searchValues.Add(DateAdd(DateInterval.Day, 1, CDate(txtToDate.Text)))
                flag = True
            End If

            ' Example: a name and both dates give "select * from UserManagement where
            ' lcase(UserName) like ? and Validity between ? and ? order by UserName", with three
            ' values bound in that order.
            query = query & " order by UserName"
            FillListSearch()
            pnlSearch.Hide()
        End If

    End Sub
    ''' <summary>
    ''' Closes the search panel and returns the form to browse mode with the full list, which clears
    ''' the stored search.
    ''' </summary>
    Private Sub cmdcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcancel.Click
        pnlSearch.Visible = False
        EnableButton()
        Panel5.Enabled = False
        txtvalidity.Text = DateTimePicker1.Text
        DateTimePicker1.Value = Now
        FillList()
    End Sub
    ''' <summary>
    ''' Empties the search criteria and keeps the panel open for new entries.
    ''' </summary>
    Private Sub cmdreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdreset.Click
        txtsearchname.Clear()
        txtFromDate.Clear()
        txtToDate.Clear()
        txtsearchname.Focus()
    End Sub
End Class
