''' <summary>
''' Orders ListView rows by the text of one column, ascending or descending as given to the
''' constructor.
''' </summary>
Public Class ListViewComparer
    Implements IComparer
    Private m_ColumnNumber As Integer
    Private m_SortOrder As SortOrder
    Public Sub New(ByVal column_number As Integer, ByVal sort_order As SortOrder)
        m_ColumnNumber = column_number
        m_SortOrder = sort_order
    End Sub
    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer _
     Implements IComparer.Compare
        Dim item_x As ListViewItem = DirectCast(x, ListViewItem)
        Dim item_y As ListViewItem = DirectCast(y, ListViewItem)

        Dim string_x As String
        ' A row with too few subitems compares as an empty string, so such rows come first in
        ' ascending order.
        If item_x.SubItems.Count <= m_ColumnNumber Then
            string_x = ""
        Else
            string_x = item_x.SubItems(m_ColumnNumber).Text
        End If

        Dim string_y As String
        If item_y.SubItems.Count <= m_ColumnNumber Then
            string_y = ""
        Else
            string_y = item_y.SubItems(m_ColumnNumber).Text
        End If

        If (m_SortOrder = SortOrder.Ascending) Then
            ' String.Compare compares text, not numbers, so '10' sorts before '9'.
            Return String.Compare(string_x, string_y)
        Else
            ' Descending order swaps the arguments rather than negating the result.
            Return String.Compare(string_y, string_x)
        End If
    End Function
End Class
