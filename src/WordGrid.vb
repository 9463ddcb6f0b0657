''' <summary>
''' The word grid. It is read-only, so its new-row line never adds a row to the word table: Mono's grid
''' moves onto that line, when a search that found nothing is followed by one that finds words, and
''' would add an empty word there and stop following the table's filter.
''' </summary>
Public Class WordGrid
    Inherits DataGridView

    Protected Overrides Sub OnUserAddedRow(e As DataGridViewRowEventArgs)
    End Sub
End Class
