Public Class SaisieAirport

    Private Sub SaisieAirport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PaysTableAdapter.Fill(Me.Carnet_de_volDataSet.Pays)
        Me.AirportTableAdapter.FillByOaciLike(Me.Carnet_de_volDataSet.Airport, Me.ToolStripTBOACI.Text)
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.ToolStripTBOACI.Focus()
    End Sub

    Private Sub ToolStripTBOACI_Textchanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTBOACI.TextChanged
        ' ClearBeforeFill is set, so pending rows are saved before each keystroke reloads Airport.
        ' Mono's Validate does nothing: the grid's EndEdit pushes the cell, as .NET's Validate does.
        Me.DataGridView1.EndEdit()
        Me.Validate()
        Me.AirportBindingSource.EndEdit()
        TableAdapterManager1.UpdateAll(Me.Carnet_de_volDataSet)
        Me.AirportTableAdapter.FillByOaciLike(Me.Carnet_de_volDataSet.Airport, Me.ToolStripTBOACI.Text)
    End Sub

    Private Sub SaisieAirport_FormClosing(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosing
        ' Commits the grid's pending cell edit before saving.
        ' Mono's Validate does nothing: the grid's EndEdit pushes the cell, as .NET's Validate does.
        Me.DataGridView1.EndEdit()
        Me.Validate()
        Me.AirportBindingSource.EndEdit()
        ' Only the Airport and Pays adapters are set, so only those tables are saved.
        TableAdapterManager1.UpdateAll(Me.Carnet_de_volDataSet)
    End Sub

    Private Sub AirportBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles AirportBindingSource.ListChanged
        SuivreListe(Me.DataGridView1, Me.AirportBindingSource, e)
    End Sub

    ''' <summary>
    ''' The navigator's DeleteItem is unset, so this handler is the only delete path; No is the
    ''' default answer.
    ''' </summary>
    Private Sub BindingNavigatorDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteItem.Click
        Dim result As MsgBoxResult
        result = MessageBox.Show(Me, "Etes vous sûr de vouloir supprimer cet enregistrement ?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        If result = MsgBoxResult.Yes Then
            'supprimer 
            If AirportBindingSource.Count > 0 Then
                ' Mono keeps the grid editing the removed row and writes that edit into the next
                ' row; the edit is dropped with its row, as on Windows.
                Me.DataGridView1.CancelEdit()
                AirportBindingSource.RemoveCurrent()
                ' Mono's grid marks the row after the removed one while the binding source
                ' moves one further; the position follows the grid, as on Windows.
                If Me.DataGridView1.CurrentRow IsNot Nothing Then AirportBindingSource.Position = Me.DataGridView1.CurrentRow.Index
            End If
        End If
    End Sub

End Class
