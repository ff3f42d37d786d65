Imports System.Collections
Imports System.Windows.Forms

Public Class clsListviewSorter
    Implements IComparer

    'module level variables
    Private m_ColumnNumber As Integer
    Private m_SortOrder As SortOrder
    Private m_SortingColumn As ColumnHeader

    'called on class instantiation
    Public Sub New(ByVal column_number As Integer, ByVal sort_order As SortOrder)
        m_ColumnNumber = column_number
        m_SortOrder = sort_order
    End Sub

    ' Compare the items in the appropriate column
    ' for objects x and y. Fulfils need for IComparer 
    ' improved sort by adding logic to handle nules decimals alpha and dates
    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        ' The list view passes its ListViewItems here. Any other object makes the cast fail.
        Dim item_x As ListViewItem = x
        Dim item_y As ListViewItem = y

        'set item x data
        Dim string_x As String = ""
        ' A row with fewer cells than the column number counts as empty. Column 0 is the item's
        ' own text.
        If item_x.SubItems.Count > m_ColumnNumber Then
            string_x = item_x.SubItems(m_ColumnNumber).Text
        End If

        'set item y data
        Dim string_y As String = ""
        If item_y.SubItems.Count > m_ColumnNumber Then
            string_y = item_y.SubItems(m_ColumnNumber).Text
        End If

        If m_SortOrder = SortOrder.Ascending Then
            ' Both cells must pass the test. A number next to text or an empty cell falls through
            ' to a text comparison. CDbl reads numbers as IsNumeric does, with the culture's
            ' separators and currency sign.
            If IsNumeric(string_x) And IsNumeric(string_y) Then
                Return CDbl(string_x).CompareTo(CDbl(string_y))
            ElseIf IsDate(string_x) And IsDate(string_y) Then
                Return DateTime.Parse(string_x).CompareTo(DateTime.Parse(string_y))
            Else
                Return String.Compare(string_x, string_y)
            End If
        Else
            ' Descending swaps the operands rather than negating the result, so each branch
            ' mirrors its ascending twin. Any order other than Ascending, including None, sorts
            ' descending.
            If IsNumeric(string_x) And IsNumeric(string_y) Then
                Return CDbl(string_y).CompareTo(CDbl(string_x))

            ElseIf IsDate(string_x) And IsDate(string_y) Then
                Return DateTime.Parse(string_y).CompareTo(DateTime.Parse(string_x))
            Else
                Return String.Compare(string_y, string_x)
            End If
        End If
    End Function
End Class
