Public Class TypeVol

    ''' <summary>
    ''' Set by any edit or row removal and cleared on save.
    ''' </summary>
    Public modifvalid As Boolean = False

    Private Sub TypeVol_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' .NET validates the focused grid before FormClosing, which ends the cell being typed and so
        ' sets modifvalid; Mono does not.
        Me.DataGridView1.EndEdit()
        If modifvalid Then
            Dim MsgRep As MsgBoxResult
            MsgRep = MsgBox("Vous n'avez pas enregistré les modifications, voulez vous quitter ?", MsgBoxStyle.OkCancel)
            If MsgRep = MsgBoxResult.Cancel Then

                e.Cancel = True

            End If
        End If

    End Sub

    Private Sub TypeVol_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TypeVolTableAdapter.Fill(Me.Carnet_de_volDataSet.TypeVol)
        ' Mono's grid raises RowsRemoved while the table fills; nothing has been changed yet.
        modifvalid = False

    End Sub

    Private Sub DataGridView1_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        modifvalid = True
    End Sub

    'Desactive le bouton delete si la cellule contient un des cas par default
    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter

        ' A new row has a DBNull label, so the delete button keeps its previous state.
        If DataGridView1.CurrentRow.Cells("Libelle").Value IsNot DBNull.Value Then

            Select Case DataGridView1.CurrentRow.Cells("Libelle").Value
                ' These are the built-in flight types, the same names as the Nature list.
                Case "Vol Local", "Tours de Piste", "Baptême", "Navigation", "Instructeur", "Simulateur"
                    BindingNavigatorDeleteItem.Available = False
                Case Else
                    BindingNavigatorDeleteItem.Available = True
            End Select

        End If

    End Sub

    'Sauvegarde des données 
    Private Sub EnregistrerToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistrerToolStripButton.Click

        ' Validate and EndEdit push the pending cell edit into the data row first; without them
        ' UpdateAll would miss the last edit.
        ' Mono's Validate does nothing: the grid's EndEdit pushes the cell, as .NET's Validate does.
        Me.DataGridView1.EndEdit()
        Me.Validate()
        Me.TypeVolBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.Carnet_de_volDataSet)
        ' Cleared only after UpdateAll returns, so a failed save keeps the close prompt active.
        modifvalid = False

    End Sub

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        modifvalid = True
    End Sub

    Private Sub TypeVolBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles TypeVolBindingSource.ListChanged
        SuivreListe(DataGridView1, TypeVolBindingSource, e)
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' Runs before the navigator's own delete. Mono keeps the grid editing the removed row and
        ' writes that edit into the next row; the edit is dropped with its row, as on Windows.
        ' Mono leaves no control focused once the edit box is gone; the grid takes the keyboard
        ' back, as on Windows.
        DataGridView1.CancelEdit()
        DataGridView1.Focus()
    End Sub

    Private Sub DataGridView1_RowsRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsRemovedEventArgs) Handles DataGridView1.RowsRemoved
        modifvalid = True
        ' Mono's grid marks the row after the removed one while the binding source moves one
        ' further; the position follows the grid, as on Windows.
        If DataGridView1.CurrentRow IsNot Nothing Then TypeVolBindingSource.Position = DataGridView1.CurrentRow.Index
    End Sub
End Class
