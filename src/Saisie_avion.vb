Public Class Saisie_avion
    Public kp As Char
    Public intNbFrappe As Integer = 0

    Private Sub Saisie_avion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AvionTableAdapter1.Fill(Me.Carnet_de_volDataSet.avion)

    End Sub

    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Dim i As Integer
        Dim rep As MsgBoxResult

        ' Button2 makes No the default, so pressing Enter keeps the record. The DialogResult is
        ' compared as a MsgBoxResult; both give Yes the value 6.
        rep = MessageBox.Show(Me, "Etes vous sûr de vouloir supprimer cet enregistrement ?", "", _
                MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, _
                MessageBoxDefaultButton.Button2)

        If rep = MsgBoxResult.Yes Then
            ' RemoveAt would throw on an empty list.
            If AvionBindingSource.Count > 0 Then
                ' Mono keeps the grid editing the removed row and writes that edit into the next
                ' row; the edit is dropped with its row, as on Windows.
                Me.DataGridView1.CancelEdit()
                i = AvionBindingSource.Position.ToString
                AvionBindingSource.RemoveAt(i)
                ' Mono's grid marks the row after the removed one while the binding source
                ' moves one further; the position follows the grid, as on Windows.
                If Me.DataGridView1.CurrentRow IsNot Nothing Then AvionBindingSource.Position = Me.DataGridView1.CurrentRow.Index
            End If
        End If
    End Sub

    Private Sub Saisie_avion_FormClosing(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.FormClosing
        ' Validate pushes the cell being typed into its row and EndEdit commits that row; without
        ' them the last edit is left out of UpdateAll.
        ' Mono's Validate does nothing: the grid's EndEdit pushes the cell, as .NET's Validate does.
        Me.DataGridView1.EndEdit()
        Me.Validate()
        Me.AvionBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.Carnet_de_volDataSet)
    End Sub

    Private Sub EnregistrerToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistrerToolStripButton.Click
        Me.DataGridView1.EndEdit()
        Me.Validate()
        Me.AvionBindingSource.EndEdit()
        Me.TableAdapterManager1.UpdateAll(Me.Carnet_de_volDataSet)
    End Sub

    Private Sub AvionBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles AvionBindingSource.ListChanged
        SuivreListe(Me.DataGridView1, Me.AvionBindingSource, e)
    End Sub

    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        ' Only text columns get a TextBox editor; the simulator checkbox column does not.
        If TypeOf e.Control Is TextBox Then
            CType(e.Control, TextBox).CharacterCasing = CharacterCasing.Upper
        End If
    End Sub

End Class
