Option Compare Text

Partial Public Class frmRalvaNia
    Inherits System.Windows.Forms.Form

    'コースタブ
    Private CiListRefreshPending As Boolean

    ''' <summary>
    ''' 並べ替えで行が動いた（ItemMoved）とき、Mono の ListBox は表示を読み直さない（.NET は読み直す）。
    ''' 更新や登録が終わってから一度だけゴルフ場リストを読み直させる。
    ''' </summary>
    Private Sub dvCourseInfo_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles dvCourseInfo.ListChanged
        ' Only row moves schedule a refresh, and while one is pending further moves are ignored,
        ' so a burst of moves gives one reload.
        If e.ListChangedType <> System.ComponentModel.ListChangedType.ItemMoved Or CiListRefreshPending Then Exit Sub
        ' BeginInvoke needs a window handle.
        If Not IsHandleCreated Then Exit Sub
        CiListRefreshPending = True
        ' Queued rather than called, so the refresh runs after the current update has finished.
        BeginInvoke(New MethodInvoker(AddressOf CiRefreshClubList))
    End Sub

    Private Sub CiRefreshClubList()
        Dim i As Integer
        ' Cleared first so that later moves can schedule again.
        CiListRefreshPending = False
        CType(BindingContext(dvCourseInfo), CurrencyManager).Refresh()
        '表示中のゴルフ場を選び直す
        For i = 0 To dvCourseInfo.Count - 1
            ' The row index may have changed in the move, so the current course is found again by
            ' its ID.
            If CInt(dvCourseInfo(i)("ID")) = CourseInfoCurrentID Then lstCiClubNameKensaku.SelectedIndex = i
        Next
    End Sub

End Class
