Public Class Home

    Private Database As New Database
    Private FavouriteList As New FavouriteList
    Private ThemeChanger As New ThemeChanger

    Private Sub Home_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Database.GetData()
        FavouriteList.GetFavouriteList()
        ThemeChanger.GO()
        ThemeBtn.Text = "Theme [ " & My.Settings.Theme & " ]"
        LanguageBtn.Text = My.Settings.Language
    End Sub

    Private Sub SearchTxt_TextChanged(sender As Object, e As EventArgs) Handles SearchTxt.TextChanged
        Database.Search(SearchTxt.Text)
    End Sub

    Private Sub LanguageBtn_Click(sender As Object, e As EventArgs) Handles LanguageBtn.Click
        My.Settings.Language = If(My.Settings.Language = "En", "Ku", If(My.Settings.Language = "Ku", "Ar", "En"))
        My.Settings.Save()
        LanguageBtn.Text = My.Settings.Language
        Database.Search(SearchTxt.Text)
    End Sub

    Private Sub DGV_CellStateChanged(sender As Object, e As DataGridViewCellStateChangedEventArgs) Handles DGV.CellStateChanged
        If e.Cell.Selected Then DefineTxt.Text = e.Cell.OwningRow.Cells(3).FormattedValue
    End Sub

    Private Sub ClearBtn_Click(sender As Object, e As EventArgs) Handles ClearBtn.Click
        SearchTxt.Clear()
    End Sub
End Class
