''' <summary>
''' Sorts the feedback list by the text of one column; a second click on the same column reverses
''' the order.
''' </summary>
Public Class AuctionListSorter
    Implements IComparer

    Private ReadOnly mList As ListView
    ''' <summary>
    ''' -1 matches no column, so the first SortBy on any column always starts ascending.
    ''' </summary>
    Private mColumn As Integer = -1
    Private mOrder As SortOrder = SortOrder.Ascending

    Public Sub New(ByVal list As ListView)
        mList = list
    End Sub

    Public Sub SortBy(ByVal column As Integer)
        ' The order flips only on a repeat click of the current column. Column 2 clicked three
        ' times sorts ascending, descending, then ascending; switching to another column always
        ' restarts ascending.
        If column = mColumn AndAlso mOrder = SortOrder.Ascending Then
            mOrder = SortOrder.Descending
        Else
            mOrder = SortOrder.Ascending
        End If
        mColumn = column
        mList.ListViewItemSorter = Me
        mList.Sort()
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Dim result As Integer = String.Compare(CellText(x), CellText(y), StringComparison.CurrentCultureIgnoreCase)
        If mOrder = SortOrder.Descending Then
            Return -result
        End If
        Return result
    End Function

    Private Function CellText(ByVal item As ListViewItem) As String
        ' A row with fewer cells than the sort column compares as empty text, so it sorts first
        ' when ascending and last when descending.
        If mColumn < item.SubItems.Count Then
            Return item.SubItems(mColumn).Text
        End If
        Return String.Empty
    End Function
End Class
