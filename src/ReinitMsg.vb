Friend Class ReinitMsg

    Private Sub ReinitMsg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ProgressBar1.Value = 0
        Timer1.Start()

    End Sub

    Private Sub ReinitMsg_close(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.FormClosed
        Timer1.Stop()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Closing does not end this handler, so the Fill and the bar update below still run on
        ' this tick.
        If My.Forms.cdv.finattente = 1 Then Me.Close()

        ' Each tick reloads the Livre table, then closes the form once BindingSource1 reports no
        ' rows.
        LivreTableAdapter1.Fill(Me.Carnet_de_volDataSet.Livre)
        If BindingSource1.Count = 0 Then Me.Close()

        ' The bar climbs 10 per tick and restarts at 0 once it passes 990, so 1000 becomes 0.
        If ProgressBar1.Value > 990 Then
            ProgressBar1.Value = 0
        Else
            ProgressBar1.Value += 10
        End If

    End Sub


End Class
