Public Class Livre

    Private Sub Livre_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.LivreTableAdapter.Fill(Me.Carnet_de_volDataSet.Livre)
        'positionner le curseur sur le dernier enregistrement
        Dim largeur As Long
        largeur = Me.Carnet_de_volDataSet.Livre.Count.ToString
        ' The position is set to the row count, one past the last index, and the binding source
        ' clamps it to the last row.
        CType(DataGridView1.DataSource, BindingSource).Position() = largeur
    End Sub

    Private Sub Livre_FormClosing(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        ' Validate and EndEdit commit the pending cell edit to the table before it is saved.
        ' Mono's Validate does nothing: the grid's EndEdit pushes the cell, as .NET's Validate does.
        Me.DataGridView1.EndEdit()
        Me.Validate()
        Me.LivreBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.Carnet_de_volDataSet)
    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        ' With no line in the ledger there is nothing to delete.
        If DataGridView1.CurrentRow Is Nothing Then Return
        ' Only rows whose page cell is empty may be deleted.
        If DataGridView1.CurrentRow.Cells("PAGEDataGridViewTextBoxColumn").Value.Equals(DBNull.Value) = False Then ' il ne s'agit pas d'un enregistrement de mouvement donc '
            MsgBox("Ce n'est pas un mouvement de régularisation, suppression impossible", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
            Return
        End If
        Dim intResultat As MsgBoxResult
        intResultat = MessageBox.Show(Me, "Etes vous sûr de vouloir supprimer cet enregistrement ?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
        If intResultat = MsgBoxResult.Yes Then
            If Me.LivreBindingSource.Count > 0 Then
                ' Mono keeps the grid editing the removed line and writes that edit into the next
                ' line; the edit is dropped with its line, as on Windows.
                Me.DataGridView1.CancelEdit()
                Me.LivreBindingSource.RemoveCurrent()
                ' Mono's grid marks the row after the removed one while the binding source
                ' moves one further; the position follows the grid, as on Windows.
                If Me.DataGridView1.CurrentRow IsNot Nothing Then Me.LivreBindingSource.Position = Me.DataGridView1.CurrentRow.Index
            End If
        End If
    End Sub

    Private Sub LivreBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles LivreBindingSource.ListChanged
        SuivreListe(Me.DataGridView1, Me.LivreBindingSource, e)
    End Sub

    ''' <summary>
    ''' Setting the balance and adjustment cells below raises this event again; those columns fall
    ''' to Case Else, so the recursion stops after one pass.
    ''' </summary>
    Private Sub dataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        ' le calcul du solde ne change que si l'on change les champs debit et crédit
        Dim solde, soldePrecendant As Double
        Dim numRow As Integer
        soldePrecendant = 0
        numRow = e.RowIndex
        ' The first row has no previous row, so its balance starts from zero.
        If e.RowIndex <= 0 Then
            solde = 0
        Else ' surtout pas sur le nouvel enregistrement ou on ne doit pas changer la valeur du solde car la ligne est vierge
            DataGridView1.Rows(e.RowIndex).Cells("DEBITDataGridViewTextBoxColumn").ReadOnly = False
            DataGridView1.Rows(e.RowIndex).Cells("CREDITDataGridViewTextBoxColumn").ReadOnly = False
            numRow = numRow - 1
            soldePrecendant = Montant(DataGridView1.Rows(numRow).Cells("SOLDEDataGridViewTextBoxColumn").Value)
        End If
        Select Case DataGridView1.Columns(e.ColumnIndex).Name
            Case "DEBITDataGridViewTextBoxColumn", "CREDITDataGridViewTextBoxColumn"

                If DataGridView1.Rows(e.RowIndex).Cells(e.ColumnIndex).Value.Equals(DBNull.Value) = False Then

                    ' Debit adds to the previous row's balance and credit subtracts: previous 100
                    ' with debit 30 gives 130, credit 30 gives 70. The balances of later rows then
                    ' move by as much as this one.
                    solde = soldePrecendant + Montant(DataGridView1.Rows(e.RowIndex).Cells("DEBITDataGridViewTextBoxColumn").Value) - Montant(DataGridView1.Rows(e.RowIndex).Cells("CREDITDataGridViewTextBoxColumn").Value)
                    MajSoldesSuivants(e.RowIndex, solde - Montant(DataGridView1.Rows(e.RowIndex).Cells("SOLDEDataGridViewTextBoxColumn").Value))
                    DataGridView1.Rows(e.RowIndex).Cells("SOLDEDataGridViewTextBoxColumn").Value = solde
                    DataGridView1.Rows(e.RowIndex).Cells("REGULDataGridViewTextBoxColumn").Value = True
                End If
            Case "DATEDataGridViewTextBoxColumn"

            Case Else

        End Select


    End Sub

    Private Function Montant(ByVal valeur As Object) As Double
        If valeur Is Nothing OrElse valeur Is DBNull.Value Then Return 0
        Return CDbl(valeur)
    End Function

    ''' <summary>
    ''' Adds ecart to the balance of each row after rowIndex. A flight's line keeps its own rule
    ''' (its debit is taken off, see SaisieVol.MajLivre), so the change is carried rather than
    ''' each balance recomputed; a row with no balance keeps none.
    ''' </summary>
    Private Sub MajSoldesSuivants(ByVal rowIndex As Integer, ByVal ecart As Double)
        For i As Integer = rowIndex + 1 To DataGridView1.Rows.Count - 1
            If DataGridView1.Rows(i).IsNewRow Then Exit For
            Dim cellule = DataGridView1.Rows(i).Cells("SOLDEDataGridViewTextBoxColumn")
            If cellule.Value IsNot DBNull.Value Then cellule.Value = cellule.Value + ecart
        Next
    End Sub
End Class
