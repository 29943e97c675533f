' Lists the Outbox table from an OLE DB connection in a checkable ListView, either one page of
' PageSize rows at a time or every row at once, and lets the user search, page, sort, delete, mark
' rows Pending, open a compose form and export. The shared strings query, cntquery and expquery
' are set by the Load, cancel, All and search handlers. ReadFolder then reads query to fill the
' list and cntquery to set the counts, and the export writers read expquery. ReadFolder recomputes
' totrow and totpg, which the paging handlers use with pgnum and wherepart to rebuild query. The
' flags all and search choose which shape of query the paging handlers build, and all turns paging
' off. Delete and Pending read each checked row's AutoNo and MobileNo from the list itself.
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Office.Interop
Public Class frmOutbox
    ''' <summary>
    ''' PageSize is the page size used in every top clause and all page math. Most other fields are
    ''' scratch values shared across handlers.
    ''' </summary>
    Dim PageSize As Integer = 1000, str, filename, query, expquery, cntquery As String, a(15) As String, reply, ext As String
    ''' <summary>
    ''' wherepart holds the search criteria cut from query after its "where", and wherepart1 the
    ''' order by clause; both are set by cmdsearch and reused by every paging handler.
    ''' </summary>
    Dim wherepart, wherepart1 As String
    Dim mobile As String
    Dim i, j, k, count, no, count1 As Integer
    Dim col As ColumnHeader, li As ListViewItem, checkedItems As ListView.CheckedListViewItemCollection
    ''' <summary>
    ''' first tells SortRecord that col still holds the last header CreateColumn built rather than a
    ''' sorted column. all marks the unpaged view, search marks a search query, flag joins search
    ''' criteria, and desc1 picks which order a search page is built in.
    ''' </summary>
    Dim first, flag, search, all, desc1 As Boolean
    ''' <summary>
    ''' totrow is the row count of the current cntquery, pgnum the 1-based page shown, and totpg the
    ''' page count; ReadFolder keeps totrow and totpg in step with the list.
    ''' </summary>
    Dim totrow, pgnum, totpg As Integer
    Private Sub frmOutbox_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized
        Me.Width = ScreenW
        Me.Height = ScreenH
        ' Today's rows are matched as text: the Short Date form of createddttm is compared with
        ' Now.Date turned into a string.
        com = New OleDbCommand("select count(*) from outbox where Format (createddttm, 'Short Date') ='" & Now.Date & "'", con)
        totrow = com.ExecuteScalar
        ' This rounds the page count up: 2500 rows gives Truncate(2.5) + 1 = 3 pages, while 2000
        ' rows gives exactly 2.
        If totrow Mod PageSize > 0 Then
            totpg = Math.Truncate(totrow / PageSize) + 1
        Else
            totpg = Math.Truncate(totrow / PageSize)
        End If
        ' The combos are refilled on each activation, so channels and audio paths added since the
        ' last visit appear.
        FillChannel()
        FillAudioPath()
        ' Mono activates an MDI child before its Load has set the query; Load reads the list then.
        If query <> "" Then ReadFolder()
    End Sub

    ''' <summary>
    ''' The list starts with "Any", and a stored channel named "Any" is skipped so that it is not
    ''' listed twice.
    ''' </summary>
    Private Sub FillChannel()
        cmbchannel.Items.Clear()
        cmbchannel.Items.Add("Any")
        com = New OleDbCommand("select distinct(channel) from Outbox", con)
        dr = com.ExecuteReader
        While dr.Read
            If Not dr(0).ToString = "Any" Then
                cmbchannel.Items.Add(dr(0))
            End If
        End While
        dr.Close()
    End Sub

    ''' <summary>
    ''' Unlike FillChannel, this list has no "Any" entry; an empty combo text is what leaves audio
    ''' path out of a search.
    ''' </summary>
    Private Sub FillAudioPath()
        cmbaudio.Items.Clear()
        com = New OleDbCommand("select distinct(audiopath) from Outbox", con)
        dr = com.ExecuteReader
        While dr.Read
            cmbaudio.Items.Add(dr(0))
        End While
        dr.Close()
    End Sub

    ''' <summary>
    ''' Sets the default view: page 1 of today's rows, with a count of today's rows, while the
    ''' export query covers the whole Outbox.
    ''' </summary>
    Private Sub frmOutbox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Width = ScreenW
        Me.Height = ScreenH
        all = False
        pgnum = 1
        query = "select top " & PageSize & " * from Outbox where Format (createddttm, 'Short Date') ='" & Now.Date & "' order by AutoNo"
        expquery = "select MobileNo,AudioPath,Channel,CreateddtTm,Priority,Status,MessageID,Attempt from Outbox order by AutoNo"
        cntquery = "select count(*) from Outbox where Format (createddttm, 'Short Date') ='" & Now.Date & "'"
        FillChannel()
        FillAudioPath()
        ReadFolder()
    End Sub

    ''' <summary>
    ''' Each call overwrites the shared col field, which SortRecord also uses as its memory of the
    ''' sorted column.
    ''' </summary>
    Private Sub CreateColumn(ByVal s As String, ByVal w As Integer)
        col = New ColumnHeader
        col.Text = s
        col.Width = w
        col.TextAlign = HorizontalAlignment.Left
        lsvoutbox.Columns.Add(col)
    End Sub

    ''' <summary>
    ''' Rebuilds the columns and items from query, then runs cntquery to set the record labels,
    ''' totrow and totpg. Every view change and every write operation ends by calling this.
    ''' </summary>
    Private Sub ReadFolder()
        Try
            first = True
            lsvoutbox.View = View.Details
            ' Clear removes the column headers as well as the items, so the headers are built
            ' again on each call.
            lsvoutbox.Clear()
            ' The 30-wide blank column shows the item's own text beside its checkbox. Auto No has
            ' width 0, so it is hidden but still holds the key that delete and pending read.
            CreateColumn("", 30)
            CreateColumn("Auto No", 0)
            CreateColumn("Mobile No", 100)
            CreateColumn("AudioPath", 250)
            CreateColumn("Channel", 80)
            CreateColumn("CreateDateTime", 170)
            CreateColumn("Priority", 70)
            CreateColumn("Status", 100)
            CreateColumn("MessageID", 70)
            CreateColumn("Attempt", 70)
            com = New OleDbCommand(query, con)
            dr = com.ExecuteReader
            While dr.Read
                ' The item's own text is left empty, so field 0 of the row lands in SubItems(1)
                ' under Auto No, and MobileNo lands in SubItems(2).
                li = New ListViewItem()
                li.Checked = False
                For i = 0 To dr.FieldCount - 1
                    ' In VB a string equals Nothing when it is empty, so DBNull (whose ToString is
                    ' empty) and empty text both become a single space.
                    If Not dr(i).ToString = Nothing Then
                        li.SubItems.Add(dr(i))
                    Else
                        li.SubItems.Add(" ")
                    End If
                Next
                lsvoutbox.Items.Add(li)
            End While
            dr.Close()
            ' cntquery carries the same filter as query but no top limit, so the count covers
            ' every matching row rather than just the page shown.
            com1 = New OleDbCommand(cntquery, con)
            count1 = com1.ExecuteScalar
            lblcnt.Text = count1 & " Records"
            totrow = count1
            ' In the All view query has no top limit, so every row is already listed; the label
            ' spans them all and totpg is left as it was.
            If all Then
                lblrec.Text = "1 To " & count1
                Exit Sub
            End If
            If totrow Mod PageSize > 0 Then
                totpg = Math.Truncate(totrow / PageSize) + 1
            Else
                totpg = Math.Truncate(totrow / PageSize)
            End If
            ' Fewer rows than PageSize means a single page, so the label simply runs from 1 to the
            ' count.
            If count1 < PageSize Then
                lblrec.Text = "1 To " & count1
            Else
                ' Label example: PageSize 1000, 2500 records: page 2 shows 1001 to 2000, and page
                ' 3 ends at the count, 2500.
                If pgnum = totpg Then
                    lblrec.Text = ((pgnum - 1) * PageSize) + 1 & " To " & count1
                Else
                    lblrec.Text = ((pgnum - 1) * PageSize) + 1 & " To " & pgnum * PageSize
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the same column again flips its order, while clicking a new column sorts ascending;
    ''' the current direction is remembered only in the header's ImageKey. Because CreateColumn also
    ''' writes col, after ReadFolder col is the last header built, and first keeps that header's key
    ''' from being cleared.
    ''' </summary>
    Private Sub SortRecord(ByVal c As Integer)
        Dim column As ColumnHeader = lsvoutbox.Columns(c)
        Dim sort_order As System.Windows.Forms.SortOrder

        ' Get the sort order.
        If col Is Nothing Then
            sort_order = SortOrder.Ascending
        Else
            ' See if this is the same column.
            If column.Equals(col) Then
                ' Same column. Switch the sort order.
                If col.ImageKey = "arrow-up.gif" Then
                    sort_order = SortOrder.Descending
                Else
                    sort_order = SortOrder.Ascending
                End If
            Else
                ' New column. Sort ascending.
                sort_order = SortOrder.Ascending
            End If

            ' Remove the old sort indicator.
            If Not first Then col.ImageKey = ""
            first = False
        End If

        ' Display the new sort order.
        col = column
        If sort_order = SortOrder.Ascending Then
            col.ImageKey = "arrow-up.gif"
        Else
            col.ImageKey = "arrow-down.gif"
        End If
        ' The comparer is given the column index and the order, and Sort reorders only the items
        ' already loaded, that is, the current page and not the table.
        lsvoutbox.ListViewItemSorter = New ListViewComparer(c, sort_order)
        lsvoutbox.Sort()
    End Sub

    Private Sub lsvoutbox_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lsvoutbox.ColumnClick
        SortRecord(e.Column)
    End Sub

    Private Sub deletetool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletetool.Click
        DeleteRecords()
    End Sub

    ''' <summary>
    ''' Each checked row is deleted by its MobileNo (subitem 2) and AutoNo (subitem 1). OleDb binds
    ''' ? placeholders by position and not by name, so the parameters must be added in placeholder
    ''' order. Afterwards the current query is reloaded and the select-all box is cleared.
    ''' </summary>
    Private Sub DeleteRecords()
        Try
            If MessageBox.Show("Really  want to Delete Checked Records?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                checkedItems = lsvoutbox.CheckedItems
                ' li is the shared form field, reused here as the loop variable.
                For Each li In checkedItems
                    no = li.SubItems(1).Text
                    mobile = li.SubItems(2).Text
                    com = New OleDbCommand("delete from outbox where mobileno=? and autono=?", con)
                    com.Parameters.AddWithValue("@mobileno", mobile)
                    com.Parameters.AddWithValue("@autono", no)
                    com.ExecuteNonQuery()
                Next
                ObjMDI.messagelabel.Text = "Checked Records Deleted Successfully."
                ReadFolder()
                chkall.Checked = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Works only when exactly one row is checked. It reuses the open compose form, or creates a
    ''' new one when none exists or the old one was disposed, and fills in the number's last 10
    ''' characters, so "911234567890" becomes "1234567890".
    ''' </summary>
    Private Sub replytool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles replytool.Click
        count = lsvoutbox.CheckedItems.Count
        If count <> 1 Then
            MsgBox("Reply Not Allowed on Zero or more then One MobileNo.", , "Invalid Selection")
        ElseIf count = 1 Then
            If Not IsNothing(ObjCompose) Then
                If Not ObjCompose.IsDisposed Then
                    ObjCompose.Show()
                    ObjCompose.BringToFront()
                Else
                    ObjCompose = New frmCompose
                    ObjCompose.MdiParent = Me.MdiParent
                    ObjCompose.Show()

                End If
            Else
                ObjCompose = New frmCompose
                ObjCompose.MdiParent = Me.MdiParent
                ObjCompose.Show()

            End If
            mobile = lsvoutbox.CheckedItems(0).SubItems(2).Text
            If mobile.Length > 10 Then
                mobile = mobile.Substring(mobile.Length - 10)
            End If

            ObjCompose.txtmobileno.Text = mobile
        End If
    End Sub

    ''' <summary>
    ''' Uses the same one-row check and the same compose-window reuse as reply, but leaves the
    ''' number blank for the user to enter.
    ''' </summary>
    Private Sub forwardtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles forwardtool.Click
        count = lsvoutbox.CheckedItems.Count
        If count <> 1 Then
            MsgBox("Reply Not Allowed on Zero or more then One MobileNo.", , "Invalid Selection")
        ElseIf count = 1 Then
            If Not IsNothing(ObjCompose) Then
                If Not ObjCompose.IsDisposed Then
                    ObjCompose.Show()
                    ObjCompose.BringToFront()
                Else
                    ObjCompose = New frmCompose
                    ObjCompose.MdiParent = Me.MdiParent
                    ObjCompose.Show()
                End If
            Else
                ObjCompose = New frmCompose
                ObjCompose.MdiParent = Me.MdiParent
                ObjCompose.Show()
            End If
            ObjCompose.txtmobileno.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The writer is chosen from the text after the last dot: xls and xlsx go to WriteExcel, while
    ''' txt and csv both go to WriteText, which writes commas. With no dot, LastIndexOf gives -1, so
    ''' the whole name is compared and the file is rejected as invalid. A cancelled dialog leaves
    ''' FileName empty, and nothing is written.
    ''' </summary>
    Private Sub exporttool_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles exporttool.Click

        Try
            Try
                Dim oProcess = System.Diagnostics.Process.GetProcessesByName("excel")
                ' Only an excel process with no window, as an earlier export may leave, is ended.
                For Each p As System.Diagnostics.Process In oProcess
                    If p.MainWindowHandle = IntPtr.Zero Then p.Kill()
                Next
            Catch ex As Exception

            End Try
            SaveFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            SaveFileDialog1.Filter = "Excel,CSV & Text (*.xls;*.xlsx;*.csv;*.txt)|*.xls;*.xlsx;*.csv;*.txt"
            SaveFileDialog1.FileName = ""
            SaveFileDialog1.ShowDialog()
            str = SaveFileDialog1.FileName
            ' WriteText and WriteExcel read the shared filename field, so it must be set before
            ' either is called.
            filename = str
            If str <> "" Then
                Try
                    If str.Substring(str.LastIndexOf(".") + 1).ToLower = "xls" Or str.Substring(str.LastIndexOf(".") + 1).ToLower = "xlsx" Then
                        WriteExcel()
                        ObjMDI.messagelabel.Text = "Outbox Exported to Excel File."
                    ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower = "txt" Then
                        WriteText()
                        ObjMDI.messagelabel.Text = "Outbox Exported to Text File."
                    ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower = "csv" Then
                        WriteText()
                        ObjMDI.messagelabel.Text = "Outbox Exported to CSV File."
                    Else
                        MsgBox("Invalid File Type", , "Invalid Type")
                    End If
                Catch ex As Exception
                    MsgBox(ex.ToString & vbCrLf & ex.Message)
                End Try
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, , "Error")
        End Try
    End Sub


    ''' <summary>
    ''' Writes a header line and then one comma-joined line per row. Each non-empty field passes
    ''' through CsvField, and null or empty fields are written as nothing between the commas.
    ''' </summary>
    Private Sub WriteText()
        Dim writer As New StreamWriter(filename)
        writer.WriteLine("Mobile No,Audio Path,Channel,Create Date Time,Priority,Status,MessageID,Attempt")
        ' Exports every row of the current search, or the whole Outbox, in AutoNo order, whatever
        ' the page.
        com = New OleDbCommand(expquery, con)
        dr = com.ExecuteReader
        While dr.Read
            For i = 0 To dr.FieldCount - 1
                If Not dr(i).ToString = Nothing Then
                    a(i) = CsvField(dr(i))
                Else
                    a(i) = ""
                End If
            Next
            ' Joins a(0) through the last field read; a holds up to 16 fields and expquery selects
            ' 8.
            str = a(0)
            For i = 1 To dr.FieldCount - 1
                str += "," & a(i)
            Next
            writer.WriteLine(str)
        End While
        dr.Close()
        writer.Close()
    End Sub


    ''' <summary>
    ''' Copies a template workbook (xls or xlsx, to match the chosen extension) over the target
    ''' file, opens it, and writes each exported row into columns A to H starting at sheet row 2.
    ''' </summary>
    Private Sub WriteExcel()
        Dim oExcel As New Excel.Application
        Try
            Dim oBook As Excel.Workbook
            Dim oSheet As Excel.Worksheet
            Dim fpath, ext As String, info As FileInfo
            ' The replace is case-insensitive and applies to every match, so "C:\App\bin\Debug"
            ' becomes "C:\App"; the template is looked for under its Data folder.
            fpath = Replace(Application.StartupPath, "\bin\debug", "", 1, , CompareMethod.Text)
            ext = filename.Substring(filename.LastIndexOf(".") + 1).ToLower
            If ext = "xlsx" Then
                fpath = fpath & "\Data\DummyOutbox.xlsx"
            Else
                fpath = fpath & "\Data\DummyOutbox.xls"
            End If
            info = New FileInfo(fpath)
            ' Overwrite is True, so any existing file at the chosen path is replaced by the
            ' template copy.
            info.CopyTo(filename, True)
            oBook = oExcel.Workbooks.Open(filename)
            oSheet = oBook.ActiveSheet
            com = New OleDbCommand(expquery, con)
            dr = com.ExecuteReader
            k = 2
            While dr.Read
                j = Asc("A")
                For i = 0 To 7
                    ' Columns run from A to H as j counts up from Asc("A"), matching the 8 fields
                    ' of expquery; the third record lands in A4:H4.
                    oSheet.Range(Chr(j) & k).Value = dr(i)
                    j += 1
                Next
                k += 1
            End While
            dr.Close()
            oBook.Save()
            oBook.Close()

            oExcel.Quit()

            oSheet = Nothing
            oBook = Nothing
            oExcel = Nothing
        Catch ex As Exception
            ' A failed export still closes its reader and the Excel it started.
            If dr IsNot Nothing Then dr.Close()
            oExcel.Quit()
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Checks or unchecks every loaded item, which on a paged view is only the current page.
    ''' </summary>
    Private Sub chkall_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkall.CheckedChanged
        If chkall.Checked Then
            For Each li In lsvoutbox.Items
                li.Checked = True
            Next
        Else
            For Each li In lsvoutbox.Items
                li.Checked = False
            Next
        End If
    End Sub

    ''' <summary>
    ''' The Delete key runs the same confirmed delete as the toolbar button.
    ''' </summary>
    Private Sub lsvoutbox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lsvoutbox.KeyUp
        If e.KeyCode = Keys.Delete Then
            DeleteRecords()
        End If
    End Sub

    Private Sub cmdclose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub

    Private Sub pendingtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pendingtool.Click
        ' With chkall checked in the All view, which lists every row, the whole table is set to
        ' Pending; elsewhere only the checked rows are.
        If chkall.Checked And all Then
            Dim sql As String
            sql = "update outbox set status ='Pending' "
            com = New OleDbCommand(sql, con)
            com.ExecuteNonQuery()
        Else
            checkedItems = lsvoutbox.CheckedItems
            For Each li In checkedItems
                no = li.SubItems(1).Text
                mobile = li.SubItems(2).Text
                com = New OleDbCommand("update outbox set status ='Pending' where mobileno=? and autono=?", con)
                com.Parameters.AddWithValue("@mobileno", mobile)
                com.Parameters.AddWithValue("@autono", no)
                com.ExecuteNonQuery()
            Next
        End If
        ReadFolder()
    End Sub

    ''' <summary>
    ''' Returns to page 1 of today's rows, like Load, but does not refill the combos.
    ''' </summary>
    Private Sub canceltool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canceltool.Click
        all = False
        search = False
        pgnum = 1
        query = "select top " & PageSize & " * from Outbox where Format (createddttm, 'Short Date') ='" & Now.Date & "' order by AutoNo"
        expquery = "select MobileNo,AudioPath,Channel,CreateddtTm,Priority,Status,MessageID,Attempt from Outbox order by AutoNo"
        cntquery = "select count(*) from Outbox where Format (createddttm, 'Short Date') ='" & Now.Date & "'"
        ReadFolder()
    End Sub

    ''' <summary>
    ''' Lists the whole table with no top limit; the paging handlers then return at once because all
    ''' is set.
    ''' </summary>
    Private Sub alltool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles alltool.Click
        all = True
        search = False
        pgnum = 1
        query = "select * from Outbox order by AutoNo"
        expquery = "select MobileNo,AudioPath,Channel,CreateddtTm,Priority,Status,MessageID,Attempt from Outbox order by AutoNo"
        cntquery = "select count(*) from Outbox"
        ReadFolder()
    End Sub


    ''' <summary>
    ''' Resets to page 1 of today's rows in the same way as canceltool, and also hides the search
    ''' panel.
    ''' </summary>
    Private Sub cmdcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcancel.Click
        all = False
        search = False
        pgnum = 1
        query = "select top " & PageSize & " * from Outbox where Format (createddttm, 'Short Date') ='" & Now.Date & "' order by AutoNo"
        expquery = "select MobileNo,AudioPath,Channel,CreateddtTm,Priority,Status,MessageID,Attempt from Outbox order by AutoNo"
        cntquery = "select count(*) from Outbox where Format (createddttm, 'Short Date') ='" & Now.Date & "'"
        ReadFolder()
        Panel1.Hide()
    End Sub

    Private Sub cmdreset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdreset.Click
        dtpfrom.Value = Now
        dtpto.Value = Now
        txtdtfrom.Clear()
        txtdtto.Clear()
        txtmobile.Clear()
        cmbchannel.Text = ""
        cmbaudio.Text = ""
        cmbpriority.Text = ""
        txtdtfrom.Focus()
    End Sub

    Private Sub cmdsearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdsearch.Click
        ' A search with every field empty, or with a lone date as its only field, is refused here.
        If (txtdtfrom.Text = "" Or txtdtto.Text = "") And txtmobile.Text = "" And cmbaudio.Text = "" And cmbchannel.Text = "" And cmbpriority.Text = "" Then
            MsgBox("Enter Details for Proper Search.", , "Enter Details")
            Exit Sub
        End If
        ' IsDate is checked first so that the CDate calls below do not throw on bad text.
        If (txtdtfrom.Text <> "" And Not IsDate(txtdtfrom.Text)) Or (txtdtto.Text <> "" And Not IsDate(txtdtto.Text)) Then
            MsgBox("Enter a valid date.", , "Invalid Date")
            Exit Sub
        End If
        flag = False
        desc1 = False
        ' All three queries get identical criteria; once flag is set, each later criterion is
        ' preceded by " and ".
        expquery = "select MobileNo,AudioPath,Channel,CreateddtTm,Priority,Status,MessageID,Attempt from outbox where"
        query = "select top " & PageSize & " * from outbox where"
        cntquery = "select count(*) from Outbox where"
        If txtdtfrom.Text <> "" And txtdtto.Text <> "" Then
            ' Both dates are needed, and one alone adds no date criterion. The upper bound is the
            ' day after txtdtto, so calls at any time on the To day match. From 6/1/2011 to
            ' 6/3/2011 becomes between #6/1/2011# and #6/4/2011#. Jet reads # literals as
            ' month/day/year, hence the fixed M/d/yyyy format with literal slashes.
            expquery = expquery & " CreateddtTm between #" & Format(CDate(txtdtfrom.Text), "M\/d\/yyyy") & "# and  #" & Format(DateAdd(DateInterval.Day, 1, CDate(txtdtto.Text)), "M\/d\/yyyy") & "# "
            query = query & " CreateddtTm between #" & Format(CDate(txtdtfrom.Text), "M\/d\/yyyy") & "# and  #" & Format(DateAdd(DateInterval.Day, 1, CDate(txtdtto.Text)), "M\/d\/yyyy") & "# "
            cntquery = cntquery & " CreateddtTm between #" & Format(CDate(txtdtfrom.Text), "M\/d\/yyyy") & "# and  #" & Format(DateAdd(DateInterval.Day, 1, CDate(txtdtto.Text)), "M\/d\/yyyy") & "# "
            flag = True
        End If
        If txtmobile.Text <> "" Then
            If flag Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            ' Doubling single quotes keeps a quote typed into a field from ending the SQL literal.
            ' MobileNo matches on any part of the number.
            expquery = expquery & " mobileno like '%" & txtmobile.Text.Replace("'", "''") & "%' "
            query = query & " mobileno like '%" & txtmobile.Text.Replace("'", "''") & "%' "
            cntquery = cntquery & " mobileno like '%" & txtmobile.Text.Replace("'", "''") & "%' "
            flag = True
        End If
        If cmbchannel.Text <> "" Then
            If flag Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            expquery = expquery & " channel ='" & cmbchannel.Text.Replace("'", "''") & "' "
            query = query & " channel ='" & cmbchannel.Text.Replace("'", "''") & "' "
            cntquery = cntquery & " channel ='" & cmbchannel.Text.Replace("'", "''") & "' "
            flag = True
        End If
        If cmbaudio.Text <> "" Then
            If flag Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            expquery = expquery & " audiopath ='" & cmbaudio.Text.Replace("'", "''") & "' "
            query = query & " audiopath ='" & cmbaudio.Text.Replace("'", "''") & "' "
            cntquery = cntquery & " audiopath ='" & cmbaudio.Text.Replace("'", "''") & "' "
            flag = True
        End If
        If cmbpriority.Text <> "" Then
            If flag Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            ' Val reads the leading number, so "2 - High" gives 2 and text that does not start
            ' with a number gives 0.
            expquery = expquery & " priority =" & Val(cmbpriority.Text) & " "
            query = query & " priority =" & Val(cmbpriority.Text) & " "
            cntquery = cntquery & " priority =" & Val(cmbpriority.Text) & " "
            flag = True
        End If
        ' The criteria are cut out of query after the first "where", which is the keyword itself,
        ' so the paging handlers can rebuild the query around them.
        wherepart = query.Substring(query.IndexOf("where") + 5)
        expquery = expquery & " order by AutoNo"
        query = query & " order by AutoNo"
        wherepart1 = " order by autono"
        search = True
        all = False
        pgnum = 1
        ReadFolder()
        Panel1.Hide()
    End Sub

    ''' <summary>
    ''' With pgnum 1, the inner top equals totrow, so the inner select takes every matching row and
    ''' the outer top keeps the first PageSize of them.
    ''' </summary>
    Private Sub cmdfirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdfirst.Click
        If all Then Exit Sub
        pgnum = 1
        If Not search Then
            ' The inner select takes the rows from this page to the end, newest first, and the
            ' outer select keeps the oldest PageSize of them in AutoNo order. With totrow 2500 and
            ' pgnum 2, the inner top 1500 holds rows 1001 to 2500 and the outer top 1000 returns
            ' rows 1001 to 2000.
            query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Outbox where Format (createddttm, 'Short Date') ='" & Now.Date & "' order by autono desc; ]. as t1 order by autono"
        Else
            If Not desc1 Then
                ' For a search, the saved criteria and " order by autono desc" sit inside the
                ' inner select. If desc1 were True, the branch below would swap the two orders, so
                ' the page would list newest first.
                query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Outbox where " & wherepart & wherepart1 & " desc; ]. as t1 " & wherepart1
            Else
                query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Outbox where " & wherepart & wherepart1 & "; ]. as t1 " & wherepart1 & " desc"
            End If
        End If
        ReadFolder()
    End Sub

    ''' <summary>
    ''' With 2500 rows, pgnum becomes 3, so the inner top is 2500 - 2000 = 500 and the outer top
    ''' 1000 returns just those 500 rows, 2001 to 2500.
    ''' </summary>
    Private Sub cmdlast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdlast.Click
        If all Then Exit Sub
        pgnum = totpg
        If Not search Then
            query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Outbox where Format (createddttm, 'Short Date') ='" & Now.Date & "' order by autono desc; ]. as t1 order by autono"
        Else
            If Not desc1 Then
                query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Outbox where " & wherepart & wherepart1 & " desc; ]. as t1 " & wherepart1
            Else
                query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Outbox where " & wherepart & wherepart1 & "; ]. as t1 " & wherepart1 & " desc"

            End If
        End If
        ReadFolder()
    End Sub

    ''' <summary>
    ''' pgnum stops at 1, and the page is rebuilt and reloaded even when it did not change.
    ''' </summary>
    Private Sub cmdprevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdprevious.Click
        If all Then Exit Sub
        If pgnum > 1 Then
            pgnum -= 1
        End If
        If Not search Then
            query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Outbox where Format (createddttm, 'Short Date') ='" & Now.Date & "' order by autono desc; ]. as t1 order by autono"
        Else
            If Not desc1 Then
                query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Outbox where " & wherepart & wherepart1 & " desc; ]. as t1 " & wherepart1
            Else
                query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Outbox where " & wherepart & wherepart1 & "; ]. as t1 " & wherepart1 & " desc"
            End If
        End If
        ReadFolder()
    End Sub

    ''' <summary>
    ''' pgnum stops at totpg, which ReadFolder last set from cntquery.
    ''' </summary>
    Private Sub cmdnext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdnext.Click
        If all Then Exit Sub
        If pgnum < totpg Then
            pgnum += 1
        End If
        If Not search Then
            query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Outbox where Format (createddttm, 'Short Date') ='" & Now.Date & "' order by autono desc; ]. as t1 order by autono"
        Else
            If Not desc1 Then
                query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Outbox where " & wherepart & wherepart1 & " desc; ]. as t1 " & wherepart1
            Else
                query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Outbox where " & wherepart & wherepart1 & "; ]. as t1 " & wherepart1 & " desc"
            End If
        End If
        ReadFolder()
    End Sub

    ''' <summary>
    ''' Delegates to the Close button handler.
    ''' </summary>
    Private Sub closetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closetool1.Click
        cmdclose_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The fields are cleared only when the panel is hidden, so clicking again while it is open
    ''' keeps what was entered.
    ''' </summary>
    Private Sub searchtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles searchtool.Click
        If Panel1.Visible = False Then
            dtpfrom.Value = Now
            dtpto.Value = Now
            txtdtfrom.Clear()
            txtdtto.Clear()
            txtmobile.Clear()
            cmbchannel.Text = ""
            cmbaudio.Text = ""
            cmbpriority.Text = ""
            txtdtfrom.Focus()
            Panel1.Show()
        End If
    End Sub

    ''' <summary>
    ''' Search reads the text box and not the picker, so a date takes part only once it has been
    ''' picked here or typed in.
    ''' </summary>
    Private Sub dtpfrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        txtdtfrom.Text = dtpfrom.Text
    End Sub

    Private Sub dtpto_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpto.CloseUp
        txtdtto.Text = dtpto.Text
    End Sub
End Class
