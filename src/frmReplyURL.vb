Imports System.Data.OleDb

''' <summary>The URL that replies are sent to, kept as the one row of replyurl.</summary>
Public Class frmReplyURL

    Private Sub frmReplyURL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        com = New OleDbCommand("select * from replyurl", con)
        dr = com.ExecuteReader
        ' Only the first row is read; with no row the box stays empty.
        If dr.Read = True Then txturl.Text = dr("replyurl")
        dr.Close()
    End Sub

    Private Sub cmdsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdsave.Click
        If txturl.Text.Trim = "" Then
            MsgBox("Please Enter Reply URL", , "Can't Empty") : txturl.Focus() : Exit Sub
        End If
        ' Delete then insert leaves exactly one row after each Save.
        com = New OleDbCommand("delete from replyurl", con)
        com.ExecuteNonQuery()
        com1 = New OleDbCommand("insert into replyurl values(?)", con)
        ' The text is stored as typed apart from trimming, unlike the port form, which converts
        ' its value with Val.
        com1.Parameters.AddWithValue("@replyurl", txturl.Text.Trim)
        com1.ExecuteNonQuery()
        MsgBox("Record Saved", , "Save")
    End Sub

    Private Sub cmdclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdclose.Click
        Me.Close()
    End Sub
End Class
