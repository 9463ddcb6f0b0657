Imports System.Reflection
Imports FalconDictionary.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Reaches the program's own forms the way its code does: the default instances in My.Forms.</summary>
Module Program
    Function ShownHome() As FalconDictionary.Home
        MyProject.Forms.Home.Show()
        Return MyProject.Forms.Home
    End Function

    Function SelectedEnglish(H As FalconDictionary.Home) As String
        Return H.DGV.SelectedCells(0).OwningRow.Cells(0).Value
    End Function

    ''' <summary>Clicks a link as the mouse does.</summary>
    Sub Click(Link As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Link, {New LinkLabelLinkClickedEventArgs(Link.Links(0))})
    End Sub

    ''' <summary>Runs Body, which opens a modal window, and hands that window to Answer, which closes it.</summary>
    Sub Answering(Answer As Action(Of Form), Body As Action)
        Using T As New Timer With {.Interval = 300}
            AddHandler T.Tick, Sub()
                                   Dim Modal = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(F) F.Modal)
                                   If Modal IsNot Nothing Then T.Stop() : Answer(Modal)
                               End Sub
            T.Start()
            Body()
        End Using
    End Sub
End Module
