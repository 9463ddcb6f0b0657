Imports FalconDictionary.My

Public Class DictionaryTests
    <Fact>
    Public Sub GridHoldsTheTwentyWords()
        Dim H = ShownHome()
        H.SearchTxt.Clear()
        Assert.Equal(21, H.DGV.RowCount) ' 20 words and the grid's new-row line
        ' Columns 0, 1 and 2 hold the English, Kurdish and Arabic forms of each word.
        Assert.Equal({"apple", "سێو", "تفاحة"}, {H.DGV.Item(0, 0).Value, H.DGV.Item(1, 0).Value, H.DGV.Item(2, 0).Value})
        Assert.Equal("water", H.DGV.Item(0, 19).Value)
    End Sub

    <Fact>
    Public Sub TypingSelectsTheMatchingWordAndShowsItsDefinition()
        Dim H = ShownHome()
        ' Typing ca selects cat, and Home's CellStateChanged handler then shows that row's column
        ' 3 text.
        H.SearchTxt.Text = "ca"
        Assert.Equal("cat", SelectedEnglish(H))
        Assert.Equal("A small furry animal often kept as a pet.", H.DefineTxt.Text)
        H.SearchTxt.Text = "water"
        Assert.Equal("water", SelectedEnglish(H))
    End Sub

    <Fact>
    Public Sub LanguageButtonGoesEnKuArAndSearchesTheChosenColumn()
        Dim H = ShownHome()
        Dim Saved = MySettings.Default.Language
        Try
            MySettings.Default.Language = "En"
            ' Kurdish text is typed while the language is En, and the click switches to Ku so the
            ' new search finds water.
            H.SearchTxt.Text = "ئاو"
            H.LanguageBtn.PerformClick()
            Assert.Equal("Ku", H.LanguageBtn.Text)
            Assert.Equal("water", SelectedEnglish(H))
            H.LanguageBtn.PerformClick()
            H.SearchTxt.Text = "شمس"
            Assert.Equal("Ar", MySettings.Default.Language)
            Assert.Equal("sun", SelectedEnglish(H))
            H.LanguageBtn.PerformClick()
            Assert.Equal("En", H.LanguageBtn.Text)
        Finally
            ' LanguageBtn saves the setting on each click, so the original value is put back and
            ' saved too.
            MySettings.Default.Language = Saved
            MySettings.Default.Save()
        End Try
    End Sub

    <Fact>
    Public Sub SelectingARowShowsItsDefinition()
        Dim H = ShownHome()
        H.SearchTxt.Clear()
        ' Any cell of a row shows that row's definition; here it is column 1 of the third row.
        H.DGV.Item(1, 2).Selected = True
        Assert.Equal("A food baked from flour and water.", H.DefineTxt.Text)
    End Sub

    <Fact>
    Public Sub UnknownWordShowsNoWordAndClearBringsThemBack()
        Dim H = ShownHome()
        H.SearchTxt.Text = "zzz"
        ' With no match only the grid's new-row line remains.
        Assert.Equal(1, H.DGV.RowCount)
        ' Characters special to filter patterns must also match nothing and raise no error.
        For Each Word In {"c[a", "c*a"}
            H.SearchTxt.Text = Word
            Assert.Equal(1, H.DGV.RowCount)
        Next
        H.ClearBtn.PerformClick()
        Assert.Equal("", H.SearchTxt.Text)
        Assert.Equal(21, H.DGV.RowCount)
    End Sub
End Class
