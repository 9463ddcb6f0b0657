''' <summary>
''' Builds a four-column word table from four resource texts, one entry per line, binds it to the
''' grid on Home, and lets Search narrow the rows and jump within them. GetData must run before
''' Search, because the filter names columns that exist only once GetData adds them. The grid shows
''' DT's default view, so setting its RowFilter changes the visible rows.
''' </summary>
Public Class Database
    Dim DT As New DataTable("Words")
    Dim En, Ku, Ar, Define As New ListBox
    Public Sub GetData()
        Dim EnTB As New TextBox : EnTB.Text = My.Resources.English
        For Each Line In EnTB.Lines
            En.Items.Add(Line)
        Next

        Dim KuTB As New TextBox : KuTB.Text = My.Resources.Kurdish
        For Each Line In KuTB.Lines
            Ku.Items.Add(Line)
        Next

        Dim ArTB As New TextBox : ArTB.Text = My.Resources.Arabic
        For Each Line In ArTB.Lines
            Ar.Items.Add(Line)
        Next

        Dim DefineTB As New TextBox : DefineTB.Text = My.Resources.Define
        For Each Line In DefineTB.Lines
            Define.Items.Add(Line)
        Next

        DT.Columns.Add("English", Type.GetType("System.String"))
        DT.Columns.Add("Kurdish", Type.GetType("System.String"))
        DT.Columns.Add("Arabic", Type.GetType("System.String"))
        DT.Columns.Add("Define", Type.GetType("System.String"))
        ' Rows pair lines by index, driven by the English count, so each other resource needs at
        ' least as many lines; three English lines and two Kurdish lines make Items(2) throw.
        For i = 0 To En.Items.Count - 1
            DT.Rows.Add(En.Items(i).ToString, Ku.Items(i).ToString, Ar.Items(i).ToString, Define.Items(i).ToString)
        Next
        Home.DGV.DataSource = DT

        ' The Define column stays in DT but is hidden in the grid.
        Home.DGV.Columns(3).Visible = False
        Home.DGV.ClearSelection()
        Home.DGV.Columns(0).Width = 100
        Home.DGV.Columns(1).Width = 230
        Home.DGV.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        Home.DGV.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
    End Sub

    Public Sub Search(ByVal Word As String)
        Dim ColumnIndex As Integer
        ' Doubling single quotes keeps the word inside the quoted filter literal; brackets and
        ' wildcards are put in brackets so that Like takes them as plain characters.
        Dim FilterWord As String = Replace(Text.RegularExpressions.Regex.Replace(Word, "[\[\]*%]", "[$0]"), "'", "''")
        ' With any other Language value the filter keeps its previous value and ColumnIndex stays
        ' 0.
        If My.Settings.Language = "En" Then
            DT.DefaultView.RowFilter = "English Like '%" & FilterWord & "%'"
            ColumnIndex = 0
        ElseIf My.Settings.Language = "Ku" Then
            DT.DefaultView.RowFilter = "Kurdish Like '%" & FilterWord & "%'"
            ColumnIndex = 1
        ElseIf My.Settings.Language = "Ar" Then
            DT.DefaultView.RowFilter = "Arabic Like '%" & FilterWord & "%'"
            ColumnIndex = 2
        End If

        ' SLB takes the searched column in grid order, so its indices are grid row indices; the
        ' loop leaves out the last grid row.
        Dim SLB As New ListBox
        With Home.DGV
            For i = 0 To .RowCount - 2
                SLB.Items.Add(.Item(ColumnIndex, i).Value)
            Next
        End With

        Try
            ' An exact match wins; otherwise FindString takes the first entry beginning with Word,
            ' and if none does, the -1 index throws and the empty Catch leaves the grid unchanged.
            If SLB.FindStringExact(Word) > -1 Then
                Home.DGV.FirstDisplayedScrollingRowIndex = SLB.FindStringExact(Word)
                Home.DGV.Item(ColumnIndex, SLB.FindStringExact(Word)).Selected = True
            ElseIf SLB.FindStringExact(Word) = -1 Then
                Home.DGV.FirstDisplayedScrollingRowIndex = SLB.FindString(Word)
                Home.DGV.Item(ColumnIndex, SLB.FindString(Word)).Selected = True
            End If
        Catch ex As Exception

        End Try
    End Sub


End Class
