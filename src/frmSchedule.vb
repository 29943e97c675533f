' Shows the rows of the Schedule table in a list view with checkboxes, and lets the user delete,
' pause, resume or export them. ReadFolder rebuilds the columns and items from a fresh query. It
' runs on load, on every activation and after each change, so the list and the MDI schedule button
' caption follow the table. The actions read the checked rows by subitem position and send
' parameterised OleDb commands on the shared connection. Export writes either comma-separated text
' or a filled copy of a template workbook. Sorting reuses the col field that CreateColumn also
' writes.
Imports System.Data.OleDb
Imports System.Threading.Thread
Imports Microsoft.Office
Imports Microsoft.Office.Interop
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.IO

Public Class frmSchedule
    Dim str, filename As String
    ''' <summary>
    ''' a holds one exported row, indices 0 to 6 for the seven selected columns; mobile, strdt and
    ''' strtime carry a checked row's key values into the commands.
    ''' </summary>
    Dim a(6), mobile, strdt, strtime As String
    Dim f As FileInfo
    Dim i, j, k, count As Integer
    ''' <summary>
    ''' col is shared: CreateColumn leaves it on the last column added, and SortRecord then keeps it
    ''' as the column that shows the sort arrow.
    ''' </summary>
    Dim col As ColumnHeader
    Dim li As ListViewItem
    Dim checkedItems As ListView.CheckedListViewItemCollection
    Dim first As Boolean  ' First time through?
    ''' <summary>
    ''' Maximizes the form and queries again on every activation, so coming back to the form
    ''' refreshes both the list and the count.
    ''' </summary>
    Private Sub frmSchedule_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized
        ReadFolder()
    End Sub

    Private Sub frmSchedule_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ReadFolder()
    End Sub
    ''' <summary>
    ''' Leaves col pointing at the new column, which SortRecord reads later.
    ''' </summary>
    Private Sub CreateColumn(ByVal s As String, ByVal w As Integer)
        col = New ColumnHeader
        col.Text = s
        col.Width = w
        col.TextAlign = HorizontalAlignment.Left
        lsvschedule.Columns.Add(col)

    End Sub
    ''' <summary>
    ''' Clears items and columns together and rebuilds both, then loads every Schedule row in autono
    ''' order; on failure a message box shows the error, and the rows added so far stay in the list.
    ''' </summary>
    Private Sub ReadFolder()
        Try
            first = True
            lsvschedule.View = View.Details
            lsvschedule.Clear()
            ' The blank 30-pixel first column holds the checkbox; Auto No has width 0, so the key
            ' is loaded but hidden.
            CreateColumn("", 30)
            CreateColumn("Auto No", 0)
            CreateColumn("Mobile No", 100)
            CreateColumn("AudioPath", 200)
            CreateColumn("Channel", 80)
            CreateColumn("Priority", 70)
            CreateColumn("Schedule Date", 115)
            CreateColumn("Schedule Time", 115)
            CreateColumn("Status", 100)
            com = New OleDbCommand("select * from Schedule order by autono", con)
            dr = com.ExecuteReader
            While dr.Read

                ' A new item already has one empty subitem at index 0, so field i lands at subitem
                ' i+1; the actions take subitem 1 as the key and 2, 6 and 7 as mobile, date and
                ' time, which relies on the table's column order matching the headers.
                li = New ListViewItem
                li.Checked = False
                For i = 0 To dr.FieldCount - 1
                    ' A string compared with Nothing treats Nothing as empty, so null and empty
                    ' fields get a single space as placeholder.
                    If dr(i).ToString <> Nothing Then
                        li.SubItems.Add(dr(i))
                    Else
                        li.SubItems.Add(" ")
                    End If
                Next
                lsvschedule.Items.Add(li)
            End While
            dr.Close()
            ' The count goes into the schedule button caption, e.g. 12 rows gives "Schedule (12)";
            ' with no rows the plain caption comes back.
            count = lsvschedule.Items.Count
            If count <> 0 Then

                ObjMDI.cmdschedule.Text = "Schedule (" & count & ")"
            Else

                ObjMDI.cmdschedule.Text = "Schedule"
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub
    Private Sub SortRecord(ByVal column_number As Integer)
        ' Get the new sort column.
        Dim new_sort_col As ColumnHeader = _
            lsvschedule.Columns(column_number)

        ' Figure out the new sorting order.
        Dim sort_order As System.Windows.Forms.SortOrder
        ' After ReadFolder, col is the Status column rather than Nothing, so the first click takes
        ' the Else branch; because first is still True, that click does not clear Status's
        ' ImageKey.
        If col Is Nothing Then
            ' New sort column. Sort ascending.
            sort_order = SortOrder.Ascending
        Else
            ' See if this is the same column.
            If new_sort_col.Equals(col) Then
                ' Same column. Switch the sort order.
                If col.ImageKey = "arrow-up.gif" Then
                    ' Example: clicking Priority twice sorts ascending and then descending,
                    ' because the second click finds arrow-up on the same column.
                    sort_order = SortOrder.Descending
                Else
                    sort_order = SortOrder.Ascending
                End If
            Else
                ' New sort column. Sort ascending.
                sort_order = SortOrder.Ascending
            End If

            ' Remove the old sort indicator.

            If Not first Then col.ImageKey = ""
            first = False
        End If

        ' Display the new sort order.
        col = new_sort_col
        If sort_order = SortOrder.Ascending Then
            col.ImageKey = "arrow-up.gif"
        Else
            col.ImageKey = "arrow-down.gif"
        End If

        ' Create a comparer.
        lsvschedule.ListViewItemSorter = New ListViewComparer(column_number, sort_order)

        ' Sort.
        lsvschedule.Sort()
    End Sub

    Private Sub lsvschedule_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lsvschedule.ColumnClick
        ' Sort according to this column.
        SortRecord(e.Column)

    End Sub

    Private Sub deletetool_Click(sender As Object, e As EventArgs) Handles deletetool.Click
        DeleteRecords()
    End Sub
    ''' <summary>
    ''' Asks once, then deletes each checked row matched by both mobile number and autono.
    ''' </summary>
    Private Sub DeleteRecords()
        Try
            If MessageBox.Show("Really  want to Delete Checked Records?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                Dim autono As String
                checkedItems = lsvschedule.CheckedItems
                For Each li In checkedItems
                    autono = li.SubItems(1).Text
                    mobile = li.SubItems(2).Text
                    ' OleDb binds the ? placeholders by the order in which parameters are added,
                    ' not by their names, so mobileno must be added before autono.
                    com = New OleDbCommand("delete from schedule where mobileno=? and autono=? ", con)
                    com.Parameters.AddWithValue("@mobileno", mobile)
                    ' CInt throws on a non-numeric key, which the catch reports; rows deleted
                    ' before that point stay deleted.
                    com.Parameters.AddWithValue("@autono", CInt(autono))
                    com.ExecuteNonQuery()
                Next
                ObjMDI.messagelabel.Text = "Checked Records Deleted Successfully."
                ' The reload clears every tick, and unticking chkall keeps the box in step with
                ' the items.
                ReadFolder()
                chkall.Checked = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, MsgBoxStyle.OkOnly, "Error")

        End Try
    End Sub

    ''' <summary>
    ''' For each checked row, reads its current status by mobile, date and time, and sets it to
    ''' Pause only when it is UnProcessed; rows with any other status are left alone.
    ''' </summary>
    Private Sub pausetool_Click(sender As Object, e As EventArgs) Handles pausetool.Click
        Try
            For Each li In lsvschedule.CheckedItems
                mobile = li.SubItems(2).Text
                strdt = li.SubItems(6).Text
                strtime = li.SubItems(7).Text
                com1 = New OleDbCommand("select status from schedule where mobileno=? and scheduledate like ? and scheduletime like ? ", con)
                com1.Parameters.AddWithValue("@mobileno", mobile)
                ' The list holds date and time as text, so CDate turns them back into Date
                ' parameters; text that CDate cannot parse throws and stops the loop.
                com1.Parameters.Add("@scheduledate", OleDbType.Date).Value = CDate(strdt)
                com1.Parameters.Add("@scheduletime", OleDbType.Date).Value = CDate(strtime)
                dr1 = com1.ExecuteReader
                dr1.Read()
                If dr1("status") = "UnProcessed" Then
                    com = New OleDbCommand("update schedule set status='Pause' where mobileno=? and scheduledate like ? and scheduletime like ? ", con)
                    com.Parameters.AddWithValue("@mobileno", mobile)
                    com.Parameters.Add("@scheduledate", OleDbType.Date).Value = CDate(strdt)
                    com.Parameters.Add("@scheduletime", OleDbType.Date).Value = CDate(strtime)
                    com.ExecuteNonQuery()
                End If
                ' Closed before the next row because the next command runs on the same connection.
                dr1.Close()
            Next
            ReadFolder()
            chkall.Checked = False
        Catch ex As Exception
            ' The reader is closed so that later commands on the connection still run.
            If dr1 IsNot Nothing Then dr1.Close()
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub


    ''' <summary>
    ''' Does the reverse of pausing: only rows whose status is Pause go back to UnProcessed.
    ''' </summary>
    Private Sub resumetool_Click(sender As Object, e As EventArgs) Handles resumetool.Click
        Try
            For Each li In lsvschedule.CheckedItems
                mobile = li.SubItems(2).Text
                strdt = li.SubItems(6).Text
                strtime = li.SubItems(7).Text
                com1 = New OleDbCommand("select status from schedule where mobileno=? and scheduledate like ? and scheduletime like ? ", con)
                com1.Parameters.AddWithValue("@mobileno", mobile)
                com1.Parameters.Add("@scheduledate", OleDbType.Date).Value = CDate(strdt)
                com1.Parameters.Add("@scheduletime", OleDbType.Date).Value = CDate(strtime)
                dr1 = com1.ExecuteReader
                dr1.Read()
                If dr1("status") = "Pause" Then
                    com = New OleDbCommand("update schedule set status='UnProcessed' where mobileno=? and scheduledate like ? and scheduletime like ? ", con)
                    com.Parameters.AddWithValue("@mobileno", mobile)
                    com.Parameters.Add("@scheduledate", OleDbType.Date).Value = CDate(strdt)
                    com.Parameters.Add("@scheduletime", OleDbType.Date).Value = CDate(strtime)
                    com.ExecuteNonQuery()
                End If
                dr1.Close()
            Next
            ReadFolder()
            chkall.Checked = False
        Catch ex As Exception
            ' The reader is closed so that later commands on the connection still run.
            If dr1 IsNot Nothing Then dr1.Close()
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Picks the writer from the text after the last dot: xls and xlsx go to Excel, while txt and
    ''' csv both get the same comma-separated text. Cancelling leaves FileName empty, so nothing is
    ''' written.
    ''' </summary>
    Private Sub exporttool_Click(sender As Object, e As EventArgs) Handles exporttool.Click
        Try
            SaveFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            SaveFileDialog1.Filter = "Excel,CSV & Text (*.xls;*.xlsx;*.csv;*.txt)|*.xls;*.xlsx;*.csv;*.txt"
            SaveFileDialog1.FileName = ""
            SaveFileDialog1.ShowDialog()
            str = SaveFileDialog1.FileName
            filename = str
            If str <> "" Then
                Try
                    ' Example: for D:\out\calls.XLSX the text after the last dot lowercases to
                    ' xlsx. For a name with no dot, LastIndexOf gives -1, so the whole name is
                    ' compared and usually ends as an invalid type.
                    If str.Substring(str.LastIndexOf(".") + 1).ToLower = "xls" Or str.Substring(str.LastIndexOf(".") + 1).ToLower = "xlsx" Then
                        WriteExcel()
                        ObjMDI.messagelabel.Text = "Scheduled Calls Details Exported to Excel File."
                    ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower = "txt" Then
                        WriteText()
                        ObjMDI.messagelabel.Text = "Scheduled Calls Details Exported to Text File."
                    ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower = "csv" Then
                        WriteText()
                        ObjMDI.messagelabel.Text = "Scheduled Calls Details Exported to CSV File."
                    Else
                        MsgBox("Invalid File Type", , "Invalid Type")
                    End If
                Catch ex As Exception
                    MsgBox(ex.ToString & vbCrLf & ex.Message)
                End Try
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Writes a header line and then one line per row, with the seven fields joined by commas; each
    ''' value passes through CsvField, and null or empty fields become empty.
    ''' </summary>
    Private Sub WriteText()
        Dim sw As StreamWriter
        ' The StreamWriter replaces any existing file of that name.
        sw = New StreamWriter(filename)
        sw.WriteLine("Mobile No,AudioPath,Channel,Priority,Schedule Date,Schedule Time,Status")
        com = New OleDbCommand("select MobileNo,AudioPath,Channel,Priority,ScheduleDate,ScheduleTime,Status from schedule order by autono", con)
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
    ''' Copies a blank template workbook that matches the chosen extension over the target, then
    ''' fills it through Excel automation.
    ''' </summary>
    Private Sub WriteExcel()
        Dim ObjExcel As New Excel.Application
        Try
            Dim objBook As Excel.Workbook
            Dim objsheet As Excel.Worksheet
            ' Removing \bin\debug lets the Data folder be found beside the project when the
            ' program runs from the debug output; elsewhere the startup path stays as it is.
            Dim str As String = Replace(Application.StartupPath, "\bin\debug", "")
            Dim extension As String

            extension = filename.Substring(filename.LastIndexOf(".") + 1).ToLower
            If extension = "xlsx" Then
                str = str & "\Data\DummySchedule.xlsx"
            Else
                str = str & "\Data\DummySchedule.xls"
            End If
            Dim f As FileInfo
            f = New FileInfo(str)
            ' Passing True overwrites an existing file at the chosen path.
            f.CopyTo(filename, True)
            objBook = ObjExcel.Workbooks.Open(filename)
            objsheet = objBook.ActiveSheet
            com = New OleDbCommand("select MobileNo,AudioPath,Channel,Priority,ScheduleDate,ScheduleTime,Status from schedule order by autono", con)
            dr = com.ExecuteReader
            ' Rows start at 2 so the template's first row stays as it is; columns run from A to G
            ' for the seven fields, e.g. the third record fills A4 to G4.
            k = 2
            While dr.Read
                j = Asc("A")
                i = 0
                Do
                    objsheet.Range(Chr(j) & k).Value = dr(i)
                    j += 1
                    i += 1
                Loop Until i = 7
                k += 1
            End While
            dr.Close()
            objBook.Save()
            objBook.Close()
            ObjExcel.Quit()
            objsheet = Nothing
            objBook = Nothing
            ObjExcel = Nothing
        Catch ex As Exception
            ' A failed export still closes its reader and the Excel it started.
            If dr IsNot Nothing Then dr.Close()
            ' After cleanup, Throw passes the error to the inner handler in exporttool_Click,
            ' which shows it.
            ObjExcel.Quit()
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Ticks or unticks every item to match the box.
    ''' </summary>
    Private Sub chkall_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkall.CheckedChanged
        If chkall.Checked = True Then
            For Each li In lsvschedule.Items
                li.Checked = True
            Next
        Else
            For Each li In lsvschedule.Items
                li.Checked = False
            Next
        End If
    End Sub

    ''' <summary>
    ''' The Delete key on the list runs the same confirmed deletion as the toolbar button.
    ''' </summary>
    Private Sub lsvschedule_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lsvschedule.KeyUp
        If e.KeyCode = Keys.Delete Then
            DeleteRecords()
        End If
    End Sub

    ''' <summary>
    ''' Removes every row whose status is Processed, whether it is checked or not.
    ''' </summary>
    Private Sub deleteprocesstool_Click(sender As Object, e As EventArgs) Handles deleteprocesstool.Click
        Try
            If MessageBox.Show("Really  want to Delete Processed Calls?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                com = New OleDbCommand("delete from schedule where status='Processed' ", con)
                com.ExecuteNonQuery()
                ObjMDI.messagelabel.Text = "Processed Calls Deleted Successfully."
                ReadFolder()
                chkall.Checked = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, MsgBoxStyle.OkOnly, "Error")

        End Try
    End Sub

    Private Sub cmdclose_Click(sender As Object, e As EventArgs) Handles cmdclose.Click
        Close()
    End Sub
End Class
