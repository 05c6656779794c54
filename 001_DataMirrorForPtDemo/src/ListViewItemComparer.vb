' Sorts ListView items by the text in one sub-item column, for use as a ListView item sorter. It
' compares text, so date cells are first rewritten in a form whose text order follows calendar
' order.
Imports System.Collections
Imports System.Windows.Forms

Friend NotInheritable Class ListViewItemComparer
    Implements IComparer

    Private ColumnToSort As Integer
    Private OrderOfSort As SortOrder

    ''' <summary>
    ''' The column index is zero-based over SubItems, where index 0 is the item's own text. Any
    ''' order other than Ascending sorts descending.
    ''' </summary>
    Sub New(ByVal column As Integer, ByVal Order As SortOrder)
        ColumnToSort = column
        OrderOfSort = Order
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Dim ItemX As ListViewItem = CType(x, ListViewItem)
        Dim ItemY As ListViewItem = CType(y, ListViewItem)

        Dim columnTextX As String
        Dim columnTextY As String
        ' An item with too few sub-items sorts as empty text. For example, column 3 on an item
        ' with 2 sub-items gives "".
        If ItemX.SubItems.Count <= ColumnToSort Then
            columnTextX = String.Empty
        Else
            columnTextX = ItemX.SubItems(ColumnToSort).Text
            ' In yyyyMMdd the year comes first and each field is zero-padded, so text order
            ' matches date order.
            If IsDate(columnTextX) Then
                Dim aDate As Date = CType(columnTextX, Date)
                columnTextX = Format(aDate, "yyyyMMdd")
            End If
        End If

        If ItemY.SubItems.Count <= ColumnToSort Then
            columnTextY = String.Empty
        Else
            columnTextY = ItemY.SubItems(ColumnToSort).Text
            If IsDate(columnTextY) Then
                Dim aDate As Date = CType(columnTextY, Date)
                columnTextY = Format(aDate, "yyyyMMdd")
            End If
        End If

        ' Descending swaps the arguments instead of negating the result.
        If OrderOfSort = SortOrder.Ascending Then
            Return String.Compare(columnTextX, columnTextY)
        Else
            Return String.Compare(columnTextY, columnTextX)
        End If
    End Function
End Class
