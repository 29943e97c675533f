Imports System.Data.OleDb

''' <summary>The port of the HTTP API, kept as the one row of httpsettings.</summary>
Public Class frmHttpSettings

    Private Sub frmHttpSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        com = New OleDbCommand("select * from httpsettings", con)
        dr = com.ExecuteReader
        ' Only the first row is read; an empty table leaves the box blank.
        If dr.Read = True Then txtport.Text = dr("port")
        dr.Close()
    End Sub

    Private Sub cmdsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsave.Click
        If txtport.Text.Trim = "" Then
            MsgBox("Please Enter Port", , "Can't Empty") : txtport.Focus() : Exit Sub
        End If
        ' Save replaces the whole table with one new row, so after Save it holds exactly one port.
        com = New OleDbCommand("delete from httpsettings", con)
        com.ExecuteNonQuery()
        com1 = New OleDbCommand("insert into httpsettings values(?)", con)
        ' Val reads leading digits: "8080x" stores 8080, and text such as "abc" passes the empty
        ' check but stores 0.
        com1.Parameters.AddWithValue("@port", Val(txtport.Text))
        com1.ExecuteNonQuery()
        MsgBox("Record Saved", , "Save")
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class
