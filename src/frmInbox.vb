' Lists Inbox call records from an OleDb database in a checkable ListView, 1000 rows to a page,
' and lets the user filter, sort, delete and export them. Three query strings held in fields drive
' the views: query fills the list in ReadFolder, cntquery gives the total behind the record label
' and page count, and expquery feeds WriteText and WriteExcel. Load, the toolbar buttons, the
' search panel and the paging buttons rewrite those strings and the flags all, search and pgnum,
' then call ReadFolder. When search is set, searchvalues holds the values for the ? markers, added
' to each command in the order the markers were built.
Imports System.Data.OleDb
Imports System.IO
Imports Excel = Microsoft.Office.Interop.Excel
Public Class frmInbox
    ''' <summary>
    ''' Rows per page; the TOP clauses, the page count and the record label use it.
    ''' </summary>
    Dim PageSize As Integer = 1000
    Dim str As String
    Dim filename As String
    ''' <summary>
    ''' query fills the list, expquery feeds the export and cntquery counts the current view;
    ''' wherepart holds the search conditions without ORDER BY, and wherepart1 the ORDER BY that the
    ''' paging queries append.
    ''' </summary>
    Dim query, expquery, cntquery, reply, wherepart, wherepart1 As String
    ''' <summary>
    ''' a buffers the formatted fields of one exported row, up to 16; mobile holds the number of the
    ''' record being deleted.
    ''' </summary>
    Dim a(15), mobile As String

    Dim i, j, k, no, count1 As Integer
    ''' <summary>
    ''' Shared by CreateColumn, which leaves it on the last header built, and SortRecord, which
    ''' keeps it on the column last sorted.
    ''' </summary>
    Dim col As ColumnHeader
    Dim li As ListViewItem
    Dim checkedItems As ListView.CheckedListViewItemCollection
    ''' <summary>
    ''' first is set by each reload so the first sort after it does not clear an arrow from a fresh
    ''' header; all turns paging off; search means the queries hold ? markers; flag joins search
    ''' conditions with and.
    ''' </summary>
    Dim first, flag, search, all, desc1 As Boolean
    ''' <summary>
    ''' totrow is the row count of the current view, totpg the page count from it and pgnum the page
    ''' shown, counting from 1.
    ''' </summary>
    Dim totrow, pgnum, totpg As Integer
    ''' <summary>
    ''' Values for the ? markers of a search, in marker order; one list serves all three queries
    ''' because each holds the same conditions.
    ''' </summary>
    Dim searchvalues As New List(Of String)

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Close()
    End Sub

    ''' <summary>
    ''' Maximizes the form and recounts today's records into totrow and totpg; ReadFolder then
    ''' recounts them for the view it loads.
    ''' </summary>
    Private Sub frmInbox_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized
        Me.Width = ScreenW : Me.Height = ScreenH

        ' Now.Date becomes text the way VB converts a date with no time part, and it is matched
        ' against each record's Short Date text, so only records created today are counted.
        com = New OleDbCommand("select count(*) from Inbox where Format (createddttm, 'Short Date') ='" & Now.Date & "'", con)
        totrow = com.ExecuteScalar
        ' Rounds the page count up: 2500 rows give 2 full pages and a remainder, so 3 pages; 2000
        ' rows give exactly 2.
        If totrow Mod PageSize > 0 Then
            totpg = (totrow \ PageSize) + 1
        Else
            totpg = (totrow \ PageSize)
        End If

        ' This runs on every activation, so the combos and the list are refreshed whenever the
        ' form regains focus, on the page it showed.
        FillChannel()
        FillReason()
        ' Mono activates an MDI child before its Load has set the query; Load reads the list then.
        If query <> "" Then ReadFolder()
    End Sub

    ''' <summary>
    ''' Fills the channel combo with Any followed by each distinct channel in Inbox; a stored value
    ''' of Any is skipped so it is not listed twice. The shared reader is closed so dr can serve the
    ''' next command.
    ''' </summary>
    Private Sub FillChannel()
        cmbchannel.Items.Clear() : cmbchannel.Items.Add("Any")
        com = New OleDbCommand("select distinct(channel) from Inbox", con)
        dr = com.ExecuteReader
        While dr.Read
            If dr(0).ToString <> "Any" Then cmbchannel.Items.Add(dr(0))
        End While
        dr.Close()
    End Sub
    ''' <summary>
    ''' Lists each distinct reason; unlike the channel combo it has no Any entry.
    ''' </summary>
    Private Sub FillReason()
        cmbreason.Items.Clear()
        com = New OleDbCommand("select distinct(reason) from Inbox", con)
        dr = com.ExecuteReader
        While dr.Read
            cmbreason.Items.Add(dr(0))
        End While
        dr.Close()
    End Sub

    ''' <summary>
    ''' Sets the default view, page 1 of today's records with the export set to every Inbox row,
    ''' then fills the combos and the list.
    ''' </summary>
    Private Sub frmInbox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Width = ScreenW : Me.Height = ScreenH

        all = False
        pgnum = 1
        query = "select top " & PageSize & " * from Inbox where Format (createddttm, 'Short Date') ='" & Now.Date & "' order by AutoNo"
        expquery = "select MobileNo,AudioPath,Channel,CreateddtTm,CallDuration,CallComplete,Reason,Detail,CallType,DTMFEntry from Inbox order by AutoNo"

        cntquery = "select count(*) from Inbox where Format (createddttm, 'Short Date') ='" & Now.Date & "'"

        FillChannel()
        FillReason()
        ReadFolder()
    End Sub


    ''' <summary>
    ''' Adds a left-aligned header; it also leaves the shared col field on that header, which
    ''' SortRecord reads.
    ''' </summary>
    Private Sub CreateColumn(ByVal s As String, ByVal w As Integer)
        col = New ColumnHeader()
        col.Text = s : col.Width = w : col.TextAlign = HorizontalAlignment.Left
        lsvinbox.Columns.Add(col)
    End Sub

    ''' <summary>
    ''' Rebuilds the list from query, then takes the count from cntquery and derives the page count
    ''' and the record label from it. Columns are recreated on each call, so sort arrows and widths
    ''' reset.
    ''' </summary>
    Private Sub ReadFolder()
        Try
            first = True

            lsvinbox.View = View.Details
            lsvinbox.Clear()
            ' The blank first column shows the checkbox and item text, so the first field read
            ' lands in SubItems(1); the zero-width Auto No column keeps that value hidden, and
            ' DeleteRecords reads it and the mobile number from SubItems(1) and SubItems(2).
            CreateColumn("", 30)
            CreateColumn("Auto No", 0) : CreateColumn("Mobile No", 80) : CreateColumn("AudioPath", 130)
            CreateColumn("Channel", 80) : CreateColumn("CreateDateTime", 95) : CreateColumn("CallDuration", 70)
            CreateColumn("CallComplete", 70) : CreateColumn("Reason", 70) : CreateColumn("Detail", 70) : CreateColumn("CallType", 70) : CreateColumn("DTMFEntry", 70)

            com = New OleDbCommand(query, con)
            ' OleDb binds ? markers by position, not by name, so the values of searchvalues are
            ' added in their list order.
            If search Then
                For Each v As String In searchvalues
                    com.Parameters.AddWithValue("?", v)
                Next
            End If
            dr = com.ExecuteReader
            While dr.Read
                li = New ListViewItem()
                li.Checked = False
                For i = 0 To dr.FieldCount - 1
                    ' Comparing a string with Nothing treats Nothing as empty, so null and empty
                    ' fields both get a single space.
                    If dr(i).ToString <> Nothing Then
                        li.SubItems.Add(dr(i))
                    Else
                        li.SubItems.Add(" ")
                    End If
                Next i
                lsvinbox.Items.Add(li)
            End While
            dr.Close()

            ' The count runs as its own command with the same conditions and values, since query
            ' returns only the current page.
            com1 = New OleDbCommand(cntquery, con)
            If search Then
                For Each v As String In searchvalues
                    com1.Parameters.AddWithValue("?", v)
                Next
            End If
            count1 = com1.ExecuteScalar
            lblcnt.Text = count1 & " Records"

            totrow = count1
            ' In all mode every row is listed and there are no pages.
            If all = True Then
                lblrec.Text = "1 To " & count1
            Else
                If totrow Mod PageSize > 0 Then
                    totpg = (totrow \ PageSize) + 1
                Else
                    totpg = (totrow \ PageSize)
                End If
                ' With 2500 rows, page 1 reads 1 To 1000 and page 3, the last, reads 2001 To 2500.
                ' Exactly 1000 rows make one page, which reads 1 To 1000 through the last-page
                ' branch.
                If count1 < PageSize Then
                    lblrec.Text = "1 To " & count1
                Else
                    If pgnum = totpg Then
                        lblrec.Text = ((pgnum - 1) * PageSize + 1) & " To " & count1
                    Else
                        lblrec.Text = ((pgnum - 1) * PageSize + 1) & " To " & pgnum * PageSize
                    End If
                End If
            End If

        Catch ex As Exception
            ' Errors are shown with their stack trace, and the list keeps whatever rows were added
            ' before the error.
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub
    ''' <summary>
    ''' Sorts the list on column c and toggles direction when the same column is clicked again,
    ''' using the header's ImageKey as the record of its direction, where arrow-up means ascending.
    ''' A different column starts ascending, and the previous column's arrow key is cleared.
    ''' </summary>
    Private Sub SortRecord(ByVal c As Integer)
        Dim sOrder As SortOrder
        Dim new_col As ColumnHeader = lsvinbox.Columns(c)
        If col Is Nothing Then
            sOrder = SortOrder.Ascending
        Else
            If new_col.Equals(col) Then
                If col.ImageKey = "arrow-up.gif" Then
                    sOrder = SortOrder.Descending
                Else
                    sOrder = SortOrder.Ascending
                End If
            Else
                sOrder = SortOrder.Ascending
            End If
            ' Right after a reload, col is the last header CreateColumn built, which has no arrow
            ' to clear; first skips the clearing that once.
            If Not first Then col.ImageKey = ""
            first = False
        End If
        col = new_col
        If sOrder = SortOrder.Ascending Then
            col.ImageKey = "arrow-up.gif"
        Else
            col.ImageKey = "arrow-down.gif"
        End If
        ' A new comparer is built from the column index and order, and Sort applies it.
        lsvinbox.ListViewItemSorter = New ListViewComparer(c, sOrder)
        lsvinbox.Sort()
    End Sub
    Private Sub lsvinbox_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lsvinbox.ColumnClick
        SortRecord(e.Column)
    End Sub

    Private Sub deletetool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deletetool.Click
        DeleteRecords()
    End Sub

    ''' <summary>
    ''' After a Yes, each checked row is deleted by its mobile number and AutoNo, one command per
    ''' row, then the list is reloaded and the select-all box cleared.
    ''' </summary>
    Private Sub DeleteRecords()
        Try
            If MessageBox.Show("Really  want to Delete Checked Records?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                checkedItems = lsvinbox.CheckedItems
                For Each li In checkedItems
                    ' no is an Integer, so the hidden AutoNo text is converted here; a text that
                    ' does not convert raises an error caught below.
                    no = li.SubItems(1).Text
                    mobile = li.SubItems(2).Text
                    com = New OleDbCommand("delete from inbox where mobileno=? and autono=?", con)
                    ' The parameters are positional: mobile fills the first ? and no fills the
                    ' second.
                    com.Parameters.AddWithValue("?", mobile)
                    com.Parameters.AddWithValue("?", no)
                    com.ExecuteNonQuery()
                Next
                ObjMDI.messagelabel.Text = "Checked Records Deleted Successfully."
                ReadFolder()
                ' Unchecking chkall raises its CheckedChanged, which unchecks every item of the
                ' reloaded list.
                chkall.Checked = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Asks for a file and exports according to its extension: xls and xlsx go to WriteExcel, while
    ''' txt and csv both go to WriteText, which writes comma-separated text. A cancelled dialog
    ''' gives an empty name, and nothing is exported.
    ''' </summary>
    Private Sub exporttool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles exporttool.Click
        Try
            Try
                Dim p As Object
                ' Every excel process with no window, as an earlier export may leave, is ended
                ' before export; one the user opened keeps running. Failures here are ignored.
                p = Process.GetProcessesByName("excel")
                For Each p1 As Process In p
                    If p1.MainWindowHandle = IntPtr.Zero Then p1.Kill()
                Next
            Catch ex As Exception
            End Try

            SaveFileDialog1.InitialDirectory = System.Environment.GetFolderPath(System.Environment.SpecialFolder.DesktopDirectory)
            SaveFileDialog1.Filter = "Excel,CSV & Text (*.xls;*.xlsx;*.csv;*.txt)|*.xls;*.xlsx;*.csv;*.txt" : SaveFileDialog1.FileName = ""
            SaveFileDialog1.ShowDialog() : str = SaveFileDialog1.FileName
            filename = str
            If str <> "" Then
                Try
                    ' The extension is the text after the last dot, in lower case; a name with no
                    ' dot is compared whole.
                    If (str.Substring(str.LastIndexOf(".") + 1).ToLower = "xls" Or str.Substring(str.LastIndexOf(".") + 1).ToLower = "xlsx") Then
                        WriteExcel()
                        ObjMDI.messagelabel.Text = "Inbox Exported to Excel File."
                    ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower = "txt" Then
                        WriteText()
                        ObjMDI.messagelabel.Text = "Inbox Exported to Text File."
                    ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower = "csv" Then
                        WriteText()
                        ObjMDI.messagelabel.Text = "Inbox Exported to CSV File."
                    Else
                        MsgBox("Invalid File Type", , "Invalid Type")
                    End If
                Catch exp As Exception
                    MsgBox(exp.ToString & vbNewLine & exp.Message)
                End Try
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & ex.StackTrace, , "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Writes a header line, then one line per row of expquery, joining the ten fields with commas
    ''' in the header's order.
    ''' </summary>
    Private Sub WriteText()
        Dim sw As New StreamWriter(filename)
        sw.WriteLine("Mobile No,Audio Path,Channel,Create Date Time,Call Duration,Call Complete,Reason,Detail,CallType,DTMFEntry")

        ' The export covers every row of the current search, or every Inbox row, in AutoNo
        ' order, whatever the page.
        com = New OleDbCommand(expquery, con)
        If search Then searchvalues.ForEach(Sub(v) com.Parameters.AddWithValue("?", v))
        dr = com.ExecuteReader
        While dr.Read
            For i = 0 To dr.FieldCount - 1
                ' Empty and null fields become empty text; other values go through CsvField.
                If dr(i).ToString <> Nothing Then
                    a(i) = CsvField(dr(i))
                Else
                    a(i) = ""
                End If
            Next i
            ' The line is built from a(0) upward, so a row of ten fields gives nine commas.
            str = a(0)
            For i = 1 To dr.FieldCount - 1
                str = str & "," & a(i)
            Next i
            sw.WriteLine(str)
        End While

        dr.Close() : sw.Close()
    End Sub

    ''' <summary>
    ''' Copies a template workbook to the chosen file, opens it in Excel through Interop, writes
    ''' each row of expquery into it, then saves, closes and quits Excel.
    ''' </summary>
    Private Sub WriteExcel()

        Dim oXL As New Excel.ApplicationClass
        Try
            Dim oWB As Excel.Workbook
            Dim oSheet As Excel.Worksheet

            Dim SrcFile As String
            Dim ext1 As String

            SrcFile = Application.StartupPath
            ' Removing \bin\debug, in any letter case, moves the path to the folder above
            ' bin\debug when the program runs from there; otherwise the startup folder is used.
            ' The template is read from the Data folder below that path.
            SrcFile = Replace(SrcFile, "\bin\debug", "", 1, -1, CompareMethod.Text)
            ext1 = filename.Substring(filename.LastIndexOf(".") + 1).ToLower
            ' The template matches the chosen format, .xlsx for xlsx and .xls otherwise; CopyTo
            ' with True overwrites any file already at the target.
            If ext1 = "xlsx" Then
                SrcFile = SrcFile & "\Data\DummyInbox.xlsx"
            Else
                SrcFile = SrcFile & "\Data\DummyInbox.xls"
            End If
            Dim fileinfo As FileInfo
            fileinfo = New FileInfo(SrcFile)
            fileinfo.CopyTo(filename, True)

            oWB = oXL.Workbooks.Open(filename)
            oSheet = oWB.ActiveSheet

            com = New OleDbCommand(expquery, con)
            If search Then searchvalues.ForEach(Sub(v) com.Parameters.AddWithValue("?", v))
            dr = com.ExecuteReader
            ' Data starts at row 2, leaving row 1 as the template has it.
            k = 2
            While dr.Read
                ' Columns A to J take fields 0 to 9, with j stepping through the letters by
                ' character code, so the third record fills A4 to J4.
                j = Asc("A") : i = 0
                While i <= 9
                    oSheet.Range(Chr(j) & k).Value = dr(i)
                    j = j + 1 : i = i + 1
                End While
                k = k + 1
            End While

            dr.Close()
            oWB.Save() : oWB.Close() : oXL.Quit()

            oSheet = Nothing : oWB = Nothing : oXL = Nothing
        Catch ex As Exception
            ' A failed export still closes its reader and the Excel it started.
            If dr IsNot Nothing Then dr.Close()
            oXL.Quit()
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Checks or unchecks every item currently listed.
    ''' </summary>
    Private Sub chkall_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkall.CheckedChanged
        If chkall.Checked Then
            For Each li In lsvinbox.Items
                li.Checked = True
            Next
        Else
            For Each li In lsvinbox.Items
                li.Checked = False
            Next
        End If
    End Sub

    Private Sub lsvinbox_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles lsvinbox.KeyUp
        ' The Delete key takes the same path as the toolbar button, including the confirmation.
        If e.KeyCode = Keys.Delete Then DeleteRecords()
    End Sub

    Private Sub closetool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles closetool1.Click
        cmdclose_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Lists every Inbox row in one unpaged view; with all set, the paging buttons return at once.
    ''' </summary>
    Private Sub alltool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles alltool.Click
        all = True : search = False : pgnum = 1
        query = "select * from Inbox order by AutoNo"
        expquery = "select MobileNo,AudioPath,Channel,CreateddtTm,CallDuration,CallComplete,Reason,Detail,CallType,DTMFEntry from Inbox order by AutoNo"
        cntquery = "select count(*) from Inbox"
        ReadFolder()
    End Sub

    ''' <summary>
    ''' Clears any search and returns to page 1 of today's records, with the export set to every
    ''' Inbox row.
    ''' </summary>
    Private Sub canceltool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles canceltool.Click
        all = False : search = False : pgnum = 1
        query = "select top " & PageSize & " * from Inbox where Format (createddttm, 'Short Date') ='" & Now.Date & "' order by AutoNo"
        expquery = "select MobileNo,AudioPath,Channel,CreateddtTm,CallDuration,CallComplete,Reason,Detail,CallType,DTMFEntry from Inbox order by AutoNo"

        cntquery = "select count(*) from Inbox where Format (createddttm, 'Short Date') ='" & Now.Date & "'"

        ReadFolder()
    End Sub

    ''' <summary>
    ''' Opens the search panel with cleared fields; if the panel is already showing, its entries are
    ''' kept.
    ''' </summary>
    Private Sub searchtool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles searchtool.Click
        If Panel1.Visible = False Then
            dtpfrom.Value = Now : dtpto.Value = Now
            txtdtfrom.Clear() : txtdtto.Clear()
            txtmobile.Clear() : cmbchannel.Text = "" : cmbreason.Text = ""
            txtdtfrom.Focus()
            Panel1.Show()
        End If
    End Sub

    ''' <summary>
    ''' Makes the same reset as the toolbar cancel, and also hides the search panel.
    ''' </summary>
    Private Sub cmdcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcancel.Click
        all = False : search = False : pgnum = 1
        query = "select top " & PageSize & " * from Inbox where Format (createddttm, 'Short Date') ='" & Now.Date & "' order by AutoNo"
        expquery = "select MobileNo,AudioPath,Channel,CreateddtTm,CallDuration,CallComplete,Reason,Detail,CallType,DTMFEntry from Inbox order by AutoNo"

        cntquery = "select count(*) from Inbox where Format (createddttm, 'Short Date') ='" & Now.Date & "'"

        ReadFolder()
        Panel1.Hide()
    End Sub

    ''' <summary>
    ''' Clears the search fields without running a search, so the current list stays.
    ''' </summary>
    Private Sub cmdreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdreset.Click
        dtpfrom.Value = Now : dtpto.Value = Now
        txtdtfrom.Clear() : txtdtto.Clear()
        txtmobile.Clear() : cmbchannel.Text = "" : cmbreason.Text = ""
        txtdtfrom.Focus()
    End Sub

    ''' <summary>
    ''' Copies the picked date into the text box; the search reads only the text boxes, so a date
    ''' can also be typed.
    ''' </summary>
    Private Sub dtpfrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        txtdtfrom.Text = dtpfrom.Text
    End Sub

    Private Sub dtpto_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpto.CloseUp
        txtdtto.Text = dtpto.Text
    End Sub

    ''' <summary>
    ''' Rebuilds query for page 1 in the nested TOP form; totrow is the count ReadFolder last stored
    ''' for this view.
    ''' </summary>
    Private Sub cmdfirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdfirst.Click
        If all Then Exit Sub
        pgnum = 1
        If search = False Then
            ' Pages are cut with nested TOP queries. The inner query takes the last totrow -
            ' (pgnum-1)*PageSize rows by descending AutoNo, and the outer query keeps the first
            ' PageSize of those in ascending order. With 2500 rows, page 2 takes the top 1500
            ' descending (rows 1001 to 2500) and keeps rows 1001 to 2000; page 3 takes only 500.
            query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Inbox where Format (createddttm, 'Short Date') ='" & Now.Date & "' order by autono desc; ]. as t1 order by autono"
        Else
            ' With desc1 False, as cmdsearch leaves it, the inner query orders the search
            ' conditions by autono descending and the outer by autono ascending. Each ? marker
            ' appears once, in the inner query, so ReadFolder's values still bind in order.
            If desc1 = False Then
                query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Inbox where " & wherepart & wherepart1 & " desc; ]. as t1 " & wherepart1
            Else
                query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Inbox where " & wherepart & wherepart1 & "; ]. as t1 " & wherepart1 & " desc"
            End If
        End If
        ReadFolder()

    End Sub

    Private Sub cmdlast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdlast.Click
        If all Then Exit Sub
        ' The last page takes totrow - (totpg - 1) * PageSize rows: with 2500 rows the inner query
        ' takes 500, and the outer TOP 1000 returns all of them.
        pgnum = totpg
        If search = False Then
            query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Inbox where Format (createddttm, 'Short Date') ='" & Now.Date & "' order by autono desc; ]. as t1 order by autono"
        Else
            If desc1 = False Then
                query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Inbox where " & wherepart & wherepart1 & " desc; ]. as t1 " & wherepart1
            Else
                query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Inbox where " & wherepart & wherepart1 & "; ]. as t1 " & wherepart1 & " desc"
            End If
        End If
        ReadFolder()
    End Sub

    Private Sub cmdprevious_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdprevious.Click
        If all Then Exit Sub
        ' On page 1 the page stays 1, and that page is rebuilt.
        If pgnum > 1 Then
            pgnum = pgnum - 1
            lblrec.Text = ((pgnum - 1) * PageSize + 1) & " To " & pgnum * PageSize
        End If

        If search = False Then
            query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Inbox where Format (createddttm, 'Short Date') ='" & Now.Date & "' order by autono desc; ]. as t1 order by autono"
        Else
            ' Builds the same search paging in full, with wherepart ordered by autono descending
            ' inside and ascending outside.
            query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Inbox where " & wherepart & " order by autono desc; ]. as t1 order by autono"
        End If
        ReadFolder()
    End Sub

    Private Sub cmdnext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdnext.Click
        If all Then Exit Sub
        ' Next on the last page keeps pgnum and reloads that page.
        If pgnum < totpg Then
            pgnum = pgnum + 1
        End If

        If search = False Then
            query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Inbox where Format (createddttm, 'Short Date') ='" & Now.Date & "' order by autono desc; ]. as t1 order by autono"
        Else
            If desc1 = False Then
                query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Inbox where " & wherepart & wherepart1 & " desc; ]. as t1 " & wherepart1
            Else
                query = "select top " & PageSize & " * from [Select top " & totrow - ((pgnum - 1) * PageSize) & " * from Inbox where " & wherepart & wherepart1 & "; ]. as t1 " & wherepart1 & " desc"
            End If
        End If
        ReadFolder()
    End Sub

    ''' <summary>
    ''' Builds the paged, count and export queries from the filled fields, records their values in
    ''' searchvalues, and shows page 1 of the result.
    ''' </summary>
    Private Sub cmdsearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsearch.Click
        ' At least one of the date pair, mobile, audio, channel or reason is needed; a single date
        ' without its partner does not count and is not used as a filter.
        If (txtdtfrom.Text = "" Or txtdtto.Text = "") And txtmobile.Text = "" And cmbaudio.Text = "" And cmbchannel.Text = "" And cmbreason.Text = "" Then
            MsgBox("Enter Details for Proper Search.", , "Enter Details") : Exit Sub
        End If
        ' Any date typed must parse, even when its partner is empty.
        If (txtdtfrom.Text <> "" And Not IsDate(txtdtfrom.Text)) Or (txtdtto.Text <> "" And Not IsDate(txtdtto.Text)) Then
            MsgBox("Enter a valid date.", , "Invalid Date") : Exit Sub
        End If

        ' flag tells each later condition that one is already present and needs and before it.
        flag = False : desc1 = False
        searchvalues.Clear()
        expquery = "select MobileNo,AudioPath,Channel,CreateddtTm,CallDuration,CallComplete,Reason,Detail,CallType,DTMFEntry from Inbox where"
        query = "select top " & PageSize & " * from inbox where"
        cntquery = "select count(*) from Inbox WHERE"

        If Not txtdtfrom.Text = "" And Not txtdtto.Text = "" Then
            ' Jet reads #...# literals as month/day/year, hence the M/d/yyyy format with literal
            ' slashes whatever the culture. The upper bound is the day after To, so calls at any
            ' time on the To date are included. For example, From 6/1/2011 and To 6/3/2011 give
            ' between #6/1/2011# and #6/4/2011#. Both dates were checked above.
            expquery = expquery & " CreateddtTm between #" & Format(CDate(txtdtfrom.Text), "M\/d\/yyyy") & "# and  #" & Format(DateAdd(DateInterval.Day, 1, CDate(txtdtto.Text)), "M\/d\/yyyy") & "# "
            query = query & " CreateddtTm between #" & Format(CDate(txtdtfrom.Text), "M\/d\/yyyy") & "# and  #" & Format(DateAdd(DateInterval.Day, 1, CDate(txtdtto.Text)), "M\/d\/yyyy") & "# "
            cntquery = cntquery & " CreateddtTm between #" & Format(CDate(txtdtfrom.Text), "M\/d\/yyyy") & "# and  #" & Format(DateAdd(DateInterval.Day, 1, CDate(txtdtto.Text)), "M\/d\/yyyy") & "# "
            flag = True
        End If
        If Not txtmobile.Text = "" Then
            If flag = True Then
                query = query & " and " : expquery = expquery & " and " : cntquery = cntquery & " and "
            End If
            expquery = expquery & " mobileno like ? "
            query = query & " mobileno like ? "
            cntquery = cntquery & " mobileno like ? "
            ' Wildcards on both sides match the text anywhere in the number: 98 becomes %98%.
            searchvalues.Add("%" & txtmobile.Text & "%")
            flag = True
        End If
        If Not cmbchannel.Text = "" Then
            If flag = True Then
                query = query & " and " : expquery = expquery & " and " : cntquery = cntquery & " and "
            End If
            expquery = expquery & " channel =? "
            query = query & " channel =? "
            cntquery = cntquery & " channel =? "
            searchvalues.Add(cmbchannel.Text)
            flag = True
        End If
        ' Conditions, and so values, are added in the order mobile, channel, audio, reason;
        ' searchvalues must follow the order of the markers.
        If Not cmbaudio.Text = "" Then
            If flag = True Then
                query = query & " and " : expquery = expquery & " and " : cntquery = cntquery & " and "
            End If
            expquery = expquery & " audiopath =? "
            query = query & " audiopath =? "
            cntquery = cntquery & " audiopath =? "
            searchvalues.Add(cmbaudio.Text)
            flag = True
        End If
        If Not cmbreason.Text = "" Then
            If flag = True Then
                query = query & " and " : expquery = expquery & " and " : cntquery = cntquery & " and "
            End If
            expquery = expquery & " reason =? "
            query = query & " reason =? "
            cntquery = cntquery & " reason =? "
            searchvalues.Add(cmbreason.Text)
            flag = True
        End If
        ' wherepart is cut before ORDER BY is added so the paging queries can reuse it: for a
        ' query ending in "inbox where mobileno like ? " it is " mobileno like ? ". IndexOf looks
        ' for a lower-case where, which is how query spells it.
        wherepart = query.Substring(query.IndexOf("where") + 5)
        expquery = expquery & " order by AutoNo"
        query = query & " order by AutoNo"
        wherepart1 = " order by autono"
        ' search is set before ReadFolder so it binds searchvalues to the new queries.
        search = True
        all = False
        pgnum = 1
        ReadFolder() : Panel1.Hide()
    End Sub
End Class
