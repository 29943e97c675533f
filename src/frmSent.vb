' Lists rows of the Success table in a ListView, by default those whose CallDttm falls on today's
' date, a page of PageSize rows at a time. Three SQL strings held in fields drive everything:
' query fills the visible page, cntquery counts the rows behind the paging labels, and expquery
' feeds the export. Load, the cancel buttons, the search, the all view and the paging buttons each
' rewrite these strings and then call ReadFolder, which rebuilds the list from them. Toolbar
' actions work on the checked rows: they delete them, queue them again as outbox entries, open the
' compose form with a mobile number, or export expquery to Excel or comma-separated text.
Imports System.Data.OleDb
Imports System.IO
Public Class frmSent

    ''' <summary>
    ''' Rows per page. It is used both in the TOP clauses and in the page arithmetic of ReadFolder
    ''' and the paging buttons.
    ''' </summary>
    Dim PageSize As Integer = 1000
    Dim str, filename As String
    Dim a(15) As String
    Dim mobile As String
    Dim query, expquery, cntquery, reply As String
    ''' <summary>
    ''' wherepart keeps the conditions of the last search, which is the text after "where".
    ''' wherepart1 keeps its order by clause. The paging buttons rebuild query from these two when
    ''' search is True.
    ''' </summary>
    Dim wherepart, wherepart1 As String
    Dim f As FileInfo
    Dim i, j, k, count, no, outboxNo As Integer
    Dim count1 As Integer
    ''' <summary>
    ''' CreateColumn uses col to build each header, so after ReadFolder it holds the last header
    ''' created. SortRecord then reuses it to remember the column it last sorted.
    ''' </summary>
    Dim col As ColumnHeader
    Dim li As ListViewItem
    Dim checkedItems As ListView.CheckedListViewItemCollection
    ''' <summary>
    ''' first is set by ReadFolder and cleared by SortRecord. flag records whether cmdsearch has
    ''' already appended a condition. search makes the paging buttons use wherepart. all switches
    ''' paging off. desc1 chooses the ordering of the search page queries.
    ''' </summary>
    Dim first, flag, search, all, desc1 As Boolean
    ''' <summary>
    ''' totrow is the row count from the last count query. totpg is that count divided by PageSize
    ''' and rounded up. pgnum is the page shown, starting at 1.
    ''' </summary>
    Dim totrow, pgnum, totpg As Integer


    ''' <summary>
    ''' Runs on every activation: it reloads the filter lists, re-counts today's rows and reloads
    ''' the list with the current query, on the page it showed.
    ''' </summary>
    Private Sub frmSent_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        WindowState = FormWindowState.Maximized
        Width = ScreenW
        Height = ScreenH
        FillChannel()
        FillAudioPath()
        FillReason()

        'Paging Code
        com = New OleDbCommand("select count(*) from Success where Format (CallDttm, 'Short Date') ='" & Now.Date & "' ", con)
        ' Today's count sets the page total. For 2500 rows, 2500 Mod 1000 is 500, so totpg is
        ' Truncate(2.5) + 1 = 3. For 2000 rows it is 2, and for 0 rows it is 0. ReadFolder then
        ' overwrites both values from cntquery, so in a search view the search count is the one
        ' that counts.
        totrow = com.ExecuteScalar
        If totrow Mod PageSize > 0 Then
            totpg = CInt(System.Math.Truncate(totrow / PageSize) + 1)
        Else
            totpg = CInt(System.Math.Truncate(totrow / PageSize))
        End If
        ' Mono activates an MDI child before its Load has set the query; Load reads the list then.
        If query <> "" Then ReadFolder()
    End Sub

    Private Sub frmSent_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Width = ScreenW
        Height = ScreenH
        all = False
        pgnum = 1
        ' Now.Date is joined into the SQL as text in the current culture's short date form. The
        ' match is a text equality against Jet's Short Date formatting of CallDttm.
        query = "select top " & PageSize & " * from Success where Format (CallDttm, 'Short Date') ='" & Now.Date & "' order by AutoNo"
        ' The default expquery has no date condition, so an export from the default view writes
        ' every row of Success.
        expquery = "select MobileNo,AudioPath,Channel,ProcessByChannel,CreateddtTm,Priority,CallDttm,CallSetupDuration,CallDuration,CallComplete,Reason,Detail,MessageID,DTMFEntry from Success order by AutoNo"
        cntquery = "select count(*) from success where Format (CallDttm, 'Short Date') ='" & Now.Date & "' "

        ReadFolder()
        FillChannel()
        FillAudioPath()
        FillReason()
        outboxNo = -1
    End Sub
    Private Sub FillChannel()
        ' Any is listed first, and a stored channel value of Any is skipped so that it appears
        ' only once.
        cmbchannel.Items.Clear()
        cmbchannel.Items.Add("Any")
        com = New OleDbCommand("select distinct(channel) from Success", con)
        dr = com.ExecuteReader
        Do While dr.Read
            If dr(0).ToString = "Any" Then

            Else
                cmbchannel.Items.Add(dr(0))
            End If
        Loop
        dr.Close()
    End Sub
    Private Sub FillAudioPath()
        cmbaudio.Items.Clear()
        ' Lists the distinct stored values for the search drop-down. The reason list below is
        ' built the same way.
        com = New OleDbCommand("select distinct(audiopath) from success", con)
        dr = com.ExecuteReader
        Do While dr.Read
            cmbaudio.Items.Add(dr(0))
        Loop
        dr.Close()
    End Sub
    Private Sub FillReason()
        cmbreason.Items.Clear()
        com = New OleDbCommand("select distinct(reason) from success", con)
        dr = com.ExecuteReader
        Do While dr.Read
            cmbreason.Items.Add(dr(0))
        Loop
        dr.Close()
    End Sub
    ''' <summary>
    ''' Appends a left-aligned header. A width of 0 hides the column (Auto No and MessageID) but
    ''' keeps its subitem position. col is left pointing at the new header.
    ''' </summary>
    Private Sub CreateColumn(ByVal s As String, ByVal w As Integer)
        col = New ColumnHeader()
        col.Text = s
        col.Width = w
        col.TextAlign = HorizontalAlignment.Left
        lsvsend.Columns.Add(col)

    End Sub

    ''' <summary>
    ''' Rebuilds the list from scratch, because Clear removes the columns as well as the items.
    ''' Subitem 0 is the item's own empty text under the blank checkbox column, so field i of query
    ''' lands at subitem i + 1. DeleteRecords, resendtool and replytool read SubItems(1) as autono
    ''' and SubItems(2) as the mobile number, so the column order of select * and the headers have
    ''' to agree.
    ''' </summary>
    Private Sub ReadFolder()
        Try
            ' The headers are about to be replaced, so SortRecord must not clear the arrow of the
            ' stale col on its next click.
            first = True
            lsvsend.View = View.Details
            lsvsend.Clear()

            CreateColumn("", 30)
            CreateColumn("Auto No", 0)
            CreateColumn("Mobile No", 100)
            CreateColumn("AudioPath", 100)
            CreateColumn("Channel", 80)
            CreateColumn("ProcessChannel", 80)
            CreateColumn("CreateDateTime", 100)
            CreateColumn("Priority", 70)
            CreateColumn("CallDateTime", 100)
            CreateColumn("Duration", 70)
            CreateColumn("CallDuration", 70)
            CreateColumn("CallComplete", 70)
            CreateColumn("Reason", 70)
            CreateColumn("Detail", 70)
            CreateColumn("MessageID", 0)
            CreateColumn("DTMFEntry", 70)

            com = New OleDbCommand(query, con)
            dr = com.ExecuteReader

            Do While dr.Read
                li = New ListViewItem()
                li.Checked = False
                For i = 0 To dr.FieldCount - 1
                    ' Comparing a string with Nothing treats Nothing as "". An empty or DBNull
                    ' field therefore gets a single space, which keeps every later field in its
                    ' own column.
                    If dr(i).ToString <> Nothing Then
                        li.SubItems.Add(dr(i))
                    Else
                        li.SubItems.Add(" ")
                    End If
                Next
                lsvsend.Items.Add(li)
            Loop
            dr.Close()
            ' The count comes from cntquery, not from the rows read. That means it covers the
            ' whole result beyond the TOP limit of the page.
            com1 = New OleDbCommand(cntquery, con)
            count1 = com1.ExecuteScalar
            lblcnt.Text = count1 & " Records"
            totrow = count1


            ' The all view has no TOP clause, so everything is one page and the paging values are
            ' left as they were.
            If all = True Then
                lblrec.Text = "1 To " & count1
                Exit Sub
            End If


            'Paging Code
            If totrow Mod PageSize > 0 Then
                totpg = CInt(System.Math.Truncate(totrow / PageSize) + 1)
            Else
                totpg = CInt(System.Math.Truncate(totrow / PageSize))
            End If


            ' Label examples: with 2500 rows, page 2 shows "1001 To 2000" and page 3 shows "2001
            ' To 2500". With exactly 1000 rows, count1 is not below PageSize, totpg is 1 and the
            ' label reads "1 To 1000".
            If count1 < PageSize Then
                lblrec.Text = "1 To " & count1
            Else
                If pgnum = totpg Then
                    lblrec.Text = ((pgnum - 1) * PageSize) + 1 & " To " & count1
                Else
                    lblrec.Text = ((pgnum - 1) * PageSize) + 1 & " To " & (pgnum) * PageSize
                End If
            End If


        Catch ex As Exception
            ' An error ends the rebuild at that point, and the list keeps whatever rows were added
            ' before it.
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub


    ''' <summary>
    ''' Clicking the column sorted last flips its direction. Clicking any other column sorts it
    ''' ascending. The direction is read back from the ImageKey of the header, so the arrow key
    ''' doubles as the sort state. The comparer receives the column index and the order.
    ''' </summary>
    Private Sub SortRecord(ByVal c As Integer)
        ' Get the new column.
        Dim new_sorting_column As ColumnHeader = lsvsend.Columns(c)

        ' Figure out the new sorting order.
        Dim sort_order As System.Windows.Forms.SortOrder
        ' col is Nothing only before any column has been created. After ReadFolder it is the last
        ' header built, so the Else branch runs.
        If col Is Nothing Then
            ' New column. Sort ascending.
            sort_order = SortOrder.Ascending
        Else
            ' See if this is the same column.
            If new_sorting_column.Equals(col) Then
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
            If Not first Then
                ' Right after a rebuild, col is a header that has just been created with no arrow,
                ' so the clearing is skipped once.
                col.ImageKey = ""
            End If
            first = False
        End If


        ' Display the new sort order.
        col = new_sorting_column
        ' An ascending sort shows the up arrow and a descending sort the down arrow. The next
        ' click on this column compares against the up arrow.
        If sort_order = SortOrder.Ascending Then
            col.ImageKey = "arrow-up.gif"
        Else
            col.ImageKey = "arrow-down.gif"
        End If

        ' Create a comparer.
        lsvsend.ListViewItemSorter = New ListViewComparer(c, sort_order)

        ' Sort.
        lsvsend.Sort()

    End Sub

    Private Sub lsvsend_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lsvsend.ColumnClick
        SortRecord(e.Column)
    End Sub

    Private Sub deletetool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletetool.Click
        DeleteRecords()
    End Sub
    Private Sub DeleteRecords()
        Try
            ' Nothing is deleted unless the user answers Yes.
            If MessageBox.Show("Really  want to Delete Checked Records?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                checkedItems = lsvsend.CheckedItems
                For Each li In checkedItems
                    ' no is an Integer, so the text of the hidden Auto No subitem is converted to
                    ' a number here.
                    no = li.SubItems(1).Text
                    mobile = li.SubItems(2).Text
                    ' OleDb binds ? parameters by position, so the values must be added in the
                    ' order mobileno, autono. The names given to them are not used for matching.
                    com = New OleDbCommand("delete from success where mobileno=? and autono=?", con)
                    com.Parameters.AddWithValue("@mobileno", mobile)
                    com.Parameters.AddWithValue("@autono", no)
                    com.ExecuteNonQuery()
                Next
                ObjMDI.messagelabel.Text = "Checked Records Deleted Successfully."
                ' The list is reloaded so deleted rows disappear. Unchecking chkall afterwards
                ' runs its handler, which unchecks any items still shown.
                ReadFolder()
                chkall.Checked = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub

    Private Sub replytool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles replytool.Click
        count = lsvsend.CheckedItems.Count
        ' Exactly one checked row is needed. Zero or several rows show the message.
        If count <> 1 Then
            MsgBox("Reply Not Allowed on Zero or more then One MobileNo.", , "Invalid Selection")
            Exit Sub
        ElseIf count = 1 Then
            ' The compose form is reused if it is still open. Otherwise a new one is created as a
            ' child of this form's MDI parent.
            If Not IsNothing(ObjCompose) Then
                If Not ObjCompose.IsDisposed Then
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
            mobile = lsvsend.CheckedItems.Item(0).SubItems(2).Text
            ' Only the last 10 characters are kept, so a 12-character number loses its first 2.
            If mobile.Length > 10 Then
                mobile = mobile.Substring(mobile.Length - 10)
            End If
            ObjCompose.txtmobileno.Text = mobile

        End If
    End Sub

    Private Sub forwardtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles forwardtool.Click
        count = lsvsend.CheckedItems.Count
        ' Same check and same handling of the compose form as replytool, but the mobile number
        ' field is emptied instead of filled.
        If count <> 1 Then
            MsgBox("Reply Not Allowed on Zero or more then One MobileNo.", , "Invalid Selection")
            Exit Sub
        ElseIf count = 1 Then
            If Not IsNothing(ObjCompose) Then
                If Not ObjCompose.IsDisposed Then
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

    Private Sub resendtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles resendtool.Click
        Dim checkedItems As ListView.CheckedListViewItemCollection
        Try
            ' The local checkedItems hides the field of the same name.
            checkedItems = lsvsend.CheckedItems
            For Each li In checkedItems
                no = li.SubItems(1).Text
                mobile = li.SubItems(2).Text
                ' Each checked row is read again in full by its autono. The outbox entry is built
                ' from the stored values, not from the list text.
                com = New OleDbCommand("select * from success where autono=" & no, con)
                dr = com.ExecuteReader
                If dr.Read Then
                    ' An outboxNo of -1 means no outbox number has been fetched yet. The first resend
                    ' asks FindNextNo("outbox"), and later ones count up from it for the life of
                    ' the form.
                    If outboxNo = -1 Then
                        outboxNo = FindNextNo("outbox")
                    Else
                        outboxNo = outboxNo + 1
                    End If
                    ' Lets the form repaint and handle input between entries.
                    Application.DoEvents()


                    ' The entry takes the outbox number, the mobile number, the audio path, the
                    ' channel, the priority and the value 1. Once the loop ends, the list is
                    ' reloaded and the checks are cleared.
                    CreateOutBoxEntry(outboxNo, dr("mobileno"), dr("audiopath"), dr("channel"), dr("priority"), 1)
                End If
                dr.Close()
            Next
            ReadFolder()
            chkall.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub


    Private Sub exporttool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exporttool.Click
        Try

            Try
                ' Only an excel process with no window, as an earlier export may leave, is ended.
                For Each p As Process In Process.GetProcessesByName("excel")
                    If p.MainWindowHandle = IntPtr.Zero Then p.Kill()
                Next
            Catch ex As Exception
            End Try

            ' The dialog starts on the desktop with an empty file name.
            SaveFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            SaveFileDialog1.Filter = "Excel,CSV & Text (*.xls;*.xlsx;*.csv;*.txt)|*.xls;*.xlsx;*.csv;*.txt"
            SaveFileDialog1.FileName = ""
            ' The result of the dialog is not checked. A cancelled dialog leaves FileName empty,
            ' so the test below skips the export.
            SaveFileDialog1.ShowDialog()
            str = SaveFileDialog1.FileName
            filename = str
            If str <> "" Then
                Try
                    ' The writer is chosen by the text after the last dot. xls and xlsx go to
                    ' WriteExcel, while txt and csv both go to WriteText with the same comma
                    ' format. A name without a dot is compared in full and normally ends at
                    ' Invalid File Type.
                    If str.Substring(str.LastIndexOf(".") + 1).ToLower = "xls" Or str.Substring(str.LastIndexOf(".") + 1).ToLower = "xlsx" Then
                        WriteExcel()
                        ObjMDI.messagelabel.Text = "Success Calls Exported to Excel File."
                    ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower = "txt" Then
                        WriteText()
                        ObjMDI.messagelabel.Text = "Success Calls Exported to Text File."
                    ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower = "csv" Then
                        WriteText()
                        ObjMDI.messagelabel.Text = "Success Calls Exported to CSV File."
                    Else
                        MsgBox("Invalid File Type", , "Invalid Type")
                    End If

                Catch ex As Exception
                    ' Failures in the writers are reported here, with the full exception text.
                    MsgBox(ex.ToString & vbNewLine & ex.Message)
                End Try
            End If

        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub
    Private Sub WriteText()
        ' Creating the StreamWriter on the path replaces any existing file.
        Dim sw As New IO.StreamWriter(filename)
        ' The header names match the 14 columns of expquery, in the same order.
        sw.WriteLine("Mobile No,Audio Path,Channel,ProcessByChannel,Create Date Time,Priority,Call Date Time,Call Setup Duration,Call Duration,Call Complete,Reason,Detail,MessageID,DTMFEntry")
        com = New OleDbCommand(expquery, con)
        dr = com.ExecuteReader
        Do While dr.Read
            For i = 0 To dr.FieldCount - 1
                If (dr(i).ToString <> Nothing) Then
                    ' a holds up to 16 values, and expquery returns 14. Values are joined with
                    ' commas, each quoted by CsvField when it needs it.
                    a(i) = CsvField(dr(i))
                Else
                    a(i) = ""
                End If
            Next
            ' The fields of the row are joined with commas into one line. Only slots 0 to
            ' FieldCount - 1 are used, and every row overwrites them.
            str = a(0)
            For i = 1 To dr.FieldCount - 1
                str = str & "," & a(i)
            Next
            sw.WriteLine(str)
        Loop
        dr.Close()
        sw.Close()

    End Sub
    Private Sub WriteExcel()
        ' The Excel instance is started before the Try, so the Catch can quit it.
        Dim xl As New Microsoft.Office.Interop.Excel.Application
        Try
            Dim sh As Microsoft.Office.Interop.Excel.Worksheet
            Dim npath, s As String
            ' Removes "\bin\debug" from the startup path, ignoring case, wherever it occurs. A
            ' startup path ending in \bin\Debug therefore resolves to the project folder that
            ' holds Data.
            npath = Replace(Application.StartupPath, "\bin\debug", "", 1, , CompareMethod.Text)
            s = filename.Substring(filename.LastIndexOf(".") + 1)
            s = s.ToLower
            If s = "xlsx" Then
                npath = npath & "\Data\DummySuccess.xlsx"
            Else
                npath = npath & "\Data\DummySuccess.xls"
            End If
            f = New FileInfo(npath)
            ' The template workbook matching the chosen extension is copied over the target file,
            ' overwriting it, and then opened. Row 1 keeps whatever the template holds.
            f.CopyTo(filename, True)
            Dim wb As Microsoft.Office.Interop.Excel.Workbook = xl.Workbooks.Open(filename)
            sh = wb.ActiveSheet
            com = New OleDbCommand(expquery, con)
            dr = com.ExecuteReader
            ' Data starts on row 2, one row per record, so the third record goes to row 4.
            k = 2
            Do While dr.Read
                ' Columns run from A (character code 65) onward. The loop writes fields 0 to 13,
                ' which are columns A to N and match the 14 columns of expquery.
                j = Asc("A")
                i = 0
                Do
                    sh.Range(Chr(j) & k).Value = dr(i)
                    j = j + 1
                    i = i + 1
                Loop Until (i > 13)
                k = k + 1
            Loop
            dr.Close()
            wb.Save()
            wb.Close()
            xl.Quit()
            sh = Nothing : wb = Nothing : xl = Nothing
        Catch ex As Exception
            ' A failed export still closes its reader and the Excel it started.
            If dr IsNot Nothing Then dr.Close()
            ' Quitting Excel here keeps a failed export from leaving its process behind. The
            ' rethrow then reaches the message box in exporttool_Click.
            xl.Quit()
            Throw
        End Try
    End Sub

    Private Sub chkall_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkall.CheckedChanged
        If chkall.Checked = True Then
            For Each li In lsvsend.Items
                li.Checked = True
            Next
        Else
            For Each li In lsvsend.Items
                li.Checked = False
            Next
        End If
    End Sub

    Private Sub lsvsend_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lsvsend.KeyUp
        If e.KeyCode = Keys.Delete Then
            DeleteRecords()
        End If
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub

    Private Sub searchtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles searchtool.Click
        ' The filter fields are reset only when the panel is opened. Clicking again while it is
        ' showing keeps what was typed.
        If Panel1.Visible = False Then
            dtpfrom.Value = Now
            dtpto.Value = Now
            txtdtfrom.Clear()
            txtdtto.Clear()
            txtmobile.Clear()
            cmbaudio.Text = ""
            cmbchannel.Text = ""
            cmbreason.Text = ""
            cmbpriority.Text = ""
            cmbcomplete.Text = ""
            txtmobile.Focus()
            Panel1.Show()
        End If
    End Sub

    Private Sub cmdcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcancel.Click
        ' Returns to the default view of today's rows on page 1. The three strings must stay
        ' identical to those set in Load and canceltool_Click.
        all = False
        search = False
        pgnum = 1
        query = "select top " & PageSize & " * from Success where Format (CallDttm, 'Short Date') ='" & Now.Date & "' order by AutoNo"
        expquery = "select MobileNo,AudioPath,Channel,ProcessByChannel,CreateddtTm,Priority,CallDttm,CallSetupDuration,CallDuration,CallComplete,Reason,Detail,MessageID,DTMFEntry from Success order by AutoNo"
        cntquery = "select count(*) from success where Format (CallDttm, 'Short Date') ='" & Now.Date & "' "
        ReadFolder()
        Panel1.Hide()
    End Sub

    Private Sub canceltool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canceltool.Click
        ' Does the same as cmdcancel_Click for the toolbar button.
        all = False
        search = False
        pgnum = 1
        query = "select top " & PageSize & " * from Success where Format (CallDttm, 'Short Date') ='" & Now.Date & "' order by AutoNo"
        expquery = "select MobileNo,AudioPath,Channel,ProcessByChannel,CreateddtTm,Priority,CallDttm,CallSetupDuration,CallDuration,CallComplete,Reason,Detail,MessageID,DTMFEntry from Success order by AutoNo"
        cntquery = "select count(*) from success where Format (CallDttm, 'Short Date') ='" & Now.Date & "' "
        ReadFolder()
        Panel1.Hide()
    End Sub

    Private Sub cmdreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdreset.Click
        ' Clears the filter inputs without running a query, and the panel stays open.
        dtpfrom.Value = Now
        dtpto.Value = Now
        txtdtfrom.Clear()
        txtdtto.Clear()
        txtmobile.Clear()
        cmbaudio.Text = ""
        cmbchannel.Text = ""
        cmbpriority.Text = ""
        cmbreason.Text = ""
        cmbcomplete.Text = ""
    End Sub

    Private Function SqlText(ByVal s As String) As String
        ' Doubles each single quote so that the typed value stays inside its '...' literal, so a'b
        ' becomes a''b.
        Return s.Replace("'", "''")
    End Function

    Private Sub cmdsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsearch.Click
        ' A date range counts as a condition only when both dates are filled in. With nothing else
        ' filled in, the search is refused.
        If (txtdtfrom.Text = "" Or txtdtto.Text = "") And txtmobile.Text = "" And cmbaudio.Text = "" And cmbpriority.Text = "" And cmbchannel.Text = "" And cmbreason.Text = "" And cmbcomplete.Text = "" Then
            MsgBox("Enter Details for Proper Search.", , "Enter Details")
        ElseIf (txtdtfrom.Text <> "" And Not IsDate(txtdtfrom.Text)) Or (txtdtto.Text <> "" And Not IsDate(txtdtto.Text)) Then
            MsgBox("Enter a valid date.", , "Invalid Date")
        Else
            ' The three strings are built in step: query is the page, cntquery the count and
            ' expquery the export. flag puts " and " before every condition after the first.
            flag = False
            desc1 = False
            expquery = "select MobileNo,AudioPath,Channel,ProcessByChannel,CreateddtTm,Priority,CallDttm,CallSetupDuration,CallDuration,CallComplete,Reason,Detail,MessageID,DTMFEntry from Success where "
            query = "select top " & PageSize & " * from Success where"
            cntquery = "select count(*) from success where"
            ' The date conditions are added to the SQL directly as # literals rather than as
            ' quoted text.
            If (txtdtfrom.Text <> "") And (txtdtto.Text <> "") Then
                ' A date condition is added only when both dates are set. The to-date gets one day
                ' added so calls made during that day still fall before the upper bound. Dates are
                ' written M/d/yyyy, with literal slashes, because Jet reads # literals month first.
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
                ' A partial match, so typed digits can appear anywhere in mobileno.
                expquery = expquery & " mobileno like '%" & SqlText(txtmobile.Text) & "%' "
                query = query & " mobileno like '%" & SqlText(txtmobile.Text) & "%' "
                cntquery = cntquery & " mobileno like '%" & SqlText(txtmobile.Text) & "%' "
                flag = True
            End If
            If cmbaudio.Text <> "" Then
                If flag = True Then
                    query = query & " and "
                    expquery = expquery & " and "
                    cntquery = cntquery & " and "
                End If
                expquery = expquery & " audiopath ='" & SqlText(cmbaudio.Text) & "' "
                query = query & " audiopath ='" & SqlText(cmbaudio.Text) & "' "
                cntquery = cntquery & " audiopath ='" & SqlText(cmbaudio.Text) & "' "
                flag = True
            End If
            If cmbchannel.Text <> "" Then
                If flag = True Then
                    query = query & " and "
                    expquery = expquery & " and "
                    cntquery = cntquery & " and "
                End If
                expquery = expquery & " channel ='" & SqlText(cmbchannel.Text) & "' "
                query = query & " channel ='" & SqlText(cmbchannel.Text) & "' "
                cntquery = cntquery & " channel ='" & SqlText(cmbchannel.Text) & "' "
                flag = True
            End If
            If cmbpriority.Text <> "" Then
                If flag = True Then
                    query = query & " and "
                    expquery = expquery & " and "
                    cntquery = cntquery & " and "
                End If
                ' Val reads the leading number, so "2 high" gives 2 and text with no leading
                ' number gives 0.
                expquery = expquery & " priority =" & Val(cmbpriority.Text) & " "
                query = query & " priority =" & Val(cmbpriority.Text) & " "
                cntquery = cntquery & " priority =" & Val(cmbpriority.Text) & " "
                flag = True
            End If
            If cmbreason.Text <> "" Then
                If flag = True Then
                    query = query & " and "
                    expquery = expquery & " and "
                    cntquery = cntquery & " and "
                End If
                expquery = expquery & " reason ='" & SqlText(cmbreason.Text) & "' "
                query = query & " reason ='" & SqlText(cmbreason.Text) & "' "
                cntquery = cntquery & " reason ='" & SqlText(cmbreason.Text) & "' "
                flag = True
            End If
            If cmbcomplete.Text <> "" Then
                If flag = True Then
                    query = query & " and "
                    expquery = expquery & " and "
                    cntquery = cntquery & " and "
                End If
                ' The comparison yields a Boolean, which is joined into the SQL as True or False.
                ' Only "true", trimmed and in any case, gives True. Anything else, such as "Yes",
                ' gives False.
                expquery = expquery & " callcomplete =" & (cmbcomplete.Text.Trim.ToLower = "true") & " "
                query = query & " callcomplete =" & (cmbcomplete.Text.Trim.ToLower = "true") & " "
                cntquery = cntquery & " callcomplete =" & (cmbcomplete.Text.Trim.ToLower = "true") & " "
                flag = True
            End If
            ' Takes everything after the first "where" in query. For example, " mobileno like
            ' '%98%' " is kept for the paging buttons. It is taken before the order by is
            ' appended, and cntquery never gets one.
            wherepart = query.Substring(query.IndexOf("where") + 5)

            expquery = expquery & " order by AutoNo"
            query = query & " order by AutoNo"
            wherepart1 = " order by autono"
            ' From here the paging buttons rebuild query from wherepart and use the new search
            ' count as totrow.
            search = True
            all = False
            pgnum = 1
            ReadFolder()
            Panel1.Hide()
        End If
    End Sub

    Private Sub alltool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles alltool.Click
        all = True
        search = False
        pgnum = 1
        ' With no TOP clause, the whole table loads at once, and the all flag makes the paging
        ' buttons do nothing.
        query = "select * from Success order by AutoNo"
        expquery = "select MobileNo,AudioPath,Channel,ProcessByChannel,CreateddtTm,Priority,CallDttm,CallSetupDuration,CallDuration,CallComplete,Reason,Detail,MessageID,DTMFEntry from Success order by AutoNo"
        cntquery = "select count(*) from success"
        ReadFolder()
    End Sub
    Private Sub dtpfrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        ' The search reads the text box, not the picker, so a date only counts once the calendar
        ' has been closed on it.
        txtdtfrom.Text = dtpfrom.Text
    End Sub

    Private Sub dtpto_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpto.CloseUp
        txtdtto.Text = dtpto.Text
    End Sub


    Private Sub cmdfirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdfirst.Click
        ' In the all view every row is already loaded, so there is nothing to page.
        If all Then Exit Sub
        pgnum = 1
        If search = False Then
            ' Page query for the default day view. The inner select keeps the last (totrow -
            ' (pgnum-1)*PageSize) rows by autono descending, and the outer select takes the first
            ' PageSize of those in ascending order. With 2500 rows, page 1 keeps all 2500 and
            ' yields rows 1 to 1000. Page 2 keeps 1500 and yields rows 1001 to 2000. Page 3 keeps
            ' 500 and yields those 500.
            query = "select top " & PageSize & " * from [Select top " & ((totrow - (pgnum - 1) * PageSize)) & " * from Success where Format (CallDttm, 'Short Date') ='" & Now.Date & "' order by autono desc; ]. as t1 order by autono"
        Else
            ' For search pages the same trick is used with wherepart and wherepart1 (order by
            ' autono). The [ ... ]. as t1 form is Jet's bracketed derived table. With 1200
            ' matches, page 2 keeps the last 200 by autono and shows them ascending. When desc1 is
            ' True, the inner and outer orders swap.
            If desc1 = False Then
                query = "select top " & PageSize & " * from [Select top " & ((totrow - (pgnum - 1) * PageSize)) & " * from Success where " & wherepart & wherepart1 & " desc; ]. as t1 " & wherepart1
            Else
                query = "select top " & PageSize & " * from [Select top " & ((totrow - (pgnum - 1) * PageSize)) & " * from Success where " & wherepart & wherepart1 & "; ]. as t1 " & wherepart1 & " desc"
            End If
        End If
        ReadFolder()
    End Sub


    Private Sub cmdlast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdlast.Click
        If all Then Exit Sub
        ' The last page keeps only the remainder. With 2500 rows, pgnum becomes 3 and the inner
        ' select takes 500 rows.
        pgnum = totpg
        If search = False Then
            query = "select top " & PageSize & " * from [Select top " & ((totrow - (pgnum - 1) * PageSize)) & " * from Success where Format (CallDttm, 'Short Date') ='" & Now.Date & "' order by autono desc; ]. as t1 order by autono"
        Else
            If desc1 = False Then
                query = "select top " & PageSize & " * from [Select top " & ((totrow - (pgnum - 1) * PageSize)) & " * from Success where " & wherepart & wherepart1 & " desc; ]. as t1 " & wherepart1
            Else
                query = "select top " & PageSize & " * from [Select top " & ((totrow - (pgnum - 1) * PageSize)) & " * from Success where " & wherepart & wherepart1 & "; ]. as t1 " & wherepart1 & " desc"
            End If
        End If
        ReadFolder()
    End Sub

    Private Sub cmdprevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdprevious.Click
        If all Then Exit Sub
        ' On page 1 the number stays at 1, but the query is still rebuilt and rerun.
        If pgnum > 1 Then
            pgnum = pgnum - 1
        End If
        If search = False Then
            query = "select top " & PageSize & " * from [Select top " & ((totrow - (pgnum - 1) * PageSize)) & " * from Success where Format (CallDttm, 'Short Date') ='" & Now.Date & "' order by autono desc; ]. as t1 order by autono"
        Else
            If desc1 = False Then
                query = "select top " & PageSize & " * from [Select top " & ((totrow - (pgnum - 1) * PageSize)) & " * from Success where " & wherepart & wherepart1 & " desc; ]. as t1 " & wherepart1
            Else
                query = "select top " & PageSize & " * from [Select top " & ((totrow - (pgnum - 1) * PageSize)) & " * from Success where " & wherepart & wherepart1 & "; ]. as t1 " & wherepart1 & " desc"
            End If
        End If
        ReadFolder()
    End Sub

    Private Sub cmdnext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdnext.Click
        If all Then Exit Sub
        ' The page number never goes past totpg from the last count. Rows added since that count
        ' shift the page bounds until ReadFolder counts them again.
        If pgnum < totpg Then
            pgnum = pgnum + 1
        End If
        If search = False Then
            query = "select top " & PageSize & " * from [Select top " & ((totrow - (pgnum - 1) * PageSize)) & " * from Success where Format (CallDttm, 'Short Date') ='" & Now.Date & "' order by autono desc; ]. as t1 order by autono"
        Else
            If desc1 = False Then
                query = "select top " & PageSize & " * from [Select top " & ((totrow - (pgnum - 1) * PageSize)) & " * from Success where " & wherepart & wherepart1 & " desc; ]. as t1 " & wherepart1
            Else
                query = "select top " & PageSize & " * from [Select top " & ((totrow - (pgnum - 1) * PageSize)) & " * from Success where " & wherepart & wherepart1 & "; ]. as t1 " & wherepart1 & " desc"
            End If
        End If
        ReadFolder()
    End Sub

    Private Sub closetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closetool1.Click
        ' The toolbar close button does the same as cmdclose.
        cmdclose_Click(sender, e)

    End Sub
End Class
