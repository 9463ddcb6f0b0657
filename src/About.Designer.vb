<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.AboutForm = New FalconDictionary.ThirteenForm()
        Me.TC = New FalconDictionary.ThirteenTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.FalconLogo = New System.Windows.Forms.PictureBox()
        Me.FalconSiteBtn = New FalconDictionary.ThirteenButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.SendBtn = New FalconDictionary.ThirteenButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BodyTxt = New FalconDictionary.ThirteenTextBox()
        Me.SubjectTxt = New FalconDictionary.ThirteenTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckForNewVersionBtn = New FalconDictionary.ThirteenButton()
        Me.OKBtn = New FalconDictionary.ThirteenButton()
        Me.AboutForm.SuspendLayout()
        Me.TC.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.FalconLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'AboutForm
        '
        Me.AboutForm.AccentColor = System.Drawing.Color.DodgerBlue
        Me.AboutForm.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.AboutForm.ColorScheme = FalconDictionary.ThirteenForm.ColorSchemes.Dark
        Me.AboutForm.Controls.Add(Me.TC)
        Me.AboutForm.Controls.Add(Me.CheckForNewVersionBtn)
        Me.AboutForm.Controls.Add(Me.OKBtn)
        Me.AboutForm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AboutForm.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.AboutForm.ForeColor = System.Drawing.Color.White
        Me.AboutForm.Location = New System.Drawing.Point(0, 0)
        Me.AboutForm.Name = "AboutForm"
        Me.AboutForm.Size = New System.Drawing.Size(411, 260)
        Me.AboutForm.TabIndex = 0
        Me.AboutForm.Text = "Falcon Dictionary"
        '
        'TC
        '
        Me.TC.AccentColor = System.Drawing.Color.DodgerBlue
        Me.TC.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TC.ColorScheme = FalconDictionary.ThirteenTabControl.ColorSchemes.Dark
        Me.TC.Controls.Add(Me.TabPage1)
        Me.TC.Controls.Add(Me.TabPage2)
        Me.TC.ForeColor = System.Drawing.Color.White
        Me.TC.Location = New System.Drawing.Point(11, 41)
        Me.TC.Name = "TC"
        Me.TC.SelectedIndex = 0
        Me.TC.Size = New System.Drawing.Size(388, 173)
        Me.TC.TabIndex = 11
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.FalconLogo)
        Me.TabPage1.Controls.Add(Me.FalconSiteBtn)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(380, 144)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "About"
        '
        'FalconLogo
        '
        Me.FalconLogo.BackgroundImage = My.Resources.Resources.Falcon_96
        Me.FalconLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.FalconLogo.Location = New System.Drawing.Point(6, 6)
        Me.FalconLogo.Name = "FalconLogo"
        Me.FalconLogo.Size = New System.Drawing.Size(106, 102)
        Me.FalconLogo.TabIndex = 4
        Me.FalconLogo.TabStop = False
        '
        'FalconSiteBtn
        '
        Me.FalconSiteBtn.AccentColor = System.Drawing.Color.DodgerBlue
        Me.FalconSiteBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.FalconSiteBtn.ColorScheme = FalconDictionary.ThirteenButton.ColorSchemes.Dark
        Me.FalconSiteBtn.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.FalconSiteBtn.ForeColor = System.Drawing.Color.White
        Me.FalconSiteBtn.Location = New System.Drawing.Point(6, 114)
        Me.FalconSiteBtn.Name = "FalconSiteBtn"
        Me.FalconSiteBtn.Size = New System.Drawing.Size(168, 24)
        Me.FalconSiteBtn.TabIndex = 0
        Me.FalconSiteBtn.Text = "Falcon Dictionary Site"
        Me.FalconSiteBtn.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.5!)
        Me.Label2.Location = New System.Drawing.Point(118, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(222, 80)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Name: Falcon Dictionary" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Languages: English - Kurdish - Arabic" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Versi" &
    "on: 2.1.1.1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copyright ©  2017" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Programmer: Lanrazo Tellatro"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.SendBtn)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.BodyTxt)
        Me.TabPage2.Controls.Add(Me.SubjectTxt)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(380, 144)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Feedback"
        '
        'SendBtn
        '
        Me.SendBtn.AccentColor = System.Drawing.Color.DodgerBlue
        Me.SendBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SendBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.SendBtn.ColorScheme = FalconDictionary.ThirteenButton.ColorSchemes.Dark
        Me.SendBtn.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SendBtn.ForeColor = System.Drawing.Color.White
        Me.SendBtn.Location = New System.Drawing.Point(275, 115)
        Me.SendBtn.Name = "SendBtn"
        Me.SendBtn.Size = New System.Drawing.Size(99, 23)
        Me.SendBtn.TabIndex = 10
        Me.SendBtn.Text = "Send"
        Me.SendBtn.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 16)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Subject"
        '
        'BodyTxt
        '
        Me.BodyTxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.BodyTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.BodyTxt.ColorScheme = FalconDictionary.ThirteenTextBox.ColorSchemes.Dark
        Me.BodyTxt.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.BodyTxt.ForeColor = System.Drawing.Color.White
        Me.BodyTxt.Location = New System.Drawing.Point(69, 37)
        Me.BodyTxt.Multiline = True
        Me.BodyTxt.Name = "BodyTxt"
        Me.BodyTxt.Size = New System.Drawing.Size(305, 72)
        Me.BodyTxt.TabIndex = 4
        Me.BodyTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SubjectTxt
        '
        Me.SubjectTxt.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.SubjectTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SubjectTxt.ColorScheme = FalconDictionary.ThirteenTextBox.ColorSchemes.Dark
        Me.SubjectTxt.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.SubjectTxt.ForeColor = System.Drawing.Color.White
        Me.SubjectTxt.Location = New System.Drawing.Point(69, 6)
        Me.SubjectTxt.Name = "SubjectTxt"
        Me.SubjectTxt.Size = New System.Drawing.Size(305, 23)
        Me.SubjectTxt.TabIndex = 5
        Me.SubjectTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 37)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Body"
        '
        'CheckForNewVersionBtn
        '
        Me.CheckForNewVersionBtn.AccentColor = System.Drawing.Color.DodgerBlue
        Me.CheckForNewVersionBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckForNewVersionBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.CheckForNewVersionBtn.ColorScheme = FalconDictionary.ThirteenButton.ColorSchemes.Dark
        Me.CheckForNewVersionBtn.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CheckForNewVersionBtn.ForeColor = System.Drawing.Color.White
        Me.CheckForNewVersionBtn.Location = New System.Drawing.Point(11, 224)
        Me.CheckForNewVersionBtn.Name = "CheckForNewVersionBtn"
        Me.CheckForNewVersionBtn.Size = New System.Drawing.Size(209, 24)
        Me.CheckForNewVersionBtn.TabIndex = 0
        Me.CheckForNewVersionBtn.Text = "Check For New Version"
        Me.CheckForNewVersionBtn.UseVisualStyleBackColor = False
        '
        'OKBtn
        '
        Me.OKBtn.AccentColor = System.Drawing.Color.DodgerBlue
        Me.OKBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OKBtn.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.OKBtn.ColorScheme = FalconDictionary.ThirteenButton.ColorSchemes.Dark
        Me.OKBtn.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.OKBtn.ForeColor = System.Drawing.Color.White
        Me.OKBtn.Location = New System.Drawing.Point(314, 224)
        Me.OKBtn.Name = "OKBtn"
        Me.OKBtn.Size = New System.Drawing.Size(85, 24)
        Me.OKBtn.TabIndex = 0
        Me.OKBtn.Text = "OK"
        Me.OKBtn.UseVisualStyleBackColor = False
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(411, 260)
        Me.Controls.Add(Me.AboutForm)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About"
        Me.TopMost = True
        Me.AboutForm.ResumeLayout(False)
        Me.TC.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.FalconLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AboutForm As FalconDictionary.ThirteenForm
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckForNewVersionBtn As FalconDictionary.ThirteenButton
    Friend WithEvents FalconSiteBtn As FalconDictionary.ThirteenButton
    Friend WithEvents OKBtn As FalconDictionary.ThirteenButton
    Friend WithEvents FalconLogo As PictureBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents BodyTxt As ThirteenTextBox
    Friend WithEvents SubjectTxt As ThirteenTextBox
    Friend WithEvents SendBtn As ThirteenButton
    Friend WithEvents TC As ThirteenTabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
End Class
