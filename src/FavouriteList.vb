''' <summary>
''' Mirrors Home.FL in a current-user registry value that stores every item followed by a pipe, and
''' GetFavouriteList reads that value back into the list.
''' </summary>
Public Class FavouriteList
    Public Sub GetFavouriteList()
        Dim FavouriteListTB As New TextBox
        Using Key = My.Computer.Registry.CurrentUser.CreateSubKey("Falcon Dictionary")
            FavouriteListTB.Text = CStr(Key.GetValue("FavouriteList"))
        End Using
        Dim lines = FavouriteListTB.Text.Split("|"c)
        For Each Line In lines
            Home.FL.Items.Add(Line)
        Next
        ' The trailing pipe leaves an empty last piece, so "a|b|" splits to a, b and an empty
        ' item, which is removed; a missing value yields only that empty item.
        Home.FL.Items.RemoveAt(Home.FL.Items.Count - 1)
    End Sub

    Public Sub SaveFavouriteList()
        Dim FavouriteListTB As New TextBox
        For i = 0 To Home.FL.Items.Count - 1
            FavouriteListTB.AppendText(Home.FL.Items(i) & "|")
        Next
        Using Key = My.Computer.Registry.CurrentUser.CreateSubKey("Falcon Dictionary")
            Key.SetValue("FavouriteList", FavouriteListTB.Text)
        End Using
    End Sub

    Public Sub AddtoFavouriteList(ByVal Word As String)
        Home.FL.Items.Add(Word)
        SaveFavouriteList()
    End Sub

End Class
