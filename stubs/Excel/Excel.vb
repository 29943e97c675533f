' Stand-in for Microsoft.Office.Interop.Excel. Excel is a host program that can't run here, so
' this keeps just the members the program calls: a workbook is one sheet, Sheet1, kept in its
' file as tab-separated text, one row a line.
Imports System.IO
Imports System.Text.RegularExpressions

Namespace Microsoft.Office.Interop.Excel

    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks

        Public Sub Quit()
        End Sub
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks
        Public Function Open(ByVal filename As String) As Workbook
            Return New Workbook(filename)
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly filename As String
        Private ReadOnly sheet As New Worksheet

        Friend Sub New(ByVal filename As String)
            Me.filename = filename
            For Each line In File.ReadAllLines(filename)
                sheet.Rows.Add(New List(Of String)(line.Split(ControlChars.Tab)))
            Next
        End Sub

        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                Return sheet
            End Get
        End Property

        ''' <summary>The sheets by name; the workbook holds only Sheet1.</summary>
        Public Function Worksheets(ByVal name As String) As Worksheet
            If name <> "Sheet1" Then Throw New ArgumentException("No sheet " & name)
            Return sheet
        End Function

        Public Sub Save()
            Dim lines As New List(Of String)
            For Each row In sheet.Rows
                lines.Add(String.Join(ControlChars.Tab, row))
            Next
            File.WriteAllLines(filename, lines)
        End Sub

        Public Sub Close()
        End Sub
    End Class

    Public Class Worksheet
        Friend ReadOnly Rows As New List(Of List(Of String))

        ''' <summary>One cell, by an address such as "B7".</summary>
        Public Function Range(ByVal address As String) As Range
            ' Only a one-letter column and a single cell are read here, unlike Excel, which also
            ' accepts addresses such as AA7 or A1:B2.
            Dim m As Match = Regex.Match(address.ToUpperInvariant(), "^([A-Z])(\d+)$")
            Return New Range(Me, CInt(m.Groups(2).Value) - 1, AscW(m.Groups(1).Value) - AscW("A"c))
        End Function
    End Class

    Public Class Range
        Private ReadOnly sheet As Worksheet
        Private ReadOnly row, column As Integer

        Friend Sub New(ByVal sheet As Worksheet, ByVal row As Integer, ByVal column As Integer)
            Me.sheet = sheet
            Me.row = row
            Me.column = column
        End Sub

        ''' <summary>The cell's text; Nothing for an empty cell.</summary>
        Public Property Value As Object
            Get
                ' Numbers come back as their String text here, unlike Excel, which gives numeric
                ' cells as Double.
                If row >= sheet.Rows.Count OrElse column >= sheet.Rows(row).Count Then Return Nothing
                If sheet.Rows(row)(column) = "" Then Return Nothing
                Return sheet.Rows(row)(column)
            End Get
            Set(ByVal value As Object)
                While sheet.Rows.Count <= row
                    sheet.Rows.Add(New List(Of String))
                End While
                While sheet.Rows(row).Count <= column
                    sheet.Rows(row).Add("")
                End While
                Dim text As String = ""
                If value IsNot Nothing AndAlso Not IsDBNull(value) Then text = CStr(value)
                ' Tabs and line breaks become spaces here, whereas Excel keeps them in the cell.
                sheet.Rows(row)(column) = text.Replace(ControlChars.Tab, " ").Replace(vbCr, " ").Replace(vbLf, " ")
            End Set
        End Property
    End Class
End Namespace
