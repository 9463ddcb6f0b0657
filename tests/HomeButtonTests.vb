Imports System.IO
Imports FalconDictionary.My
Imports Microsoft.Win32

''' <summary>Each test starts from a fresh Home and leaves the saved favourite list as it found it.</summary>
Public Class HomeButtonTests
    Implements IDisposable
    ''' <summary>
    ''' This is initialised before H, so it holds the stored list from before this test's Home loads
    ''' or saves anything.
    ''' </summary>
    Private ReadOnly Saved As Object = Key.GetValue("FavouriteList")
    Private ReadOnly H As FalconDictionary.Home = ShownHome()

    ''' <summary>Opened anew at each use: under Mono, a closed key leaves other open keys on its path stale.</summary>
    Private Function Key() As RegistryKey
        Return Registry.CurrentUser.CreateSubKey("Falcon Dictionary")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' If no list was stored before the test, the value is removed, and False makes a missing
        ' value no error.
        If Saved Is Nothing Then Key.DeleteValue("FavouriteList", False) Else Key.SetValue("FavouriteList", Saved)
        ' Closes whichever Home is now the default instance, which after a test that closed H is
        ' the newly shown one.
        MyProject.Forms.Home.Close()
    End Sub

    Private Sub FavouriteCatAndDog()
        ' Each search selects the matching row, so FavBtn adds that word, and clearing first
        ' leaves exactly cat and dog.
        H.FL.Items.Clear()
        H.SearchTxt.Text = "cat"
        H.FavBtn.PerformClick()
        H.SearchTxt.Text = "dog"
        H.FavBtn.PerformClick()
    End Sub

    <Fact>
    Public Sub FavouritesComeBackAtTheNextStart()
        FavouriteCatAndDog()
        H.Close()
        ' Closing H disposes the default instance, so ShownHome creates a new Home whose load
        ' reads the saved list back.
        Assert.Equal({"cat", "dog"}, ShownHome().FL.Items.Cast(Of String))
    End Sub

    <Fact>
    Public Sub DeleteAndClearAreSaved()
        FavouriteCatAndDog()
        H.FL.SelectedIndex = 0
        Click(H.DeleteFLBtn)
        ' With cat deleted, the stored value is dog followed by a bar.
        Assert.Equal("dog|", Key.GetValue("FavouriteList"))
        Click(H.ClearFLBtn)
        Assert.Equal(0, H.FL.Items.Count)
        Assert.Equal("", Key.GetValue("FavouriteList"))
    End Sub

    <Fact>
    Public Sub CopyPutsOneEntryALineOnTheClipboard()
        Dim Before = Clipboard.GetText()
        FavouriteCatAndDog()
        Click(H.CopyFLBtn)
        Assert.Equal("cat" & vbNewLine & "dog", Clipboard.GetText())
        ' Clipboard.SetText rejects an empty string, so an empty clipboard is restored by clearing
        ' it.
        If Before = "" Then Clipboard.Clear() Else Clipboard.SetText(Before)
    End Sub

    <Fact>
    Public Sub SaveAsTextWritesOneEntryALine()
        Dim Target = Path.Combine(Path.GetTempPath(), "falcon-favourites.txt")
        File.Delete(Target)
        FavouriteCatAndDog()
        H.SaveDialog.FileName = Target
        ' The dialog opens modally, and Answering presses its accept button to keep the preset
        ' file name.
        Answering(Sub(Dialog) Dialog.AcceptButton.PerformClick(), Sub() Click(H.SaveAsTxtBtn))
        Assert.Equal({"cat", "dog"}, File.ReadAllLines(Target))
        File.Delete(Target)
    End Sub

    <Fact>
    Public Sub ReadSpeaksTheSelectedEnglishWord()
        ' The SpeechSynthesizer used in these runs writes its text to standard output, so
        ' capturing Console shows what was read.
        Dim Spoken As New StringWriter, Out = Console.Out
        H.SearchTxt.Text = "apple"
        Console.SetOut(Spoken)
        H.ReadBtn.PerformClick()
        Console.SetOut(Out)
        Assert.Equal("apple", Spoken.ToString().Trim())
    End Sub

    <Fact>
    Public Sub ThemeTogglesAndComesBackKeepingTheOtherSettings()
        ' Reload drops any unsaved changes, so the values compared are the stored ones.
        MySettings.Default.Reload()
        Dim Theme = MySettings.Default.Theme, Language = MySettings.Default.Language, Back = H.FalconForm.BackColor
        Click(H.ThemeBtn)
        Assert.NotEqual(Theme, MySettings.Default.Theme)
        Assert.Equal("Theme [ " & MySettings.Default.Theme & " ]", H.ThemeBtn.Text)
        Assert.NotEqual(Back, H.FalconForm.BackColor)
        ' The theme change must recolour the About form as well.
        Assert.NotEqual(Back, MyProject.Forms.About.AboutForm.BackColor)
        Click(H.ThemeBtn)
        Assert.Equal(Back, H.FalconForm.BackColor)
        ' Reloading after two clicks checks that the stored theme is back and the language is
        ' untouched.
        MySettings.Default.Reload()
        Assert.Equal({Theme, Language}, {MySettings.Default.Theme, MySettings.Default.Language})
    End Sub

    <Fact>
    Public Sub OnTopAndTransparentToggle()
        Click(H.ontopBtn)
        Assert.True(H.TopMost)
        Click(H.TransparentBtn)
        Assert.True(H.Opacity < 1)
        Click(H.ontopBtn)
        Click(H.TransparentBtn)
        Assert.False(H.TopMost)
        Assert.Equal(1.0, H.Opacity)
    End Sub

    <Fact>
    Public Sub AboutOpens()
        H.AboutBtn.PerformClick()
        Assert.True(MyProject.Forms.About.Visible)
        MyProject.Forms.About.Close()
    End Sub
End Class
