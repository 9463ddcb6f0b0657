''' <summary>
''' Runs the dictionary window. On load it fills the word grid through Database, reads the saved
''' favourites, applies the theme, and shows the stored theme and language on their buttons. Every
''' change to the search text, and every language switch, runs Database.Search again with the
''' current text. Selecting a cell shows its row's column 3 in DefineTxt, while the favourite and
''' read buttons take column 0 of the row holding the first selected cell. The favourite links edit
''' the FL list box and then have FavouriteList save it.
''' </summary>
Public Class Home

    Private Database As New Database
    Private FavouriteList As New FavouriteList
    Private ThemeChanger As New ThemeChanger
    Private Speaker As New System.Speech.Synthesis.SpeechSynthesizer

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
        ' Cycles En to Ku and Ku to Ar; anything else, Ar included, goes back to En, and the saved
        ' choice outlasts a restart.
        My.Settings.Language = If(My.Settings.Language = "En", "Ku", If(My.Settings.Language = "Ku", "Ar", "En"))
        My.Settings.Save()
        LanguageBtn.Text = My.Settings.Language
        ' Searching again with unchanged text makes the grid follow the newly chosen language.
        Database.Search(SearchTxt.Text)
    End Sub

    Private Sub DGV_CellStateChanged(sender As Object, e As DataGridViewCellStateChangedEventArgs) Handles DGV.CellStateChanged
        ' The event also fires when a cell loses selection, and only a newly selected cell changes
        ' the definition.
        If e.Cell.Selected Then DefineTxt.Text = e.Cell.OwningRow.Cells(3).FormattedValue
    End Sub

    Private Sub ClearBtn_Click(sender As Object, e As EventArgs) Handles ClearBtn.Click
        SearchTxt.Clear()
    End Sub

    Private Sub FavBtn_Click(sender As Object, e As EventArgs) Handles FavBtn.Click
        ' Whichever cell is selected, the word taken is column 0 of its row; with no selection
        ' nothing is added.
        If DGV.SelectedCells.Count > 0 Then FavouriteList.AddtoFavouriteList(DGV.SelectedCells(0).OwningRow.Cells(0).FormattedValue)
    End Sub

    Private Sub ReadBtn_Click(sender As Object, e As EventArgs) Handles ReadBtn.Click
        If DGV.SelectedCells.Count > 0 Then Speaker.Speak(DGV.SelectedCells(0).OwningRow.Cells(0).FormattedValue)
    End Sub

    Private Sub DeleteFLBtn_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles DeleteFLBtn.LinkClicked
        If FL.SelectedIndex > -1 Then FL.Items.RemoveAt(FL.SelectedIndex)
        FavouriteList.SaveFavouriteList()
    End Sub

    Private Sub ClearFLBtn_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles ClearFLBtn.LinkClicked
        FL.Items.Clear()
        FavouriteList.SaveFavouriteList()
    End Sub

    Private Sub CopyFLBtn_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles CopyFLBtn.LinkClicked
        ' Clipboard.SetText rejects an empty string, so an empty list leaves the clipboard as it
        ' was; entries go one per line.
        If FL.Items.Count > 0 Then Clipboard.SetText(String.Join(vbNewLine, FL.Items.Cast(Of String)))
    End Sub

    Private Sub SaveAsTxtBtn_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles SaveAsTxtBtn.LinkClicked
        ' Cancelling writes nothing; otherwise the chosen file is overwritten with one entry per
        ' line.
        If SaveDialog.ShowDialog() = DialogResult.OK Then IO.File.WriteAllLines(SaveDialog.FileName, FL.Items.Cast(Of String))
    End Sub

    Private Sub ThemeBtn_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles ThemeBtn.LinkClicked
        ThemeChanger.ChangeTheme()
    End Sub

    Private Sub ontopBtn_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles ontopBtn.LinkClicked
        TopMost = Not TopMost
    End Sub

    Private Sub TransparentBtn_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles TransparentBtn.LinkClicked
        ' Switches between fully opaque and 0.8; any other opacity goes back to 1.
        Opacity = If(Opacity = 1, 0.8, 1)
    End Sub

    Private Sub AboutBtn_Click(sender As Object, e As EventArgs) Handles AboutBtn.Click
        About.Show()
    End Sub
End Class
