' Shows rows of the Fail table in a paged, checkable list and lets the user filter, sort, delete,
' resend, reply to, forward and export them. Three SQL strings act as shared state: query fills
' the visible page, cntquery counts the rows behind it, and expquery feeds the export. Load, the
' two cancel handlers, alltool and cmdsearch rewrite all three strings, while the paging buttons
' rewrite only query. ReadFolder is the one path that runs query and cntquery, rebuilds the list,
' and recomputes the record label and page count from pgnum, all and totrow.
Imports System.IO
Imports System.Data.OleDb

Public Class frmFailure

    ''' <summary>
    ''' Rows per page; used in every TOP clause and in the "x To y" label arithmetic.
    ''' </summary>
    Dim PageSize As Integer = 1000
    Dim str As String
    Dim filename As String
    ''' <summary>
    ''' Holds one formatted field per exported column in WriteText; expquery selects 13 columns,
    ''' which fit in these 16 slots.
    ''' </summary>
    Dim a(15) As String
    ''' <summary>
    ''' query fills the visible page, expquery drives the export and cntquery gives the total row
    ''' count behind the page.
    ''' </summary>
    Dim mobile, query, expquery, cntquery, reply As String
    Dim ext As String
    ''' <summary>
    ''' wherepart keeps only the conditions of the last search so the paging buttons can rebuild
    ''' queries around them; wherepart1 is the order clause they append.
    ''' </summary>
    Dim wherepart, wherepart1 As String

    Dim i As Integer
    Dim j As Integer
    Dim k As Integer
    Dim count As Integer
    Dim no As Integer
    Dim outboxNo As Integer
    Dim count1 As Integer
    ''' <summary>
    ''' Shared by CreateColumn and SortRecord: after ReadFolder it holds the last header created,
    ''' and after a sort it holds the sorted column.
    ''' </summary>
    Dim col As ColumnHeader
    Dim li As ListViewItem
    Dim checkedItems As ListView.CheckedListViewItemCollection
    ''' <summary>
    ''' Set by ReadFolder and cleared by the first SortRecord after it, so that sort leaves the
    ''' previous column's arrow alone.
    ''' </summary>
    Dim first As Boolean
    ''' <summary>
    ''' True once cmdsearch has appended a condition, so the next condition is preceded by " and ".
    ''' </summary>
    Dim flag As Boolean
    ''' <summary>
    ''' True while a search is active; the paging buttons then build on wherepart instead of the
    ''' today filter.
    ''' </summary>
    Dim search As Boolean
    ''' <summary>
    ''' True after alltool loads the whole table; the paging buttons then do nothing.
    ''' </summary>
    Dim all As Boolean
    ''' <summary>
    ''' Chooses between the ascending and reversed forms of searched paging in cmdfirst, cmdlast and
    ''' cmdprevious.
    ''' </summary>
    Dim desc1 As Boolean
    Dim totrow As Integer
    Dim pgnum As Integer
    Dim totpg As Integer


    Private Sub frmFailure_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs each time the form is reactivated: the lists are refilled and ReadFolder reruns
        ' the current query on the page it showed.
        Me.WindowState = FormWindowState.Maximized
        Me.Width = ScreenW
        Me.Height = ScreenH

        FillChannel()
        FillAudioPath()
        FillReason()
        ' Counts today's rows by comparing CallDttm, formatted as a short date, with today's date
        ' as text. This count is used whatever the current filter is, and ReadFolder then
        ' overwrites totrow from cntquery.
        com = New OleDbCommand("select count(*) from Fail " & " where " & "Format (CallDttm, 'Short Date')" & " ='" & Now.Date & "' ", con)
        totrow = CInt(com.ExecuteScalar)
        ' A partial last page adds one page. For example, 2500 rows give 2 full pages plus 500
        ' rows, so 3 pages; 2000 rows give exactly 2 pages.
        If (totrow Mod PageSize) > 0 Then
            totpg = CInt(Math.Truncate(totrow / PageSize) + 1)
        Else
            totpg = CInt(Math.Truncate(totrow / PageSize))
        End If
        ' Mono activates an MDI child before its Load has set the query; Load reads the list then.
        If query <> "" Then ReadFolder()
    End Sub
    ''' <summary>
    ''' Starts on page 1 of today's calls and loads the list before the combo boxes are filled.
    ''' </summary>
    Private Sub frmFailure_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Width = ScreenW
        Me.Height = ScreenH
        all = False
        pgnum = 1
        query = "select top  " & PageSize & " * from Fail where " & "Format (CallDttm, 'Short Date')" & " ='" & Now.Date & "' order by AutoNo"
        ' The default export has no date filter, so it writes the whole table rather than only
        ' today's page.
        expquery = "select MobileNo,AudioPath,Channel,ProcessByChannel,CreateddtTm,Priority,CallDttm,CallSetupDuration,Reason,Detail,FailReason,MessageID,Attempt from Fail order by AutoNo"
        cntquery = "select count(*) from Fail " & " where " & "Format (CallDttm, 'Short Date')" & " ='" & Now.Date & "' "

        ReadFolder()
        FillChannel()
        FillAudioPath()
        FillReason()
        ' Set to -1 so the first resend takes its starting number from FindNextNo; later resends
        ' count up from that number for the life of the form.
        outboxNo = -1
    End Sub
    ''' <summary>
    ''' Offers "Any" followed by Channel1 to Channel30; cmdsearch treats "Any" as no channel
    ''' condition.
    ''' </summary>
    Private Sub FillChannel()
        Me.cmbchannel.Items.Clear()
        Me.cmbchannel.Items.Add("Any")
        For i = 1 To 30
            cmbchannel.Items.Add(("Channel" & i))
        Next
        cmbchannel.Text = "Any"
    End Sub
    ''' <summary>
    ''' Lists each distinct audio path stored in Fail, so the search can match one exactly.
    ''' </summary>
    Private Sub FillAudioPath()
        cmbaudio.Items.Clear()
        com = New OleDbCommand("select distinct(audiopath) from fail", con)
        dr = com.ExecuteReader()
        While dr.Read
            cmbaudio.Items.Add(dr(0))
        End While
        dr.Close()
    End Sub
    Private Sub FillReason()
        cmbreason.Items.Clear()
        com = New OleDbCommand("select distinct(failreason) from fail", con)
        dr = com.ExecuteReader()
        While dr.Read
            cmbreason.Items.Add(dr(0))
        End While
        dr.Close()
    End Sub
    ''' <summary>
    ''' Adds one left-aligned header to the list and leaves col pointing at it.
    ''' </summary>
    Private Sub CreateColumn(ByVal s As String, ByVal w As Integer)

        col = New ColumnHeader
        col.Text = s
        col.Width = w
        col.TextAlign = HorizontalAlignment.Left
        lsvfailure.Columns.Add(col)
    End Sub
   
    ''' <summary>
    ''' Rebuilds the columns, loads every row returned by query, then runs cntquery to set the
    ''' record count, the page count and the "x To y" range label.
    ''' </summary>
    Private Sub ReadFolder()
        Try
            first = True
            
            Me.lsvfailure.View = View.Details
            lsvfailure.Clear()
            ' The untitled first column carries the check boxes. Auto No has width 0, so it is
            ' hidden but still read as SubItems(1) by delete and resend.
            CreateColumn("", 30)
            CreateColumn("Auto No", 0)
            CreateColumn("Mobile No", 100)
            CreateColumn("AudioPath", 100)
            CreateColumn("Channel", 75)
            CreateColumn("ProcessChannel", 75)
            CreateColumn("CreateDateTime", 100)
            CreateColumn("Priority", 65)
            CreateColumn("CallDateTime", 130)
            CreateColumn("Duration", 65)
            CreateColumn("Reason", 90)
            CreateColumn("Detail", 90)
            CreateColumn("FailReason", 90)
            CreateColumn("MessageID", 70)
            CreateColumn("Attempt", 70)
            com = New OleDbCommand(query, con)
            dr = com.ExecuteReader
            While dr.Read
                ' The item's own text stays empty, so field n of the row lands in SubItems(n + 1);
                ' this relies on select * returning AutoNo first and MobileNo second.
                li = New ListViewItem
                li.Checked = False

                For i = 0 To dr.FieldCount - 1
                    ' In VB a string compared with Nothing is compared with the empty string, so
                    ' null and empty fields both show as a single space.
                    If dr(i).ToString <> Nothing Then
                        li.SubItems.Add(dr(i))
                    Else
                        li.SubItems.Add(" ")
                    End If
                Next
                lsvfailure.Items.Add(li)
            End While
            dr.Close()
            com1 = New OleDbCommand(cntquery, con)
            count1 = CInt(com1.ExecuteScalar)
            lblcnt.Text = count1 & " Records"
            totrow = count1
            ' In all mode the label covers every row and totpg is left unchanged.
            If all = True Then
                lblrec.Text = "1 To " & count1
                Exit Sub
            End If
            If (totrow Mod PageSize) > 0 Then
                totpg = CInt(Math.Truncate(totrow / PageSize) + 1)
            Else
                totpg = CInt(Math.Truncate(totrow / PageSize))
            End If
            ' A result with fewer rows than a page shows "1 To n", and no rows at all shows "1 To
            ' 0".
            If count1 < PageSize Then
                lblrec.Text = "1 To " & count1
                Exit Sub
            End If
            ' With 2500 rows, page 3 is the last page and shows "2001 To 2500", while page 2 shows
            ' "1001 To 2000".
            If pgnum = totpg Then
                lblrec.Text = ((pgnum - 1) * PageSize) + 1 & " To " & count1
                Exit Sub
            Else
                lblrec.Text = ((pgnum - 1) * PageSize) + 1 & " To " & pgnum * PageSize
            End If

        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the sorted column again while its arrow points up sorts it descending; any other
    ''' click sorts ascending. Only the rows already loaded are reordered, because the query is not
    ''' rerun.
    ''' </summary>
    Private Sub SortRecord(ByVal ch As Integer)
        Dim clickedCol As ColumnHeader = Me.lsvfailure.Columns(ch)
        Dim order As SortOrder
        ' col is still Nothing only if no column has been created yet.
        If col Is Nothing Then
            order = SortOrder.Ascending
        Else
            If clickedCol.Equals(col) Then
                If col.ImageKey = "arrow-up.gif" Then
                    order = SortOrder.Descending
                Else
                    order = SortOrder.Ascending
                End If
            Else
                order = SortOrder.Ascending
            End If
            If first = False Then
                col.ImageKey = ""
            End If
            first = False
        End If
        col = clickedCol
        If order = SortOrder.Ascending Then
            col.ImageKey = "arrow-up.gif"
        Else
            col.ImageKey = "arrow-down.gif"
        End If
        ' The column index and order are handed to ListViewComparer, and the list is re-sorted
        ' through it.
        lsvfailure.ListViewItemSorter = New ListViewComparer(ch, order)
        lsvfailure.Sort()
    End Sub
    Private Sub lsvfailure_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lsvfailure.ColumnClick

        SortRecord(e.Column)
        Exit Sub
    End Sub

    Private Sub deletetool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletetool.Click
        DeleteRecords()
    End Sub
    ''' <summary>
    ''' Deletes each checked row matched by its hidden AutoNo and its MobileNo, then reloads the
    ''' page and unticks the select-all box.
    ''' </summary>
    Private Sub DeleteRecords()
        Try
            If MessageBox.Show("Really  want to Delete Checked Records?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                checkedItems = lsvfailure.CheckedItems
                For Each li In checkedItems
                    no = CInt(li.SubItems(1).Text)
                    mobile = li.SubItems(2).Text
                    ' OleDb binds ? placeholders by position, not by name, so the parameters must
                    ' be added in the order mobileno, then autono.
                    com = New OleDbCommand("delete from Fail where mobileno=? and autono=?", con)
                    com.Parameters.AddWithValue("@mobileno", mobile)
                    com.Parameters.AddWithValue("@autono", no)
                    com.ExecuteNonQuery()
                Next
                ObjMDI.messagelabel.Text = "Checked Records Deleted Successfully."
                ReadFolder()
                Me.chkall.Checked = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Needs exactly one checked row. It reuses an open compose form or creates one in the same MDI
    ''' parent, then fills in that row's mobile number.
    ''' </summary>
    Private Sub replytool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles replytool.Click
        count = lsvfailure.CheckedItems.Count
        If count <> 1 Then
            MsgBox("Reply Not Allowed on Zero or more then One MobileNo.", , "Invalid Selection")
            Exit Sub
        End If

        If count = 1 Then
            ' A disposed form cannot be shown again, so a closed compose window is replaced by a
            ' new one.
            If IsNothing(ObjCompose) = False Then
                If ObjCompose.IsDisposed = False Then
                    ObjCompose.Show()
                    ObjCompose.BringToFront()
                Else
                    ObjCompose = New frmCompose()
                    ObjCompose.MdiParent = Me.MdiParent
                    ObjCompose.Show()
                End If
            Else
                ObjCompose = New frmCompose()
                ObjCompose.MdiParent = Me.MdiParent
                ObjCompose.Show()
            End If
            mobile = lsvfailure.CheckedItems(0).SubItems(2).Text
            ' Only the last 10 characters are kept; a 12-character number loses its first two.
            If mobile.Length > 10 Then
                mobile = mobile.Substring(mobile.Length - 10)
            End If
            ObjCompose.txtmobileno.Text = mobile
        End If
    End Sub
    ''' <summary>
    ''' Opens the compose form in the same way as reply, with the mobile number left blank.
    ''' </summary>
    Private Sub forwardtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles forwardtool.Click
        count = lsvfailure.CheckedItems.Count
        If count <> 1 Then
            MsgBox("Reply Not Allowed on Zero or more then One MobileNo.", , "Invalid Selection")
            Exit Sub
        End If

        If count = 1 Then
            If IsNothing(ObjCompose) = False Then
                If ObjCompose.IsDisposed = False Then
                    ObjCompose.Show()
                    ObjCompose.BringToFront()
                Else
                    ObjCompose = New frmCompose()
                    ObjCompose.MdiParent = Me.MdiParent
                    ObjCompose.Show()
                End If
            Else
                ObjCompose = New frmCompose()
                ObjCompose.MdiParent = Me.MdiParent
                ObjCompose.Show()
            End If
            ObjCompose.txtmobileno.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' For each checked row, rereads the row by AutoNo. If its attempt count is below FTry, the row
    ''' is written as an outbox entry with the attempt count raised by one and then deleted from
    ''' Fail; rows at the limit stay.
    ''' </summary>
    Private Sub resendtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resendtool.Click
        Dim items As ListView.CheckedListViewItemCollection
        Try
            items = lsvfailure.CheckedItems
            For Each li In items
                no = CInt(li.SubItems(1).Text)
                mobile = li.SubItems(2).Text
                com = New OleDbCommand("select * from fail where autono=" & no, con)
                dr = com.ExecuteReader
                If dr.Read = True Then
                    ' The number is advanced before the attempt check, so a row that is skipped
                    ' still uses up one outbox number.
                    If outboxNo = -1 Then
                        outboxNo = FindNextNo("outbox")
                    Else
                        outboxNo = outboxNo + 1
                    End If
                    If dr("attempt") < FTry Then
                        ' Lets the form process pending window messages between rows of a long
                        ' resend.
                        Application.DoEvents()
                        CreateOutBoxEntry(outboxNo, dr("mobileno"), dr("audiopath"), dr("channel"), dr("priority"), dr("attempt") + 1)
                        com2 = New OleDbCommand("delete from fail where autono=" & no, con)
                        com2.ExecuteNonQuery()
                    End If
                End If
                dr.Close()
            Next
            ReadFolder()
            Me.chkall.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' The chosen file's extension picks the writer: xls and xlsx go to WriteExcel, while txt and
    ''' csv both go to WriteText and get the same comma-separated output.
    ''' </summary>
    Private Sub exporttool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exporttool.Click
        Try
            Try
                ' Every excel process with no window, as an earlier export may leave, is ended;
                ' workbooks open outside this program stay. Failures here are ignored.
                For Each objProcess As System.Diagnostics.Process In System.Diagnostics.Process.GetProcessesByName("excel")
                    If objProcess.MainWindowHandle = IntPtr.Zero Then objProcess.Kill()
                Next
            Catch ex As Exception
            End Try
            SaveFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            SaveFileDialog1.Filter = "Excel,CSV & Text (*.xls;*.xlsx;*.csv;*.txt)|*.xls;*.xlsx;*.csv;*.txt"
            SaveFileDialog1.FileName = ""
            SaveFileDialog1.ShowDialog()
            str = SaveFileDialog1.FileName
            filename = str
            ' Cancelling the dialog leaves FileName empty.
            If str = "" Then
                Exit Sub
            End If
            Try
                ' The extension is the text after the last dot. A name with no dot makes
                ' LastIndexOf return -1, so the whole name is compared and ends in "Invalid File
                ' Type".
                If str.Substring(str.LastIndexOf(".") + 1).ToLower = "xls" Or str.Substring(str.LastIndexOf(".") + 1).ToLower = "xlsx" Then
                    WriteExcel()
                    ObjMDI.messagelabel.Text = "Fail Calls Exported to Excel File."
                    Exit Sub
                End If
                If str.Substring(str.LastIndexOf(".") + 1).ToLower = "txt" Then
                    WriteText()
                    ObjMDI.messagelabel.Text = "Fail Calls Exported to Text File."
                    Exit Sub
                End If
                If str.Substring(str.LastIndexOf(".") + 1).ToLower = "csv" Then
                    WriteText()
                    ObjMDI.messagelabel.Text = "Fail Calls Exported to CSV File."
                    Exit Sub

                End If
                MsgBox("Invalid File Type", , "Invalid Type")
                Exit Sub

            Catch ex As Exception
                MsgBox(ex.ToString & vbNewLine & ex.Message)
                Exit Sub
            End Try

        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Writes a header line, then one comma-joined line per row of expquery, with each field passed
    ''' through CsvField and null fields left empty. An existing file is overwritten.
    ''' </summary>
    Private Sub WriteText()
        Dim sw As StreamWriter
        sw = New StreamWriter(filename)
        sw.WriteLine("Mobile No,Audio Path,Channel,ProcessByChannel,Create Date Time,Priority,Call Date Time,Call Setup Duration,Reason,Detail,FailReason,MessageID,Attempt")

        com = New OleDbCommand(expquery, con)
        dr = com.ExecuteReader
        While dr.Read
            For i = 0 To dr.FieldCount - 1
                If dr(i).ToString <> Nothing Then
                    a(i) = CsvField(dr(i))
                Else
                    a(i) = ""
                End If
            Next
            str = a(0)
            For i = 1 To dr.FieldCount - 1
                str = str & "," & a(i)
            Next
            sw.WriteLine(str)
        End While
        dr.Close()
        sw.Close()
    End Sub
    ''' <summary>
    ''' Copies the matching template workbook over the target file, opens it in Excel and writes
    ''' each row of expquery from row 2 down. Row 1 is left as the template has it.
    ''' </summary>
    Private Sub WriteExcel()
        Dim xlWorkbook As Microsoft.Office.Interop.Excel.Workbook
        Dim xlWorksheet As Microsoft.Office.Interop.Excel.Worksheet
        Dim xlApp As New Microsoft.Office.Interop.Excel.Application
        Try
            Dim excel As String
            ' Removes every "\bin\debug", ignoring case, so the Data folder is found beside the
            ' project when run from the debug output folder.
            excel = Replace(Application.StartupPath, "\bin\debug", "", 1, -1, CompareMethod.Text)
            ext = filename.Substring(filename.LastIndexOf(".") + 1).ToLower
            If ext = "xlsx" Then
                excel = excel & "\Data\DummyFail.xlsx"
            Else
                excel = excel & "\Data\DummyFail.xls"
            End If
            Dim sourcepath As System.IO.FileInfo
            sourcepath = New FileInfo(excel)
            ' The True argument overwrites a file the user chose to replace.
            sourcepath.CopyTo(filename, True)

            xlWorkbook = xlApp.Workbooks.Open(filename)
            xlWorksheet = CType(xlWorkbook.ActiveSheet, Microsoft.Office.Interop.Excel.Worksheet)
            com = New OleDbCommand(expquery, con)
            dr = com.ExecuteReader
            ' Data starts on worksheet row 2; the third row read, for example, goes to A4 through
            ' M4.
            k = 2

            While dr.Read
                ' Column letters are built as Asc("A") + i, so the 13 fields map to columns A
                ' through M.
                j = Asc("A")
                For i = 0 To 12
                    xlWorksheet.Range(Chr(j) & k).Value = dr(i)
                    j = j + 1
                Next
                k = k + 1
            End While
            dr.Close()

            xlWorkbook.Save()
            xlWorkbook.Close()
            xlApp.Quit()
            xlWorksheet = Nothing
            xlWorkbook = Nothing
            xlApp = Nothing
        Catch ex As Exception
            ' A failed export still closes its reader and the Excel it started.
            If dr IsNot Nothing Then dr.Close()
            xlApp.Quit()
            ' The rethrown error reaches exporttool's inner handler, which shows it.
            Throw
        End Try
    End Sub
   
    ''' <summary>
    ''' Ticks or unticks every row on the current page only.
    ''' </summary>
    Private Sub chkall_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkall.CheckedChanged
        If chkall.Checked = True Then
            For Each li In lsvfailure.Items
                li.Checked = True
            Next
        Else
            For Each li In lsvfailure.Items
                li.Checked = False
            Next
        End If
    End Sub
    Private Sub lsvfailure_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lsvfailure.KeyUp
        ' The Delete key goes through the same confirmation as the delete tool.
        If e.KeyCode = Keys.Delete Then
            DeleteRecords()
        End If
    End Sub
    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' While the panel is already open nothing happens; otherwise every criterion is cleared before
    ''' the panel is shown.
    ''' </summary>
    Private Sub searchtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles searchtool.Click
        If Panel1.Visible = True Then
            Exit Sub
        End If
        Me.dtpfrom.Value = Now
        Me.dtpto.Value = Now
        Me.txtdtfrom.Clear()
        Me.txtdtto.Clear()
        Me.txtmobile.Clear()
        Me.cmbaudio.Text = ""
        Me.cmbchannel.Text = ""
        Me.cmbreason.Text = ""
        Me.cmbpriority.Text = ""
        Me.txtmobile.Focus()
        Panel1.Show()
    End Sub
    ''' <summary>
    ''' Restores the default view of today's calls on page 1 and hides the search panel; canceltool
    ''' does the same.
    ''' </summary>
    Private Sub cmdcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcancel.Click
        all = False
        search = False
        pgnum = 1
        query = "select top " & PageSize & " * from Fail where " & "Format (CallDttm, 'Short Date')" & " ='" & Now.Date & "' order by AutoNo"
        expquery = "select MobileNo,AudioPath,Channel,ProcessByChannel,CreateddtTm,Priority,CallDttm,callsetupDuration,Reason,Detail,FailReason,MessageID,Attempt from Fail order by AutoNo"
        cntquery = "select count(*) from Fail" & " where " & "Format (CallDttm, 'Short Date')" & " ='" & Now.Date & "' "

        Me.ReadFolder()

        Panel1.Hide()
    End Sub
    Private Sub canceltool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canceltool.Click
        all = False
        search = False
        pgnum = 1
        query = "select top " & PageSize & " * from Fail where " & "Format (CallDttm, 'Short Date')" & " ='" & Now.Date & "' order by AutoNo"
        expquery = "select MobileNo,AudioPath,Channel,ProcessByChannel,CreateddtTm,Priority,CallDttm,callsetupDuration,Reason,Detail,FailReason,MessageID,Attempt from Fail order by AutoNo"
        cntquery = "select count(*) from Fail" & " where " & "Format (CallDttm, 'Short Date')" & " ='" & Now.Date & "' "

        Me.ReadFolder()

        Panel1.Hide()
    End Sub
    ''' <summary>
    ''' Builds the same conditions into query, expquery and cntquery, joined by " and ", and then
    ''' shows page 1 of the result.
    ''' </summary>
    Private Sub cmdsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsearch.Click
        ' Any, the channel list's offered first choice, stands for every channel.
        If cmbchannel.Text = "Any" Then cmbchannel.Text = ""
        ' A date range counts as a criterion only when both dates are filled in; a single date is
        ' ignored by the filter below.
        If (txtdtfrom.Text = "" Or txtdtto.Text = "") And txtmobile.Text = "" And cmbaudio.Text = "" And cmbpriority.Text = "" _
            And cmbchannel.Text = "" And cmbreason.Text = "" Then
            MsgBox("Enter Details for Proper Search.", , "Enter Details")
            Exit Sub
        End If
        If (txtdtfrom.Text <> "" And Not IsDate(txtdtfrom.Text)) Or (txtdtto.Text <> "" And Not IsDate(txtdtto.Text)) Then
            MsgBox("Enter a valid date.", , "Invalid Date")
            Exit Sub
        End If
        flag = False
        desc1 = False
        expquery = "select MobileNo,AudioPath,Channel,ProcessByChannel,CreateddtTm,Priority,CallDttm,callsetupDuration,Reason,Detail,FailReason,MessageID,Attempt from Fail where"
        ' Only the page query has a TOP limit; the count and export queries cover every matching
        ' row.
        query = "select top " & PageSize & " * from Fail where"
        cntquery = "select count(*) from Fail where"
        If txtdtfrom.Text <> "" And txtdtto.Text <> "" Then
            ' One day is added to the To date so that calls created at any time on that day fall
            ' inside the range; a To date of 18 June becomes the bound 19 June. The # date
            ' literals are always written in M/d/yyyy form, slashes escaped so that the user's
            ' culture does not replace them.
            expquery = expquery & " CreateddtTm between #" & Format(CDate(txtdtfrom.Text), "M\/d\/yyyy") & "# and  #" & Format(DateAdd(DateInterval.Day, 1, CDate(txtdtto.Text)), "M\/d\/yyyy") & "# "
            query = query & " CreateddtTm between #" & Format(CDate(txtdtfrom.Text), "M\/d\/yyyy") & "# and  #" & Format(DateAdd(DateInterval.Day, 1, CDate(txtdtto.Text)), "M\/d\/yyyy") & "# "
            cntquery = cntquery & " CreateddtTm between #" & Format(CDate(txtdtfrom.Text), "M\/d\/yyyy") & "# and  #" & Format(DateAdd(DateInterval.Day, 1, CDate(txtdtto.Text)), "M\/d\/yyyy") & "# "
            flag = True
        End If

        If txtmobile.Text <> "" Then
            If flag = True Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            ' The % on both sides matches the typed digits anywhere in mobileno. Single quotes are
            ' doubled so they stay inside the string literal.
            expquery = expquery & " mobileno like '%" & Replace(txtmobile.Text, "'", "''") & "%' "
            query = query & " mobileno like '%" & Replace(txtmobile.Text, "'", "''") & "%' "
            cntquery = cntquery & " mobileno like '%" & Replace(txtmobile.Text, "'", "''") & "%' "
            flag = True
        End If
        If cmbaudio.Text <> "" Then
            If flag = True Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            expquery = expquery & " audiopath ='" & Replace(cmbaudio.Text, "'", "''") & "' "
            query = query & " audiopath ='" & Replace(cmbaudio.Text, "'", "''") & "' "
            cntquery = cntquery & " audiopath ='" & Replace(cmbaudio.Text, "'", "''") & "' "
            flag = True
        End If

        If cmbchannel.Text <> "" Then
            If flag = True Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            expquery = expquery & " channel ='" & Replace(cmbchannel.Text, "'", "''") & "' "
            query = query & " channel ='" & Replace(cmbchannel.Text, "'", "''") & "' "
            cntquery = cntquery & " channel ='" & Replace(cmbchannel.Text, "'", "''") & "' "
            flag = True
        End If

        If Me.cmbpriority.Text <> "" Then
            If flag = True Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            ' Val reads the leading number, so "3 high" filters on 3 and text with no digits
            ' filters on 0.
            expquery = expquery & " priority =" & Val(cmbpriority.Text) & " "
            query = query & " priority =" & Val(cmbpriority.Text) & " "
            cntquery = cntquery & " priority =" & Val(cmbpriority.Text) & " "
            flag = True
        End If
        If Me.cmbreason.Text <> "" Then
            If flag = True Then
                query = query & " and "
                expquery = expquery & " and "
                cntquery = cntquery & " and "
            End If
            expquery = expquery & " failreason ='" & Replace(cmbreason.Text, "'", "''") & "' "
            query = query & " failreason ='" & Replace(cmbreason.Text, "'", "''") & "' "
            cntquery = cntquery & " failreason ='" & Replace(cmbreason.Text, "'", "''") & "' "
            flag = True
        End If
        ' Takes everything after the first "where", which is the conditions alone, before the
        ' order clause is appended.
        wherepart = query.Substring(query.IndexOf("where") + 5)
        expquery = expquery & " order by AutoNo"
        query = query & " order by AutoNo"
        wherepart1 = " order by autono"
        search = True
        all = False
        pgnum = 1
        Me.ReadFolder()
        Panel1.Hide()
    End Sub
    ''' <summary>
    ''' Clears the criteria without rerunning any query.
    ''' </summary>
    Private Sub cmdreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdreset.Click
        Me.dtpfrom.Value = Now
        Me.dtpto.Value = Now
        Me.txtdtfrom.Clear()
        Me.txtdtto.Clear()

        Me.txtmobile.Clear()
        Me.cmbaudio.Text = ""
        Me.cmbchannel.Text = ""
        Me.cmbreason.Text = ""
        Me.cmbpriority.Text = ""
    End Sub
    Private Sub closetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closetool1.Click
        cmdclose_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Loads the whole table with no TOP limit; setting all disables the paging buttons.
    ''' </summary>
    Private Sub alltool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles alltool.Click
        all = True
        search = False
        pgnum = 1
        query = "select * from Fail order by AutoNo"
        expquery = "select MobileNo,AudioPath,Channel,ProcessByChannel,CreateddtTm,Priority,CallDttm,callsetupDuration,Reason,Detail,FailReason,MessageID,Attempt from Fail order by AutoNo"
        cntquery = "select count(*) from Fail"
        Me.ReadFolder()
    End Sub
    Private Sub cmdfirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdfirst.Click
        If all Then Exit Sub
        pgnum = 1
        If search = False Then
            ' Paging uses nested TOP queries. The inner query keeps the last totrow - (pgnum - 1)
            ' * PageSize rows in descending AutoNo order, which drops the earlier pages. The
            ' outer query then takes the first PageSize of those in ascending order. With 2500
            ' rows on page 2, the inner query keeps 1500 rows (AutoNo ranks 1001 to 2500) and the
            ' outer one returns ranks 1001 to 2000.
            Me.query = "select top " & PageSize & " * from " & "[Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Fail where " & "Format (CallDttm, 'Short Date')" & " ='" & Now.Date & "' order by autono desc; ]." & " as t1 order by autono"
        ElseIf desc1 = False Then
            ' Searched paging uses the same nested TOP scheme, with the saved conditions in place
            ' of the today filter.
            Me.query = "select top " & PageSize & " * from " & "[Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Fail where " & wherepart & wherepart1 & " desc; ]." & " as t1 " & wherepart1
        Else
            ' This form reverses both orderings, so the page is taken from the opposite end and
            ' shown in descending AutoNo order.
            Me.query = "select top " & PageSize & " * from " & "[Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Fail where " & wherepart & wherepart1 & "; ]." & " as t1 " & wherepart1 & " desc"
        End If

        Me.ReadFolder()
    End Sub
    ''' <summary>
    ''' On the last page the inner TOP is totrow - (totpg - 1) * PageSize; with 2500 rows that is
    ''' 500, and the outer query returns all of them.
    ''' </summary>
    Private Sub cmdlast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdlast.Click
        If all Then Exit Sub
        pgnum = totpg
        If search = False Then
            Me.query = "select top " & PageSize & " * from " & "[Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Fail where " & "Format (CallDttm, 'Short Date')" & " ='" & Now.Date & "' order by autono desc; ]." & " as t1 order by autono"
        ElseIf desc1 = False Then
            Me.query = "select top " & PageSize & " * from " & "[Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Fail where " & wherepart & wherepart1 & " desc; ]." & " as t1 " & wherepart1
        Else
            Me.query = "select top " & PageSize & " * from " & "[Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Fail where " & wherepart & wherepart1 & "; ]." & " as t1 " & wherepart1 & " desc"
        End If

        Me.ReadFolder()
    End Sub
    ''' <summary>
    ''' On page 1 the page number stays at 1, and the same page is reloaded.
    ''' </summary>
    Private Sub cmdprevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdprevious.Click
        If all Then Exit Sub
        If pgnum > 1 Then
            pgnum = pgnum - 1
        End If
        If search = False Then
            Me.query = "select top " & PageSize & " * from " & "[Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Fail where " & "Format (CallDttm, 'Short Date')" & " ='" & Now.Date & "' order by autono desc; ]." & " as t1 order by autono"
        ElseIf desc1 = False Then
            Me.query = "select top " & PageSize & " * from " & "[Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Fail where " & wherepart & wherepart1 & " desc; ]." & " as t1 " & wherepart1
        Else
            Me.query = "select top " & PageSize & " * from " & "[Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Fail where " & wherepart & wherepart1 & "; ]." & " as t1 " & wherepart1 & " desc"
        End If
        Me.ReadFolder()
    End Sub
    ''' <summary>
    ''' On the last page pgnum does not advance and that page is reloaded. The label set here is
    ''' rewritten by ReadFolder from the new count.
    ''' </summary>
    Private Sub cmdnext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdnext.Click
        If all Then Exit Sub
        If pgnum < totpg Then
            pgnum = pgnum + 1
            If pgnum = totpg Then
                If search = False Then
                    lblrec.Text = ((pgnum - 1) * PageSize) + 1 & " To " & count
                Else
                    lblrec.Text = ((pgnum - 1) * PageSize) + 1 & " To " & count1
                End If
            Else
                lblrec.Text = ((pgnum - 1) * PageSize) + 1 & " To " & pgnum * PageSize
            End If
        End If
        If search = False Then
            Me.query = "select top " & PageSize & " * from " & "[Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Fail where " & "Format (CallDttm, 'Short Date')" & " ='" & Now.Date & "' order by autono desc; ]." & " as t1 order by autono"
        Else
            ' Searched next-page queries always use ascending order, whatever desc1 holds.
            Me.query = "select top " & PageSize & " * from " & "[Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Fail where " & wherepart & " order by autono desc; ]." & " as t1 order by autono"
        End If
        Me.ReadFolder()
    End Sub

    ''' <summary>
    ''' Copies the picked date into the text box, which cmdsearch checks with IsDate and reads with
    ''' CDate.
    ''' </summary>
    Private Sub dtpfrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        txtdtfrom.Text = dtpfrom.Text
    End Sub

    Private Sub dtpto_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpto.CloseUp
        txtdtto.Text = dtpto.Text
    End Sub
End Class
