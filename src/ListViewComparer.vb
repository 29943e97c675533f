''' <summary>
''' Orders two list rows by the clicked column: numbers and dates by value, other text as text.
''' </summary>
Public Class ListViewComparer
    Implements IComparer

    Private ReadOnly column As Integer
    Private ReadOnly order As SortOrder

    Public Sub New(ByVal column As Integer, ByVal order As SortOrder)
        Me.column = column
        Me.order = order
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Dim a As String = CellText(x), b As String = CellText(y)
        Dim result As Integer
        ' Both cells must parse for a value comparison: "9" against "10" compares 9 with 10,
        ' whereas as text "10" would sort first. A number against plain text drops to a later
        ' branch.
        If IsNumeric(a) And IsNumeric(b) Then
            result = Val(a).CompareTo(Val(b))
        ElseIf IsDate(a) And IsDate(b) Then
            result = CDate(a).CompareTo(CDate(b))
        Else
            result = String.Compare(a, b)
        End If
        If order = SortOrder.Descending Then result = -result
        Return result
    End Function

    Private Function CellText(ByVal row As Object) As String
        Dim item As ListViewItem = row
        ' A row with too few cells sorts as empty text, which comes before any non-empty text in
        ' ascending order.
        If column < item.SubItems.Count Then Return item.SubItems(column).Text
        Return ""
    End Function
End Class
