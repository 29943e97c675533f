' A settings screen for per-channel dial and playback options, stored as rows of the settings
' table through the shared OleDb command, reader and connection. FillList rebuilds the list view
' from the table, and checking exactly one row loads that row into the edit fields. The toolbar
' switches between a browse state (EnableButton with DisableText) and an edit state (DisableButton
' with EnableText). Add or Edit sets context, and Save then inserts or updates before returning to
' browse state. The fields channel, context, exist, col and first carry state between these
' handlers, so their order of use matters.
Imports System.Data.OleDb
Public Class frmSetting1
    ''' <summary>
    ''' channel holds the key of the row being edited or deleted; str holds the chosen audio file
    ''' path.
    ''' </summary>
    Dim str, channel As String
    Dim i As Integer
    ''' <summary>
    ''' col is shared by FillList and SortRecord: after FillList it points at the last header
    ''' created, and SortRecord then uses it as the previously sorted column.
    ''' </summary>
    Dim col As ColumnHeader
    Dim li As ListViewItem
    ''' <summary>
    ''' context is "Add" or "Edit" while the edit fields are open and "" after a save;
    ''' savetool1_Click treats any value but "Edit" as an insert.
    ''' </summary>
    Dim context As String
    Dim exist As Boolean
    ''' <summary>
    ''' first is set by FillList so that the first sort after a rebuild does not clear an arrow on a
    ''' header that never had one.
    ''' </summary>
    Dim first As Boolean
#Region "Functions"


    ''' <summary>
    ''' Browse state: Save and Cancel are off, and lsvsetting_ItemChecked relies on Save being
    ''' disabled to know it may load rows.
    ''' </summary>
    Private Sub EnableButton()
        addtool1.Enabled = True
        edittool1.Enabled = True
        savetool1.Enabled = False
        deletetool1.Enabled = True
        canceltool1.Enabled = False
    End Sub

    ''' <summary>
    ''' Edit state: only Save and Cancel are usable, which also stops list checks and the Delete key
    ''' from changing the fields mid-edit.
    ''' </summary>
    Private Sub DisableButton()
        addtool1.Enabled = False
        edittool1.Enabled = False
        savetool1.Enabled = True
        deletetool1.Enabled = False
        canceltool1.Enabled = True
    End Sub

    Private Sub EnableText()
        cmbchannel.Enabled = True
        txtdelayd.Enabled = True
        txtfiled.Enabled = True
        cmbtyped.Enabled = True
        txtmaxd.Enabled = True
        txtindelayd.Enabled = True
        cmbvold.Enabled = True
        txtcdelayd.Enabled = True
        txtstartd.Enabled = True
        txtstopd.Enabled = True
        cmbfailtryd.Enabled = True
        cmbfailpriod.Enabled = True
        cmdaudiod.Enabled = True
        chkdtmfd.Enabled = True
        txtdtmfthrd.Enabled = True
        txtdtmfinvd.Enabled = True
    End Sub

    Private Sub DisableText()
        cmbchannel.Enabled = False
        txtdelayd.Enabled = False
        txtfiled.Enabled = False
        cmbtyped.Enabled = False
        txtmaxd.Enabled = False
        txtindelayd.Enabled = False
        cmbvold.Enabled = False
        txtcdelayd.Enabled = False
        txtstartd.Enabled = False
        txtstopd.Enabled = False
        cmbfailtryd.Enabled = False
        cmbfailpriod.Enabled = False
        cmdaudiod.Enabled = False
        chkdtmfd.Enabled = False
        txtdtmfthrd.Enabled = False
        txtdtmfinvd.Enabled = False
    End Sub

    Private Sub ClearFields()
        cmbchannel.Text = ""
        txtdelayd.Clear()
        txtfiled.Clear()
        cmbtyped.Text = ""
        txtmaxd.Clear()
        txtindelayd.Clear()
        cmbvold.Text = ""
        txtcdelayd.Clear()
        txtstartd.Clear()
        txtstopd.Clear()
        cmbfailtryd.Text = ""
        cmbfailpriod.Text = ""
        chkdtmfd.Checked = False
        txtdtmfthrd.Clear()
        txtdtmfinvd.Clear()
    End Sub

#End Region
#Region "FORM"

    ''' <summary>
    ''' The form is re-maximised and resized to the screen size each time it is activated, not only
    ''' when it loads.
    ''' </summary>
    Private Sub frmSetting1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized
        Me.Width = ScreenW
        Me.Height = ScreenH
    End Sub

    Private Sub frmSetting1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Width = ScreenW
        Me.Height = ScreenH
        RefreshForm()
    End Sub


    ''' <summary>
    ''' Public so the form can be reset from outside: browse state, empty fields and a freshly
    ''' loaded list.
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
    ''' Rebuilds columns and rows from the query result, so the list shows every table column in
    ''' table order.
    ''' </summary>
    Private Sub FillList()
        Try
            first = True
            lsvsetting.View = View.Details
            ' Clear removes the columns as well as the items, which is why the headers are
            ' recreated on each call.
            lsvsetting.Clear()
            com = New OleDbCommand("select * from settings order by channel", con)
            dr = com.ExecuteReader
            ' A blank 30-pixel leading column; field i of the reader therefore lands at column i +
            ' 1.
            col = New ColumnHeader
            col.Width = 30
            col.Text = ""
            lsvsetting.Columns.Add(col)
            For i = 0 To dr.FieldCount - 1
                col = New ColumnHeader
                col.Text = dr.GetName(i)
                col.Width = 70
                col.TextAlign = HorizontalAlignment.Left
                lsvsetting.Columns.Add(col)
            Next
            Do While dr.Read
                ' A new item already has one empty subitem (its own text), so added values start
                ' at SubItems(1); the first table field, the channel, is read back from
                ' SubItems(1) elsewhere.
                li = New ListViewItem
                li.Checked = False
                For i = 0 To dr.FieldCount - 1
                    ' Empty or null values are stored as a single space.
                    If dr(i).ToString <> Nothing Then
                        li.SubItems.Add(dr(i))
                    Else
                        li.SubItems.Add(" ")
                    End If
                Next
                lsvsetting.Items.Add(li)
            Loop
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

    Private Sub closetool1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles closetool1.Click
        cmdclose_Click(sender, e)
    End Sub

    Private Sub canceltool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canceltool1.Click
        ClearFields()
        DisableText()
        EnableButton()
        Label1.Focus()
    End Sub

    Private Sub edittool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edittool1.Click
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

    Private Sub DeleteRecords()
        Try
            ' Each checked row is deleted by its channel key, except the row named "Default",
            ' which is skipped with a message while the loop goes on.
            If MessageBox.Show("Really  want to Delete Checked Records?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                For Each li In lsvsetting.CheckedItems
                    channel = li.SubItems(1).Text
                    If channel = "Default" Then
                        MsgBox("Cannot Delete Default Entry.", , "Default Entry")
                    Else
                        com = New OleDbCommand("delete from settings where channel=? ", con)
                        com.Parameters.AddWithValue("?", channel)
                        com.ExecuteNonQuery()

                    End If
                Next
                ObjMDI.messagelabel.Text = "Checked Records Deleted Successfully."
            End If
            ' The list is reloaded whether or not the user confirmed, and chkall is reset so it
            ' matches the unchecked new rows.
            FillList()
            chkall.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    Private Sub deletetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletetool1.Click
        DeleteRecords()
    End Sub

    Private Sub cmdaudiod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdaudiod.Click

        OpenFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        OpenFileDialog1.Filter = "Audio Files(*.wav)|*.wav"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.ShowDialog()
        str = OpenFileDialog1.FileName
        If str <> "" Then
            txtfiled.Text = str
            Try
                ' The extension is the text after the last dot, lower-cased: "C:\a\Tone.WAV" gives
                ' "wav". With no dot, LastIndexOf returns -1, so the whole path is compared.
                If str.Substring(str.LastIndexOf(".") + 1).ToLower = "wav" Then
                Else
                    MsgBox("Invalid File Type", , "Invalid Type")
                End If
            Catch ex As Exception
                MsgBox(ex.ToString & vbCrLf & ex.Message)
            End Try
        End If
    End Sub


    Private Sub lsvsetting_ColumnClick(ByVal sender As Object, ByVal e As ColumnClickEventArgs) Handles lsvsetting.ColumnClick
        SortRecord(e.Column)
    End Sub
    ''' <summary>
    ''' Chooses the order for column c: ascending unless the same header was clicked again while it
    ''' showed the up arrow. Clicking column 3 twice gives ascending, then descending. The header's
    ''' ImageKey records the current direction.
    ''' </summary>
    Private Sub SortRecord(ByVal c As Integer)
        Dim new_col As ColumnHeader = lsvsetting.Columns(c)
        Dim sort_order As SortOrder
        If col Is Nothing Then
            sort_order = SortOrder.Ascending
        Else
            ' After FillList, col is the last header built, so a first click on that column lands
            ' here but still sorts ascending, because its ImageKey is empty.
            If new_col.Equals(col) Then
                If col.ImageKey = "arrow-up.gif" Then
                    sort_order = SortOrder.Descending
                Else
                    sort_order = SortOrder.Ascending
                End If
            Else
                sort_order = SortOrder.Ascending
            End If

            ' The previous header's arrow is cleared only once a sort has happened since the last
            ' rebuild.
            If Not first Then
                col.ImageKey = ""
            End If
            first = False
        End If
        col = new_col

        If sort_order = SortOrder.Ascending Then
            col.ImageKey = "arrow-up.gif"
        Else
            col.ImageKey = "arrow-down.gif"
        End If
        ' ListViewComparer receives the column index and direction; Sort then reorders the items.
        lsvsetting.ListViewItemSorter = New ListViewComparer(c, sort_order)
        lsvsetting.Sort()
    End Sub
    Private Sub lsvsetting_ItemChecked(ByVal sender As Object, ByVal e As ItemCheckedEventArgs) Handles lsvsetting.ItemChecked
        ' Runs only in browse state; during Add or Edit the fields keep what the user typed.
        If savetool1.Enabled = False Then
            ' One checked row fills the fields from the database; zero or several clear them.
            ' chkall fires this once per item as it checks each one.
            If lsvsetting.CheckedItems.Count = 1 Then
                channel = lsvsetting.CheckedItems(0).SubItems(1).Text
                com = New OleDbCommand("select * from settings where channel=?  ", con)
                com.Parameters.AddWithValue("?", channel)
                dr = com.ExecuteReader
                If dr.Read Then
                    cmbchannel.Text = dr("channel").ToString
                    txtdelayd.Text = dr("dialdelay").ToString
                    txtfiled.Text = dr("defaultfile").ToString
                    cmbtyped.Text = dr("playtype").ToString
                    txtmaxd.Text = dr("playdelay").ToString
                    txtindelayd.Text = dr("indelay").ToString
                    cmbvold.Text = dr("volume").ToString
                    txtcdelayd.Text = dr("connectdelay").ToString
                    txtstartd.Text = dr("starttime").ToString
                    txtstopd.Text = dr("endtime").ToString
                    cmbfailtryd.Text = dr("failattempt").ToString
                    cmbfailpriod.Text = dr("failpriority").ToString
                    ' The DBNull test comes first so a null flag reads as unchecked instead of
                    ' failing the Boolean conversion.
                    chkdtmfd.Checked = Not IsDBNull(dr("enabledtmf")) AndAlso dr("enabledtmf")
                    txtdtmfthrd.Text = dr("dtmfthresold").ToString
                    txtdtmfinvd.Text = dr("DTMFInterval").ToString
                End If
                dr.Close()
            Else
                ClearFields()
            End If

        End If
    End Sub

    Private Sub lsvsetting_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles lsvsetting.KeyUp
        ' The key only deletes when the Delete button is enabled, that is, in browse state.
        If e.KeyCode = Keys.Delete And deletetool1.Enabled Then
            DeleteRecords()
        End If
    End Sub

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
    ''' Sets exist to True when a row with the typed channel is found; the caller must reset exist
    ''' to False before calling, because this never clears it.
    ''' </summary>
    Private Sub CheckAlready()
        com = New OleDbCommand("select * from settings where channel=? ", con)
        com.Parameters.AddWithValue("?", cmbchannel.Text)
        dr = com.ExecuteReader
        If dr.Read Then
            MsgBox("Setting already Exist.", , "Exist")
            exist = True
        End If
        dr.Close()
    End Sub

    ''' <summary>
    ''' Adds or updates a row from the fields, then returns to browse state and reloads the list. An
    ''' empty channel or a duplicate on insert stops early and keeps the fields open.
    ''' </summary>
    Private Sub savetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles savetool1.Click
        Try
            If cmbchannel.Text = "" Then
                MsgBox("Please Select Channel.", MsgBoxStyle.Information, "Cann't Empty")
                cmbchannel.Focus()
                Exit Sub
            End If
            If context <> "Edit" Then
                exist = False
                CheckAlready()
                If exist = False Then
                    ' With no column list, the fifteen values must follow the table's own column
                    ' order, channel first.
                    com = New OleDbCommand("insert into settings values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,? )", con)
                    com.Parameters.AddWithValue("?", cmbchannel.Text)
                    ' Val takes the leading number of the text, so "12s" gives 12 and an empty box
                    ' gives 0.
                    com.Parameters.AddWithValue("?", Val(txtdelayd.Text))
                    com.Parameters.AddWithValue("?", txtfiled.Text)
                    com.Parameters.AddWithValue("?", cmbtyped.Text)
                    com.Parameters.AddWithValue("?", Val(txtmaxd.Text))
                    com.Parameters.AddWithValue("?", Val(txtindelayd.Text))
                    com.Parameters.AddWithValue("?", Val(cmbvold.Text))
                    com.Parameters.AddWithValue("?", Val(txtcdelayd.Text))
                    com.Parameters.AddWithValue("?", txtstartd.Text)
                    com.Parameters.AddWithValue("?", txtstopd.Text)
                    com.Parameters.AddWithValue("?", Val(cmbfailtryd.Text))
                    com.Parameters.AddWithValue("?", Val(cmbfailpriod.Text))
                    com.Parameters.AddWithValue("?", chkdtmfd.Checked)
                    com.Parameters.AddWithValue("?", txtdtmfthrd.Text)
                    com.Parameters.AddWithValue("?", txtdtmfinvd.Text)
                    com.ExecuteNonQuery()
                Else
                    cmbchannel.Focus()
                    Exit Sub
                End If
            Else
                ' OLE DB binds "?" parameters by position, not by name, so the values below must
                ' keep this SET order, with the channel the edit started on last for the WHERE.
                com = New OleDbCommand("update settings set dialdelay=?,defaultfile=?,playtype=?,playdelay=?,indelay=?,volume=?,connectdelay=?,starttime=?,endtime=?,failattempt=?,failpriority=?,enabledtmf=?,dtmfthresold=?,dtmfinterval=? where channel=? ", con)
                com.Parameters.AddWithValue("?", Val(txtdelayd.Text))
                com.Parameters.AddWithValue("?", txtfiled.Text)
                com.Parameters.AddWithValue("?", cmbtyped.Text)
                com.Parameters.AddWithValue("?", Val(txtmaxd.Text))
                com.Parameters.AddWithValue("?", Val(txtindelayd.Text))
                com.Parameters.AddWithValue("?", Val(cmbvold.Text))
                com.Parameters.AddWithValue("?", Val(txtcdelayd.Text))
                com.Parameters.AddWithValue("?", txtstartd.Text)
                com.Parameters.AddWithValue("?", txtstopd.Text)
                com.Parameters.AddWithValue("?", Val(cmbfailtryd.Text))
                com.Parameters.AddWithValue("?", Val(cmbfailpriod.Text))
                com.Parameters.AddWithValue("?", chkdtmfd.Checked)
                com.Parameters.AddWithValue("?", txtdtmfthrd.Text)
                com.Parameters.AddWithValue("?", txtdtmfinvd.Text)
                com.Parameters.AddWithValue("?", channel)
                com.ExecuteNonQuery()
            End If
            ' Clearing context before ClearFields and FillList puts the form back in its browse
            ' state, so the next save without Add or Edit is treated as an insert.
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
#End Region


End Class
