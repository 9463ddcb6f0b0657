Public Class FavouriteList
    Public Sub GetFavouriteList()
        Dim FavouriteListTB As New TextBox
        FavouriteListTB.Text = CStr(My.Computer.Registry.CurrentUser.CreateSubKey("Falcon Dictionary").GetValue("FavouriteList"))
        Dim lines = FavouriteListTB.Text.Split("|"c)
        For Each num In lines
            Home.FL.Items.Add(num)
        Next
        ' Saved text ends with "|", so the last split item is always empty: "cat|dog|" gives cat,
        ' dog, "".
        Home.FL.Items.RemoveAt(Home.FL.Items.Count - 1)
    End Sub

    Public Sub SaveFavouriteList()
        Dim FavouriteListTB As New TextBox
        For i = 0 To Home.FL.Items.Count - 1
            ' A word containing | comes back as two items.
            FavouriteListTB.AppendText(Home.FL.Items(i) & "|")
        Next
        My.Computer.Registry.CurrentUser.CreateSubKey("Falcon Dictionary").SetValue("FavouriteList", FavouriteListTB.Text)
    End Sub

    Public Sub AddtoFavouriteList(ByVal TB As String)
        Home.FL.Items.Add(TB)
        SaveFavouriteList()
    End Sub

End Class
