''' <summary>
''' Redraws the given list control at once through Control.Refresh.
''' </summary>
Module ListViewRefresher
    Public Sub RefreshItems(ByVal list As ListView)
        list.Refresh()
    End Sub
End Module
