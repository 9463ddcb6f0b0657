''' <summary>
''' Switches the Home and About windows between a dark and a light look and keeps the choice in the
''' user's saved Theme setting. ChangeTheme flips the stored value, relabels the theme button,
''' repaints and saves, while GO repaints from the stored value without changing it. Dark and Light
''' each style the same controls, so a control added to one must be added to the other or it will
''' keep the old theme's colors after a switch.
''' </summary>
Public Class ThemeChanger

    ''' <summary>
    ''' Only "Light" and "Dark" are recognized; any other stored value leaves the controls
    ''' unchanged, yet Save still runs. The ElseIf matters: with two separate Ifs, the value just
    ''' set to "Dark" would be flipped straight back to "Light".
    ''' </summary>
    Public Sub ChangeTheme()
        If My.Settings.Theme = "Light" Then
            My.Settings.Theme = "Dark"
            ' The button label is set only here, because Dark and Light never touch ThemeBtn.Text,
            ' so GO leaves the label as it is.
            Home.ThemeBtn.Text = "Theme [ Dark ]"
            Dark()
        ElseIf My.Settings.Theme = "Dark" Then
            My.Settings.Theme = "Light"
            Home.ThemeBtn.Text = "Theme [ Light ]"
            Light()

        End If
        ' Persisting the toggled value is what lets GO restore the same theme on a later run.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Applies the stored theme without altering it; an unrecognized value applies neither, so
    ''' controls keep their current colors.
    ''' </summary>
    Public Sub GO()

        If My.Settings.Theme = "Dark" Then
            Dark()
        ElseIf My.Settings.Theme = "Light" Then
            Light()
        End If

    End Sub

    Public Sub Dark()

        Home.FalconForm.ColorScheme = ThirteenForm.ColorSchemes.Dark

        Home.FalconControlBox.ColorScheme = ThirteenControlBox.ColorSchemes.Dark

        Home.FalconTabControl.ColorScheme = ThirteenTabControl.ColorSchemes.Dark
        Home.SearchTxt.ColorScheme = ThirteenTextBox.ColorSchemes.Dark

        Home.ThemeBtn.LinkColor = Color.White
        Home.ontopBtn.LinkColor = Color.White
        Home.TransparentBtn.LinkColor = Color.White

        ' Rows use a near-black 20,20,20, and the selection uses a lighter 48,48,48 so the
        ' selected row still stands out.
        Home.DGV.RowsDefaultCellStyle.BackColor = Color.FromArgb(20, 20, 20)
        Home.DGV.RowsDefaultCellStyle.ForeColor = Color.White

        Home.DGV.RowsDefaultCellStyle.SelectionBackColor = Color.FromArgb(48, 48, 48)
        Home.DGV.RowsDefaultCellStyle.SelectionForeColor = Color.White

        Home.LanguageBtn.ColorScheme = ThirteenButton.ColorSchemes.Dark
        Home.ReadBtn.ColorScheme = ThirteenButton.ColorSchemes.Dark
        Home.FavBtn.ColorScheme = ThirteenButton.ColorSchemes.Dark
        ' The light-colored logo goes on the dark background; Light swaps in the Dark_ variants,
        ' 48 on Home and 96 on About.
        Home.FalconLogo.BackgroundImage = My.Resources.Falcon_48

        ' FL, Panel1 and Panel3 share the grid's 20,20,20 so the panels blend with the rows.
        Home.FL.BackColor = Color.FromArgb(20, 20, 20)
        Home.FL.ForeColor = Color.White

        Home.AboutBtn.ColorScheme = ThirteenButton.ColorSchemes.Dark


        Home.Panel1.BackColor = Color.FromArgb(20, 20, 20)
        ' ThirteenTextBox2 and ThirteenButton2 have their own ColorSchemes enums, separate from
        ' ThirteenTextBox and ThirteenButton.
        Home.DefineTxt.ColorScheme = ThirteenTextBox2.ColorSchemes.Dark
        Home.ClearBtn.ColorScheme = ThirteenButton2.ColorSchemes.Dark

        Home.CopyFLBtn.LinkColor = Color.White
        Home.ClearFLBtn.LinkColor = Color.White
        Home.DeleteFLBtn.LinkColor = Color.White
        Home.SaveAsTxtBtn.LinkColor = Color.White

        Home.Panel3.BackColor = Color.FromArgb(20, 20, 20)

        '############################################################################################################

        About.Label1.ForeColor = Color.White
        About.Label2.ForeColor = Color.White

        ' The About controls are styled in the same call as Home, so both windows change together.
        About.SendBtn.ColorScheme = ThirteenButton.ColorSchemes.Dark

        About.TC.ColorScheme = ThirteenTabControl.ColorSchemes.Dark
        About.SubjectTxt.ColorScheme = ThirteenTextBox.ColorSchemes.Dark
        About.BodyTxt.ColorScheme = ThirteenTextBox.ColorSchemes.Dark

        About.AboutForm.ColorScheme = ThirteenForm.ColorSchemes.Dark
        About.FalconSiteBtn.ColorScheme = ThirteenButton.ColorSchemes.Dark
        About.CheckForNewVersionBtn.ColorScheme = ThirteenButton.ColorSchemes.Dark
        About.OKBtn.ColorScheme = ThirteenButton.ColorSchemes.Dark
        About.FalconLogo.BackgroundImage = My.Resources.Falcon_96

    End Sub

    ''' <summary>
    ''' Mirrors Dark control for control, using white backgrounds, black text and Silver for the
    ''' selection.
    ''' </summary>
    Public Sub Light()
        Home.FalconForm.ColorScheme = ThirteenForm.ColorSchemes.Light

        Home.FalconControlBox.ColorScheme = ThirteenControlBox.ColorSchemes.Light

        Home.FalconTabControl.ColorScheme = ThirteenTabControl.ColorSchemes.Light
        Home.SearchTxt.ColorScheme = ThirteenTextBox.ColorSchemes.Light

        Home.ThemeBtn.LinkColor = Color.Black
        Home.ontopBtn.LinkColor = Color.Black
        Home.TransparentBtn.LinkColor = Color.Black

        Home.DGV.RowsDefaultCellStyle.BackColor = Color.White
        Home.DGV.RowsDefaultCellStyle.ForeColor = Color.Black

        ' Silver keeps the selected row distinguishable against the white rows.
        Home.DGV.RowsDefaultCellStyle.SelectionBackColor = Color.Silver
        Home.DGV.RowsDefaultCellStyle.SelectionForeColor = Color.Black

        Home.LanguageBtn.ColorScheme = ThirteenButton.ColorSchemes.Light
        Home.ReadBtn.ColorScheme = ThirteenButton.ColorSchemes.Light
        Home.FavBtn.ColorScheme = ThirteenButton.ColorSchemes.Light
        Home.FalconLogo.BackgroundImage = My.Resources.Dark_Falcon_48

        Home.FL.BackColor = Color.White
        Home.FL.ForeColor = Color.Black

        Home.AboutBtn.ColorScheme = ThirteenButton.ColorSchemes.Light

        Home.Panel1.BackColor = Color.White
        Home.DefineTxt.ColorScheme = ThirteenTextBox2.ColorSchemes.Light
        Home.ClearBtn.ColorScheme = ThirteenButton2.ColorSchemes.Light

        Home.CopyFLBtn.LinkColor = Color.Black
        Home.ClearFLBtn.LinkColor = Color.Black
        Home.DeleteFLBtn.LinkColor = Color.Black
        Home.SaveAsTxtBtn.LinkColor = Color.Black

        Home.Panel3.BackColor = Color.White

        '############################################################################################################

        About.Label1.ForeColor = Color.Black
        About.Label2.ForeColor = Color.Black

        About.SendBtn.ColorScheme = ThirteenButton.ColorSchemes.Light

        About.TC.ColorScheme = ThirteenTabControl.ColorSchemes.Light
        About.SubjectTxt.ColorScheme = ThirteenTextBox.ColorSchemes.Light
        About.BodyTxt.ColorScheme = ThirteenTextBox.ColorSchemes.Light

        About.AboutForm.ColorScheme = ThirteenForm.ColorSchemes.Light
        About.FalconSiteBtn.ColorScheme = ThirteenButton.ColorSchemes.Light
        About.CheckForNewVersionBtn.ColorScheme = ThirteenButton.ColorSchemes.Light
        About.OKBtn.ColorScheme = ThirteenButton.ColorSchemes.Light
        About.FalconLogo.BackgroundImage = My.Resources.Dark_Falcon_96

    End Sub
End Class
