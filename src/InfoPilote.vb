Public Class InfoPilote


    Private Sub InfoPilote_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim intResult As Integer = 0

        ' Mono's Binding drops the formattingEnabled argument the designer gives (.NET keeps it), so a
        ' value a control refuses (a date as Text, an empty date) throws out of the push and leaves the
        ' row's other bindings unset, instead of failing alone; it is set again here.
        For Each c As Control In Me.Controls
            For Each b As Binding In c.DataBindings
                b.FormattingEnabled = True
            Next
        Next

        'Table Pilote
        intResult = Me.PiloteTableAdapter1.Fill(Me.Carnet_de_volDataSet.Pilote)

        ' Fill returns no rows on first use, so one blank row is added and saved at once, giving
        ' the bound controls a record to edit.
        If intResult = 0 Then
            Me.PiloteBindingSource.AddNew()
            Me.PiloteBindingSource.EndEdit()
            Me.PiloteTableAdapter1.Update(Me.Carnet_de_volDataSet.Pilote)
        End If

    End Sub

    Private Sub EnregistrerToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnregistrerToolStripButton.Click

        Dim intResult As Integer = 0
        ' Validate and EndEdit commit the focused control's pending edit to the row; without them
        ' Update can miss the last change.
        ' Mono's Validate does nothing: the focused control's bindings are written, as .NET's does.
        For Each b As Binding In Me.ActiveControl.DataBindings
            b.WriteValue()
        Next
        Me.Validate()
        Me.PiloteBindingSource.EndEdit()
        intResult = Me.PiloteTableAdapter1.Update(Me.Carnet_de_volDataSet.Pilote)

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        'On Ferme la Page
        Me.Close()

    End Sub

    Private Sub FormMain_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim Msg As MsgBoxResult
        Msg = MessageBox.Show("Avez-Vous Enregistré les Données Avant de Fermer la Fenêtre ?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2, MessageBoxOptions.DefaultDesktopOnly)

        ' Closing continues only on Yes, and No is the default button. This prompt does not save
        ' anything.
        If Msg <> MsgBoxResult.Yes Then ' Si le message avant la fermeture n'est pas validé avec "Oui"
            e.Cancel = True 'Cancel=True sert à annuler la fermeture de la feuille
        End If

    End Sub
End Class
