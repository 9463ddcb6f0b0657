' An About dialog that applies the shared theme when it loads and opens the product site on
' request. It also checks a remote page for a newer version number and sends user feedback as an
' email over SMTP. The update check and the mail send each catch any exception and report it in a
' message box, so neither can crash the form.
Imports System.Net
Imports System.Net.Mail
Public Class About

    Private ThemeChanger As New ThemeChanger

    Private Sub CheckForNewVersionBtn_Click(sender As Object, e As EventArgs) Handles CheckForNewVersionBtn.Click
        Try
            ' The downloaded text goes into a TextBox only so that its Lines property splits the
            ' text into lines.
            Dim T As New TextBox
            T.Text = New WebClient().DownloadString(My.Settings.UpdateUrl)
            If T.Text.Count > 1 Then
                ' The second line of the page holds the latest version; a number above this
                ' build's 2 offers the new one.
                If T.Lines(1) = "2" Then
                    MessageBox.Show("Falcon Dictionary Is Up To Date", "Falcon Dictionary", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ElseIf Val(T.Lines(1)) > 2 Then
                    If MessageBox.Show("New Version Is Available" & vbCrLf & "Go To Falcon Dictionary Site To Download New Version", "New Version Is Available", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                        Process.Start("https://dictionary-site.example")
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show("Not Connected To The Internet !", "Falcon Dictionary", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub OKBtn_Click(sender As Object, e As EventArgs) Handles OKBtn.Click
        Me.Close()
    End Sub

    Private Sub FalconSiteBtn_Click(sender As Object, e As EventArgs) Handles FalconSiteBtn.Click
        Process.Start("https://dictionary-site.example")
    End Sub

    Private Sub About_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ThemeChanger.GO()
    End Sub

    Private Sub SendBtn_Click(sender As Object, e As EventArgs) Handles SendBtn.Click
        ' Both fields need at least two characters, and And checks both sides.
        If SubjectTxt.Text.Count > 1 And BodyTxt.Text.Count > 1 Then
            Try
                Using M As New MailMessage()
                    M.Subject = SubjectTxt.Text
                    M.[To].Add("feedback@mail.example")
                    M.From = New MailAddress("feedback@mail.example")
                    M.Body = BodyTxt.Text
                    ' Using disposes the client after the send, whether or not it succeeds.
                    Using smtp As New SmtpClient(My.Settings.SmtpHost)
                        smtp.EnableSsl = True
                        smtp.Credentials = New NetworkCredential("feedback@mail.example", My.Settings.SmtpPassword)
                        smtp.Port = 587
                        smtp.Send(M)
                    End Using
                End Using
                MsgBox("Thanks," & vbNewLine & "Message has been sent with sucess :)")
            Catch ex As Exception
                ' Any failure shows the raw exception text instead of the thank-you message.
                MsgBox(ex.Message)
            End Try
        Else
            MessageBox.Show("Please Fill All TextBoxes", "Falcon Dictionary")
        End If
    End Sub
End Class
