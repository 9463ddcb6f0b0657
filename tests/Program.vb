Imports FalconDictionary.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Reaches the program's own forms the way its code does: the default instances in My.Forms.</summary>
Module Program
    Function ShownHome() As FalconDictionary.Home
        MyProject.Forms.Home.Show()
        Return MyProject.Forms.Home
    End Function

    Function SelectedEnglish(H As FalconDictionary.Home) As String
        Return H.DGV.Rows(H.DGV.SelectedCells(0).RowIndex).Cells(0).Value
    End Function
End Module
