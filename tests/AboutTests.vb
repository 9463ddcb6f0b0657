Imports System.IO
Imports System.Reflection
Imports FalconDictionary.My

''' <summary>About's jobs, against the update-site and mail stand-ins that tests/run starts.</summary>
Public Class AboutTests
    Implements IDisposable
    ''' <summary>
    ''' The default instance from My.Forms is the one the program itself shows, and Dispose sets it
    ''' to Nothing so each test gets a fresh About.
    ''' </summary>
    Private ReadOnly About As FalconDictionary.About = MyProject.Forms.About
    Private ReadOnly Mail As String = Environment.GetEnvironmentVariable("FALCON_MAIL")

    Public Sub New()
        About.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The tests set settings through the indexer without saving, so Reload drops them.
        MySettings.Default.Reload()
        MyProject.Forms.About = Nothing
    End Sub

    ''' <summary>Clicks Button and returns the text of the message box it opens, answered with Answer.</summary>
    Private Function MessageAfter(Button As Button, Optional Answer As DialogResult = DialogResult.OK) As String
        Dim Text As String = Nothing
        Answering(Sub(Box)
                      ' The box's text is read from its non-public msgbox_text field, and setting
                      ' DialogResult closes the box with Answer.
                      Text = Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Box)
                      Box.DialogResult = Answer
                  End Sub, AddressOf Button.PerformClick)
        Return Text
    End Function

    <Fact>
    Public Sub VersionTwoIsUpToDate()
        MySettings.Default("UpdateUrl") = "http://127.0.0.1:8765/version.html"
        Assert.Equal("Falcon Dictionary Is Up To Date", MessageAfter(About.CheckForNewVersionBtn))
    End Sub

    <Fact>
    Public Sub AHigherVersionAsksAboutTheNewOne()
        ' Writes a page whose second line is 3 into the folder named by FALCON_SITE, which the
        ' test then fetches from port 8765 as next.html.
        File.WriteAllText(Path.Combine(Environment.GetEnvironmentVariable("FALCON_SITE"), "next.html"), "Falcon Dictionary" & vbLf & "3")
        MySettings.Default("UpdateUrl") = "http://127.0.0.1:8765/next.html"
        Assert.StartsWith("New Version Is Available", MessageAfter(About.CheckForNewVersionBtn, DialogResult.No))
    End Sub

    <Fact>
    Public Sub NoAnswerFromTheSiteSaysNotConnected()
        MySettings.Default("UpdateUrl") = "http://127.0.0.1:9/version.html"
        Assert.Equal("Not Connected To The Internet !", MessageAfter(About.CheckForNewVersionBtn))
    End Sub

    <Fact>
    Public Sub FeedbackNeedsSubjectAndBodyThenArrivesByMail()
        MySettings.Default("SmtpHost") = "localhost"
        ' Index 1 brings up the second tab, where the subject and body boxes are.
        About.TC.SelectedIndex = 1
        About.BodyTxt.Text = "The word tree is missing its Arabic."
        Assert.Equal("Please Fill All TextBoxes", MessageAfter(About.SendBtn))
        ' A refused send must write no message file.
        Assert.Empty(Directory.GetFiles(Mail, "*.eml"))
        About.SubjectTxt.Text = "Missing word"
        Assert.StartsWith("Thanks", MessageAfter(About.SendBtn))
        ' Single fails unless exactly one .eml file exists, so the mail folder must hold none
        ' before this test.
        Dim Message = File.ReadAllText(Directory.GetFiles(Mail, "*.eml").Single())
        Assert.Contains("Subject: Missing word", Message)
        Assert.Contains("The word tree is missing its Arabic.", Message)
    End Sub

    <Fact>
    Public Sub OKClosesAbout()
        About.OKBtn.PerformClick()
        ' Clicking OK must close and dispose the form, not just hide it.
        Assert.True(About.IsDisposed)
    End Sub
End Class
