' Manages contact groups in a Windows form. It lists the groups from groupmaster, shows the active
' contacts of the selected group, and adds or deletes groups. It also imports contacts into the
' selected group from a text, CSV or Excel file, and exports that group's contacts to one. The
' toolbar has two modes, browse and edit, and the list's selection handler reads the save button's
' Enabled state as the mode flag. The import and export handlers store the chosen group and file
' name in form fields, and the read and write helpers depend on those being set first.
Imports Microsoft.Office.Interop

Public Class frmGroup
    ''' <summary>
    ''' Form-level working fields shared by several methods. i is reused as a loop counter in
    ''' FillList, ReadExcel and WriteText, so none of these may be called from inside another's
    ''' loop.
    ''' </summary>
    Dim i, j, k, count, rec As Integer
    Dim col As ColumnHeader
    Dim li As ListViewItem
    Dim exist As Boolean
    ''' <summary>
    ''' gr holds the group whose contacts are being listed or recounted. group is set by the import
    ''' and export handlers and read by the four read and write helpers.
    ''' </summary>
    Dim gr, group, query As String
    ''' <summary>
    ''' Holds one row's fields during Excel import and text export, using indexes 0 to 2. ReadText
    ''' declares its own local a, which hides this one.
    ''' </summary>
    Dim a(10) As String
    ''' <summary>
    ''' Set from the file dialog before any read or write helper runs, because those helpers open
    ''' this path.
    ''' </summary>
    Dim str, filename As String

    ''' <summary>
    ''' Browse mode: add and delete are on, save and cancel are off. The selection handler treats
    ''' savetool1.Enabled = False as meaning browse mode.
    ''' </summary>
    Private Sub EnableButton()
        addtool1.Enabled = True
        savetool1.Enabled = False
        deletetool1.Enabled = True
        canceltool1.Enabled = False
    End Sub

    ''' <summary>
    ''' Edit mode, entered from the add button. It lasts until a save succeeds, cancel is pressed,
    ''' or the form refreshes.
    ''' </summary>
    Private Sub DisableButton()
        addtool1.Enabled = False
        savetool1.Enabled = True
        deletetool1.Enabled = False
        canceltool1.Enabled = True
    End Sub

    Private Sub EnableText()
        txtgroup.Enabled = True
    End Sub

    Private Sub DisableText()
        txtgroup.Enabled = False
    End Sub

    Private Sub ClearFields()
        txtgroup.Clear()
    End Sub

    ''' <summary>
    ''' Returns the form to browse mode with an empty, disabled text box and reloads the group list.
    ''' It runs on load, on every activation, and after import and export.
    ''' </summary>
    Public Sub RefreshForm()

        Try
            EnableButton()
            DisableText()
            ClearFields()
            FillList(lsvgroup, "select * from groupmaster order by groupname")
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try

    End Sub

    Private Sub FillList(ByVal lsv As ListView, ByVal query As String, Optional ByVal groupName As String = Nothing)

        Try
            lsv.View = View.Details
            lsv.Clear()

            com = New OleDb.OleDbCommand(query, con)
            If groupName IsNot Nothing Then
                com.Parameters.AddWithValue("@groupname", groupName)
            End If
            dr = com.ExecuteReader

            For i = 0 To dr.FieldCount - 1
                col = New ColumnHeader
                col.Text = dr.GetName(i)
                col.Width = 200
                col.TextAlign = HorizontalAlignment.Left
                lsv.Columns.Add(col)
            Next
            While dr.Read
                li = New ListViewItem
                ' The first field becomes the item text and the remaining fields become subitems
                ' in column order, so they line up under the headers. Blank or null values are
                ' shown as a single space.
                li.Text = dr.Item(0)
                For i = 1 To dr.FieldCount - 1
                    If dr.Item(i).ToString <> vbNullString Then
                        li.SubItems.Add(dr.Item(i))
                    Else
                        li.SubItems.Add(" ")
                    End If
                Next
                lsv.Items.Add(li)
            End While
            dr.Close()
            ' For the group list, the count is shown on the main window's group button, so 4
            ' groups gives "Groups (4)". Comparing an Integer with Nothing compares it with 0.
            ' Selecting the first item raises SelectedIndexChanged, which loads that group's
            ' contacts.
            If lsv Is lsvgroup Then
                count = lsvgroup.Items.Count
                If count <> Nothing Then
                    ObjMDI.cmdgroup.Text = "Groups" & " (" & count & ")"
                    lsvgroup.Items(0).Selected = True
                Else
                    ObjMDI.cmdgroup.Text = "Groups"
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Skipped in edit mode so that a click on the list does not overwrite a name being typed.
    ''' Otherwise it copies the selected group into the text box, which delete uses as its key, and
    ''' lists that group's active contacts.
    ''' </summary>
    Private Sub lsvgroup_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lsvgroup.SelectedIndexChanged
        If savetool1.Enabled = False Then
            If lsvgroup.SelectedItems.Count <> Nothing Then
                gr = lsvgroup.SelectedItems(0).Text
                txtgroup.Text = lsvgroup.SelectedItems(0).Text
                query = "select FirstName,LastName,MobileNo from contactmaster where groupname=? and active=True order by firstname "
                FillList(lsvcontact, query, gr)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on every activation, so coming back to this form rereads the groups and discards an add
    ''' in progress.
    ''' </summary>
    Private Sub frmGroup_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized
        RefreshForm()
    End Sub

    Private Sub frmGroup_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        RefreshForm()
    End Sub

    ''' <summary>
    ''' Sets exist to True when a group with the typed name is found and leaves it unchanged
    ''' otherwise, so the caller must reset it to False first.
    ''' </summary>
    Private Sub CheckAlready()
        com = New OleDb.OleDbCommand("select * from groupmaster where groupname=? ", con)
        com.Parameters.AddWithValue("@groupname", txtgroup.Text)
        dr = com.ExecuteReader
        If dr.Read Then
            MsgBox("Group already Exist.", MsgBoxStyle.OkOnly, "Exist")
            exist = True
        End If
        dr.Close()
    End Sub

    ''' <summary>
    ''' Converts the name to proper case, so "close friends" becomes "Close Friends".
    ''' </summary>
    Private Sub txtgroup_Validated(sender As Object, e As System.EventArgs) Handles txtgroup.Validated
        txtgroup.Text = StrConv(txtgroup.Text, VbStrConv.ProperCase)
    End Sub

    Private Sub addtool1_Click(sender As System.Object, e As System.EventArgs) Handles addtool1.Click
        EnableText()
        DisableButton()
        ClearFields()
        txtgroup.Focus()
    End Sub

    ''' <summary>
    ''' Rejects an empty name and then a duplicate; either case keeps edit mode and returns focus to
    ''' the box. A new group is inserted with a contact count of 0, and this form recalculates that
    ''' count after an import.
    ''' </summary>
    Private Sub savetool1_Click(sender As System.Object, e As System.EventArgs) Handles savetool1.Click
        Try
            If txtgroup.Text = "" Then
                MsgBox("Please Enter Group Name.", MsgBoxStyle.Information, "Cann't Empty")
                txtgroup.Focus()
                Exit Sub
            End If
            exist = False
            CheckAlready()
            If exist = False Then
                com = New OleDb.OleDbCommand("insert into groupmaster values(?,0)", con)
                com.Parameters.AddWithValue("@groupname", txtgroup.Text)
                com.ExecuteNonQuery()
            Else
                txtgroup.Focus()
                Exit Sub
            End If
            ClearFields()
            EnableButton()
            DisableText()
            FillList(lsvgroup, "select * from groupmaster order by groupname")
            ToolStrip1.Focus()

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the group named in the text box, then blanks groupname on its contacts instead of
    ''' removing them, so they stay in contactmaster with no group. Nothing happens when the box is
    ''' empty or the user answers No.
    ''' </summary>
    Private Sub deletetool1_Click(sender As System.Object, e As System.EventArgs) Handles deletetool1.Click
        Try
            If txtgroup.Text <> "" Then
                If MessageBox.Show("Really  want to Delete This Record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                    com = New OleDb.OleDbCommand("delete from groupmaster where groupname=?  ", con)
                    com.Parameters.AddWithValue("@groupname", txtgroup.Text)
                    com.ExecuteNonQuery()
                    com = New OleDb.OleDbCommand("update contactmaster set groupname='' where groupname=? ", con)
                    com.Parameters.AddWithValue("@groupname", txtgroup.Text)
                    com.ExecuteNonQuery()
                    FillList(lsvgroup, "select * from groupmaster order by groupname")
                    ClearFields()
                    ObjMDI.messagelabel.Text = "Record Deleted Successfully."
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & ex.StackTrace, MsgBoxStyle.OkOnly, "Error")
        End Try
    End Sub

    Private Sub canceltool1_Click(sender As System.Object, e As System.EventArgs) Handles canceltool1.Click
        ClearFields()
        DisableText()
        EnableButton()
        Label1.Focus()
    End Sub

    ''' <summary>
    ''' Requires exactly one selected group, which is captured in group before the dialog so the
    ''' read helpers insert into it. The extension is the text after the last dot, lower-cased, so
    ''' "List.XLSX" gives "xlsx". Both .txt and .csv go through ReadText.
    ''' </summary>
    Private Sub cmdimport_Click(sender As System.Object, e As System.EventArgs) Handles cmdimport.Click

        If lsvgroup.SelectedItems.Count = 1 Then
            group = lsvgroup.SelectedItems(0).Text
            OpenFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            OpenFileDialog1.Filter = "Excel,CSV & Text (*.xls;*.xlsx;*.csv;*.txt)|*.xls;*.xlsx;*.csv;*.txt"
            ' Clearing the name first means a cancelled dialog leaves FileName empty, and the
            ' empty check below then skips the import.
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.ShowDialog()
            str = OpenFileDialog1.FileName
            filename = str
            If str <> "" Then
                Try
                    If (str.Substring(str.LastIndexOf(".") + 1).ToLower() = "xls") Or (str.Substring(str.LastIndexOf(".") + 1).ToLower() = "xlsx") Then
                        ReadExcel()
                        ObjMDI.messagelabel.Text = "Contacts Imported from Excel File of Selected Group."              'Excel File
                    ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower() = "txt" Then
                        ReadText()
                        ObjMDI.messagelabel.Text = "Contacts Imported from Text File of Selected Group."
                    ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower() = "csv" Then
                        ReadText()
                        ObjMDI.messagelabel.Text = "Contacts Imported from CSV File of Selected Group."
                    Else
                        MsgBox("Invalid File Type", MsgBoxStyle.OkOnly, "Invalid Type")
                    End If

                    ' After any attempt, including an invalid file type, every group's noofcontact
                    ' is reset to its count of active contacts. The groups are read through com1
                    ' and dr1, and the per-group count and update use com2.
                    com1 = New OleDb.OleDbCommand("select * from groupmaster", con)
                    dr1 = com1.ExecuteReader
                    While dr1.Read
                        gr = dr1("groupname")
                        com2 = New OleDb.OleDbCommand("select count(*) from contactmaster where groupname=? and active=True", con)
                        com2.Parameters.AddWithValue("@groupname", gr)
                        rec = com2.ExecuteScalar
                        ' Val turns the scalar count into a number, which is written into the
                        ' statement text; the group name is still bound to the placeholder.
                        com2 = New OleDb.OleDbCommand("update groupmaster set noofcontact='" & Val(rec) & "' where groupname=? ", con)
                        com2.Parameters.AddWithValue("@groupname", gr)
                        com2.ExecuteNonQuery()
                    End While
                    dr1.Close()
                    RefreshForm()
                Catch ex As Exception
                    MsgBox(ex.ToString() & vbCrLf & ex.Message)
                End Try

            End If
        Else
            MsgBox("Please Select Group,then Import Contacts of that group.", , "Select Group")
        End If

    End Sub

    ''' <summary>
    ''' Reads the file named in filename and skips its first line as a header. It then inserts one
    ''' active contact into group for each remaining line. The Finally block closes the file even
    ''' when an insert throws.
    ''' </summary>
    Private Sub ReadText()
        Dim sr As New System.IO.StreamReader(filename)
        Try
            sr.ReadLine()
            While Not sr.EndOfStream
                str = sr.ReadLine()
                ' Splits on every comma. The first three fields are first name, last name and
                ' mobile number, and a line with fewer fields throws. The import stops and the
                ' caller reports it, but rows already inserted stay.
                Dim a() As String = str.Split(",")
                com = New OleDb.OleDbCommand("insert into contactmaster values(?,?,?,?,True)", con)
                com.Parameters.AddWithValue("@firstname", a(0))
                com.Parameters.AddWithValue("@lastname", a(1))
                com.Parameters.AddWithValue("@mobileno", a(2))
                com.Parameters.AddWithValue("@groupname", group)
                com.ExecuteNonQuery()
            End While
        Finally
            sr.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the workbook in Excel and reads the worksheet named Sheet1, starting at row 2 with row
    ''' 1 treated as headers, until a row whose column A is empty. Columns A to C fill a(0) to a(2),
    ''' and empty cells give "". For example, with k = 3 the cells read are A3, B3 and C3, because j
    ''' starts at the code of A and rises by one per column.
    ''' </summary>
    Private Sub ReadExcel()
        Dim xlsapp As New Excel.Application
        Dim xlsbook As Excel.Workbook
        Dim xlssheet As Excel.Worksheet
        xlsbook = xlsapp.Workbooks.Open(filename)
        xlssheet = xlsbook.Worksheets("Sheet1")
        k = 2
        While (xlssheet.Range("A" & k).Value <> Nothing)
            j = Asc("A")
            For i = 1 To 3
                If (xlssheet.Range(Chr(j) & k).Value <> Nothing) Then
                    a(i - 1) = xlssheet.Range(Chr(j) & k).Value
                Else
                    a(i - 1) = ""
                End If
                j = j + 1
            Next
            ' k moves to the next row before the insert; the insert uses a, which already holds
            ' the current row.
            k = k + 1
            com = New OleDb.OleDbCommand("insert into contactmaster values(?,?,?,?,True)", con)
            com.Parameters.AddWithValue("@firstname", a(0))
            com.Parameters.AddWithValue("@lastname", a(1))
            com.Parameters.AddWithValue("@mobileno", a(2))
            com.Parameters.AddWithValue("@groupname", group)
            com.ExecuteNonQuery()
        End While
        xlsbook.Close()
        xlsapp.Quit()
        xlssheet = Nothing
        xlsbook = Nothing
        xlsapp = Nothing
    End Sub

    ''' <summary>
    ''' Mirrors the import handler. Exactly one selected group is required, and the extension picks
    ''' the writer, with .txt and .csv both written as comma-separated text. The form is refreshed
    ''' after each export that matches a known type.
    ''' </summary>
    Private Sub cmdexport_Click(sender As System.Object, e As System.EventArgs) Handles cmdexport.Click
        If lsvgroup.SelectedItems.Count = 1 Then
            group = lsvgroup.SelectedItems(0).Text
            SaveFileDialog1.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            SaveFileDialog1.Filter = "Excel,CSV & Text (*.xls;*.xlsx;*.csv;*.txt)|*.xls;*.xlsx;*.csv;*.txt"
            SaveFileDialog1.FileName = ""
            SaveFileDialog1.ShowDialog()
            str = SaveFileDialog1.FileName
            filename = str
            If str <> "" Then
                Try
                    If (str.Substring(str.LastIndexOf(".") + 1).ToLower() = "xls") Or (str.Substring(str.LastIndexOf(".") + 1).ToLower() = "xlsx") Then
                        WriteExcel()
                        ObjMDI.messagelabel.Text = "Contacts Exported to Excel File of Selected Group."
                        RefreshForm()
                    ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower() = "txt" Then
                        WriteText()
                        ObjMDI.messagelabel.Text = "Contacts Exported to Text File of Selected Group."
                        RefreshForm()
                    ElseIf str.Substring(str.LastIndexOf(".") + 1).ToLower() = "csv" Then
                        WriteText()
                        ObjMDI.messagelabel.Text = "Contacts Exported to CSV File of Selected Group."
                        RefreshForm()
                    Else
                        MsgBox("Invalid File Type", MsgBoxStyle.OkOnly, "Invalid Type")
                    End If
                Catch ex As Exception
                    MsgBox(ex.ToString() & vbCrLf & ex.Message)
                End Try
            End If
        Else
            MsgBox("Please Select Group,then Export Contacts of that group.", , "Select Group")
        End If
    End Sub

    ''' <summary>
    ''' Writes a header line, then one comma-joined line per contact of the group in first-name
    ''' order, with null fields written as empty strings. This query has no active filter, so
    ''' inactive contacts are exported too.
    ''' </summary>
    Private Sub WriteText()
        Dim sw As New System.IO.StreamWriter(filename)
        sw.WriteLine("First Name,Last Name,Mobile No")
        com = New OleDb.OleDbCommand("select FirstName,LastName,MobileNo from contactmaster where groupname=? order by firstname", con)
        com.Parameters.AddWithValue("@groupname", group)
        dr = com.ExecuteReader
        While dr.Read
            For i = 0 To dr.FieldCount - 1
                If dr(i).ToString <> vbNullString Then
                    a(i) = dr(i)
                Else
                    a(i) = ""
                End If
            Next
            ' Joins a(0) to a(2) into "first,last,mobile" with no quoting.
            str = a(0)
            For i = 1 To dr.FieldCount - 1
                str = str & "," & a(i)
            Next
            sw.WriteLine(str)
        End While
        dr.Close()
        sw.Close()
    End Sub

    Private Sub WriteExcel()

        Dim xlsapp As New Excel.Application
        Dim xlsbook As Excel.Workbook
        Dim xlssheet As Excel.Worksheet
        Dim path, f As String
        ' The template is looked up under Data, beside the startup folder with "\bin\debug"
        ' removed regardless of case. A startup path of C:\App\bin\Debug gives
        ' C:\App\Data\DummyGroup.xlsx for an .xlsx target and DummyGroup.xls for any other
        ' extension.
        path = Replace(Application.StartupPath, "\bin\debug", "", , , vbTextCompare)
        f = filename.Substring(filename.LastIndexOf(".") + 1).ToLower()
        If f = "xlsx" Then
            path = path & "\Data\DummyGroup.xlsx"
        Else
            path = path & "\Data\DummyGroup.xls"
        End If
        Dim finfo As New System.IO.FileInfo(path)
        ' Copies the template over the target, overwriting an existing file of that name, so each
        ' export starts from the template's contents.
        finfo.CopyTo(filename, True)
        xlsbook = xlsapp.Workbooks.Open(filename)
        xlssheet = xlsbook.ActiveSheet

        com = New OleDb.OleDbCommand("select FirstName,LastName,MobileNo from contactmaster where groupname=? order by firstname", con)
        com.Parameters.AddWithValue("@groupname", group)
        dr = com.ExecuteReader
        ' Rows start at 2, below the template's first row. Columns A to C receive first name, last
        ' name and mobile number, in the order the query returns them.
        k = 2
        While dr.Read
            j = Asc("A")
            For i = 0 To 2
                xlssheet.Range(Chr(j) & k).Value = dr(i)
                j = j + 1
            Next
            k = k + 1
        End While
        dr.Close()
        xlsbook.Save()
        xlsbook.Close()
        xlsapp.Quit()
        xlssheet = Nothing
        xlsbook = Nothing
        xlsapp = Nothing
    End Sub

    Private Sub cmdclose_Click(sender As System.Object, e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class
