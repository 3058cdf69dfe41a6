''' <summary>
''' Keeps a table form's grid on its binding source's list where Mono's grid parts from Windows'.
''' </summary>
Module Grilles

    ''' <summary>
    ''' Called from the binding source's ListChanged, after the grid has handled the change. Mono's
    ''' grid adds a row for each ItemAdded, also for the second one that a new row raises when it is
    ''' committed, and Mono's BindingSource.AddNew stays on the marked row; the grid keeps the list's
    ''' rows and the new row is marked, as on Windows. On an empty list the position is already on
    ''' the new row and the grid marks no row, so its first cell is made current.
    ''' </summary>
    Sub SuivreListe(ByVal grille As DataGridView, ByVal source As BindingSource, ByVal e As System.ComponentModel.ListChangedEventArgs)
        If grille.Rows.Count > source.Count Then grille.Rows.RemoveAt(grille.Rows.Count - 1)
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            source.Position = e.NewIndex
            If grille.CurrentRow Is Nothing Then grille.CurrentCell = grille(0, e.NewIndex)
        End If
    End Sub

End Module
