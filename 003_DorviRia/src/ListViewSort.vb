' Orders ListViewItems by the text of one column, read as a date, a string or a decimal, for use
' as a ListView's sorter. The result is negated for descending order.
Imports System.Collections

Imports System.Windows.Forms

Public Class ListViewSort
    Implements IComparer

    Private mSortColumn As Integer
    Private mSortOrder As SortOrder
    ''' <summary>
    ''' The values are 0 for date, 1 for string and 2 for number; any other value leaves tempResult
    ''' at 0, so all items compare equal.
    ''' </summary>
    Private mSortType As Integer

    Public Sub New(ByVal sortColumn As Integer, ByVal sortOrder As SortOrder, ByVal sortType As Integer)
        mSortColumn = sortColumn
        mSortOrder = sortOrder
        mSortType = sortType
    End Sub

    Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Dim tempResult As Integer
        Dim lviX As ListViewItem = CType(x, ListViewItem)
        Dim lviY As ListViewItem = CType(y, ListViewItem)

        ' Column 0 is the item's own Text; a higher column reads the sub-item at that index, which
        ' every item must have.
        If mSortColumn = 0 Then
            'compare items
            Select Case mSortType
                ' CDate and CDec throw when a text cannot be converted, so every cell in the
                ' column must hold a valid value.
                Case 0
                    'Date
                    tempResult = Date.Compare(CDate(lviX.Text), CDate(lviY.Text))
                Case 1
                    'String
                    tempResult = lviX.Text.CompareTo(lviY.Text)
                Case 2
                    'Number
                    tempResult = System.Decimal.Compare(CDec(lviX.Text), CDec(lviY.Text))
            End Select
        Else
            'compare subitems
            Select Case mSortType
                Case 0
                    'Date
                    tempResult = Date.Compare(CDate(lviX.SubItems(mSortColumn).Text), CDate(lviY.SubItems(mSortColumn).Text))
                Case 1
                    'String
                    tempResult = lviX.SubItems(mSortColumn).Text.CompareTo(lviY.SubItems(mSortColumn).Text)
                Case 2
                    'Number
                    tempResult = System.Decimal.Compare(CDec(lviX.SubItems(mSortColumn).Text), CDec(lviY.SubItems(mSortColumn).Text))
            End Select
        End If

        'Direction
        If mSortOrder = SortOrder.Descending Then
            ' Ascending and None keep the raw result. Descending turns -1 (x before y) into 1, so
            ' x sorts after y.
            tempResult = 0 - tempResult
        End If
        Compare = tempResult
    End Function
End Class
