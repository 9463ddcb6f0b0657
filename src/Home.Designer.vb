<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Home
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
        Me.FalconForm = New FalconDictionary.ThirteenForm()
        Me.FalconControlBox = New FalconDictionary.ThirteenControlBox()
        Me.ThemeBtn = New System.Windows.Forms.LinkLabel()
        Me.ontopBtn = New System.Windows.Forms.LinkLabel()
        Me.TransparentBtn = New System.Windows.Forms.LinkLabel()
        Me.FalconTabControl = New FalconDictionary.ThirteenTabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.FalconLogo = New System.Windows.Forms.PictureBox()
        Me.SearchTxt = New FalconDictionary.ThirteenTextBox()
        Me.LanguageBtn = New FalconDictionary.ThirteenButton()
        Me.ReadBtn = New FalconDictionary.ThirteenButton()
        Me.FavBtn = New FalconDictionary.ThirteenButton()
        Me.AboutBtn = New FalconDictionary.ThirteenButton()
        Me.DGV = New FalconDictionary.WordGrid()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DefineTxt = New FalconDictionary.ThirteenTextBox2()
        Me.ClearBtn = New FalconDictionary.ThirteenButton2()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.FL = New System.Windows.Forms.ListBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.CopyFLBtn = New System.Windows.Forms.LinkLabel()
        Me.ClearFLBtn = New System.Windows.Forms.LinkLabel()
        Me.DeleteFLBtn = New System.Windows.Forms.LinkLabel()
        Me.SaveAsTxtBtn = New System.Windows.Forms.LinkLabel()
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog()
        Me.FalconForm.SuspendLayout()
        Me.FalconTabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.FalconLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'FalconForm
        '
        Me.FalconForm.Controls.Add(Me.FalconControlBox)
        Me.FalconForm.Controls.Add(Me.ThemeBtn)
        Me.FalconForm.Controls.Add(Me.ontopBtn)
        Me.FalconForm.Controls.Add(Me.TransparentBtn)
        Me.FalconForm.Controls.Add(Me.FalconTabControl)
        Me.FalconForm.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.FalconForm.Size = New System.Drawing.Size(560, 430)
        Me.FalconForm.Text = "Falcon Dictionary"
        '
        'FalconControlBox
        '
        Me.FalconControlBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FalconControlBox.Location = New System.Drawing.Point(490, 8)
        Me.FalconControlBox.Size = New System.Drawing.Size(60, 24)
        '
        'ThemeBtn
        '
        Me.ThemeBtn.AutoSize = True
        Me.ThemeBtn.Location = New System.Drawing.Point(180, 12)
        '
        'ontopBtn
        '
        Me.ontopBtn.AutoSize = True
        Me.ontopBtn.Location = New System.Drawing.Point(300, 12)
        Me.ontopBtn.Text = "On Top"
        '
        'TransparentBtn
        '
        Me.TransparentBtn.AutoSize = True
        Me.TransparentBtn.Location = New System.Drawing.Point(370, 12)
        Me.TransparentBtn.Text = "Transparent"
        '
        'FalconTabControl
        '
        Me.FalconTabControl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FalconTabControl.Controls.Add(Me.TabPage1)
        Me.FalconTabControl.Controls.Add(Me.TabPage2)
        Me.FalconTabControl.Location = New System.Drawing.Point(10, 40)
        Me.FalconTabControl.Size = New System.Drawing.Size(540, 380)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.FalconLogo)
        Me.TabPage1.Controls.Add(Me.SearchTxt)
        Me.TabPage1.Controls.Add(Me.LanguageBtn)
        Me.TabPage1.Controls.Add(Me.ReadBtn)
        Me.TabPage1.Controls.Add(Me.FavBtn)
        Me.TabPage1.Controls.Add(Me.AboutBtn)
        Me.TabPage1.Controls.Add(Me.DGV)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Text = "Dictionary"
        '
        'FalconLogo
        '
        Me.FalconLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.FalconLogo.Location = New System.Drawing.Point(6, 6)
        Me.FalconLogo.Size = New System.Drawing.Size(48, 48)
        '
        'SearchTxt
        '
        Me.SearchTxt.Location = New System.Drawing.Point(60, 18)
        Me.SearchTxt.Size = New System.Drawing.Size(190, 23)
        '
        'LanguageBtn
        '
        Me.LanguageBtn.Location = New System.Drawing.Point(256, 17)
        Me.LanguageBtn.Size = New System.Drawing.Size(44, 25)
        '
        'ReadBtn
        '
        Me.ReadBtn.Location = New System.Drawing.Point(306, 17)
        Me.ReadBtn.Size = New System.Drawing.Size(60, 25)
        Me.ReadBtn.Text = "Read"
        '
        'FavBtn
        '
        Me.FavBtn.Location = New System.Drawing.Point(372, 17)
        Me.FavBtn.Size = New System.Drawing.Size(84, 25)
        Me.FavBtn.Text = "Favourite"
        '
        'AboutBtn
        '
        Me.AboutBtn.Location = New System.Drawing.Point(462, 17)
        Me.AboutBtn.Size = New System.Drawing.Size(64, 25)
        Me.AboutBtn.Text = "About"
        '
        'DGV
        '
        Me.DGV.AllowUserToDeleteRows = False
        Me.DGV.ReadOnly = True
        Me.DGV.RowHeadersVisible = False
        Me.DGV.MultiSelect = False
        Me.DGV.Location = New System.Drawing.Point(6, 60)
        Me.DGV.Size = New System.Drawing.Size(520, 200)
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DefineTxt)
        Me.Panel1.Controls.Add(Me.ClearBtn)
        Me.Panel1.Location = New System.Drawing.Point(6, 266)
        Me.Panel1.Size = New System.Drawing.Size(520, 80)
        '
        'DefineTxt
        '
        Me.DefineTxt.Multiline = True
        Me.DefineTxt.ReadOnly = True
        Me.DefineTxt.Size = New System.Drawing.Size(430, 80)
        '
        'ClearBtn
        '
        Me.ClearBtn.Location = New System.Drawing.Point(440, 0)
        Me.ClearBtn.Size = New System.Drawing.Size(80, 25)
        Me.ClearBtn.Text = "Clear"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.FL)
        Me.TabPage2.Controls.Add(Me.Panel3)
        Me.TabPage2.Text = "Favourite List"
        '
        'FL
        '
        Me.FL.Location = New System.Drawing.Point(6, 6)
        Me.FL.Size = New System.Drawing.Size(520, 300)
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.CopyFLBtn)
        Me.Panel3.Controls.Add(Me.ClearFLBtn)
        Me.Panel3.Controls.Add(Me.DeleteFLBtn)
        Me.Panel3.Controls.Add(Me.SaveAsTxtBtn)
        Me.Panel3.Location = New System.Drawing.Point(6, 312)
        Me.Panel3.Size = New System.Drawing.Size(520, 30)
        '
        'CopyFLBtn
        '
        Me.CopyFLBtn.AutoSize = True
        Me.CopyFLBtn.Location = New System.Drawing.Point(6, 6)
        Me.CopyFLBtn.Text = "Copy"
        '
        'ClearFLBtn
        '
        Me.ClearFLBtn.AutoSize = True
        Me.ClearFLBtn.Location = New System.Drawing.Point(70, 6)
        Me.ClearFLBtn.Text = "Clear"
        '
        'DeleteFLBtn
        '
        Me.DeleteFLBtn.AutoSize = True
        Me.DeleteFLBtn.Location = New System.Drawing.Point(134, 6)
        Me.DeleteFLBtn.Text = "Delete"
        '
        'SaveAsTxtBtn
        '
        Me.SaveAsTxtBtn.AutoSize = True
        Me.SaveAsTxtBtn.Location = New System.Drawing.Point(206, 6)
        Me.SaveAsTxtBtn.Text = "Save As Text"
        '
        'SaveDialog
        '
        Me.SaveDialog.Filter = "Text File|*.txt"
        '
        'Home
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 430)
        Me.Controls.Add(Me.FalconForm)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Falcon Dictionary"
        Me.FalconForm.ResumeLayout(False)
        Me.FalconForm.PerformLayout()
        Me.FalconTabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.FalconLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FalconForm As FalconDictionary.ThirteenForm
    Friend WithEvents FalconControlBox As FalconDictionary.ThirteenControlBox
    Friend WithEvents ThemeBtn As LinkLabel
    Friend WithEvents ontopBtn As LinkLabel
    Friend WithEvents TransparentBtn As LinkLabel
    Friend WithEvents FalconTabControl As FalconDictionary.ThirteenTabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents FalconLogo As PictureBox
    Friend WithEvents SearchTxt As ThirteenTextBox
    Friend WithEvents LanguageBtn As ThirteenButton
    Friend WithEvents ReadBtn As ThirteenButton
    Friend WithEvents FavBtn As ThirteenButton
    Friend WithEvents AboutBtn As ThirteenButton
    Friend WithEvents DGV As WordGrid
    Friend WithEvents Panel1 As Panel
    Friend WithEvents DefineTxt As ThirteenTextBox2
    Friend WithEvents ClearBtn As ThirteenButton2
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents FL As ListBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents CopyFLBtn As LinkLabel
    Friend WithEvents ClearFLBtn As LinkLabel
    Friend WithEvents DeleteFLBtn As LinkLabel
    Friend WithEvents SaveAsTxtBtn As LinkLabel
    Friend WithEvents SaveDialog As SaveFileDialog
End Class
