''' <summary>
''' Sorts list view items by the text of one column: as numbers when both are numbers, as dates when
''' both are dates, otherwise as text; Descending reverses the order.
''' </summary>
Public Class ListViewComparer
    Implements IComparer

    Private ReadOnly m_Column As Integer
    Private ReadOnly m_SortOrder As SortOrder

    Public Sub New(ByVal column As Integer, ByVal sortOrder As SortOrder)
        m_Column = column
        m_SortOrder = sortOrder
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Dim a As String = DirectCast(x, ListViewItem).SubItems(m_Column).Text
        Dim b As String = DirectCast(y, ListViewItem).SubItems(m_Column).Text
        Dim result As Integer
        If IsNumeric(a) AndAlso IsNumeric(b) Then
            result = CDbl(a).CompareTo(CDbl(b))
        ElseIf IsDate(a) AndAlso IsDate(b) Then
            result = CDate(a).CompareTo(CDate(b))
        Else
            result = String.Compare(a, b, StringComparison.CurrentCultureIgnoreCase)
        End If
        If m_SortOrder = SortOrder.Descending Then result = -result
        Return result
    End Function
End Class
