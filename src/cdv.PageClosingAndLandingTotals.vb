' Closes logbook pages, switches between logbooks and keeps the landing totals of the page up to
' date. Closing a page fills the unused rows of the 14-row page (rows 0 to 13 of DataGridView15)
' with zeroed rows that carry the running totals down, saves through PagecdvTableAdapter, and on
' page 156 can open a new logbook at page 6. Choosing a logbook in CBCarnet moves pagenum to a
' page that logbook has and reloads the page list. The vpremierefois flag is raised around list
' refills so that CBCarnet_SelectedIndexChanged ignores the selection changes they cause. The two
' grids' painting handlers build each row's landing label, and maj_repatt parses those labels back
' into counts and adds the carried figures from the database.
Partial Public Class cdv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes the current page for good after confirmation. The result of GetMaxLigne minus one is
    ''' taken as the row index of the last used line, and 13 is the last row, so a full page has
    ''' nothing to close. Example: a result of 9 gives lapage 8, and rows 9 to 13 become closed
    ''' filler rows.
    ''' </summary>
    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        Dim lapage As Short
        Dim jour As Short
        lapage = PagecdvTableAdapter.GetMaxLigne(nocarnet, pagenum, nocarnet, pagenum) - 1
        If lapage <> 13 Then
            jour = MsgBox("Voulez vous Clôturer la Page ? Attention l'action est définitive...", MsgBoxStyle.OkCancel, "Cloture de Page")
            If jour = vbOK Then
                'Verif Pas de ligne avant lapage vide au dessus
                If DataGridView15.Rows(lapage).Cells("CLOTUREDataGridViewCheckBoxColumn").Value <> True Then
                    Dim i As Short
                    ' Ascending order matters. Each row after the last used line (row lapage)
                    ' copies the running totals from the row above, which the previous pass has
                    ' just filled, so the last used line's totals carry down to row 13.
                    For i = lapage + 1 To 13
                        ' Each filler row is marked closed and all its per-line counts are zeroed,
                        ' so it adds nothing to the page, while the T columns below are running
                        ' totals copied unchanged.
                        DataGridView15.Rows(i).Cells("CLOTUREDataGridViewCheckBoxColumn").Value = True
                        DataGridView15.Rows(i).Cells("EQJDataGridViewTextBoxColumn6").Value = 0
                        DataGridView15.Rows(i).Cells("EQNDataGridViewTextBoxColumn6").Value = 0
                        DataGridView15.Rows(i).Cells("JDCDataGridViewTextBoxColumn6").Value = 0
                        DataGridView15.Rows(i).Cells("JSOLODataGridViewTextBoxColumn6").Value = 0
                        DataGridView15.Rows(i).Cells("NDCDataGridViewTextBoxColumn6").Value = 0
                        DataGridView15.Rows(i).Cells("NSOLODataGridViewTextBoxColumn6").Value = 0
                        DataGridView15.Rows(i).Cells("MJDCDataGridViewTextBoxColumn6").Value = 0
                        DataGridView15.Rows(i).Cells("MJCBDataGridViewTextBoxColumn6").Value = 0
                        DataGridView15.Rows(i).Cells("MJCPDataGridViewTextBoxColumn6").Value = 0
                        DataGridView15.Rows(i).Cells("MNDCDataGridViewTextBoxColumn6").Value = 0
                        DataGridView15.Rows(i).Cells("MNCBDataGridViewTextBoxColumn6").Value = 0
                        DataGridView15.Rows(i).Cells("MNCPDataGridViewTextBoxColumn6").Value = 0
                        DataGridView15.Rows(i).Cells("INSDCDataGridViewTextBoxColumn6").Value = 0
                        DataGridView15.Rows(i).Cells("INSSOLODataGridViewTextBoxColumn6").Value = 0
                        DataGridView15.Rows(i).Cells("SIMUDataGridViewTextBoxColumn6").Value = 0
                        DataGridView15.Rows(i).Cells("ITTDataGridViewTextBoxColumn6").Value = 0
                        DataGridView15.Rows(i).Cells("IFRDataGridViewTextBoxColumn6").Value = 0
                        DataGridView15.Rows(i).Cells("COUTDataGridViewTextBoxColumn6").Value = 0
                        DataGridView15.Rows(i).Cells("ATTERRODataGridViewTextBoxColumn6").Value = 0
                        DataGridView15.Rows(i).Cells("TEQJDataGridViewTextBoxColumn6").Value = DataGridView15.Rows(i - 1).Cells("TEQJDataGridViewTextBoxColumn6").Value
                        DataGridView15.Rows(i).Cells("TEQNDataGridViewTextBoxColumn6").Value = DataGridView15.Rows(i - 1).Cells("TEQNDataGridViewTextBoxColumn6").Value
                        DataGridView15.Rows(i).Cells("TJDCDataGridViewTextBoxColumn6").Value = DataGridView15.Rows(i - 1).Cells("TJDCDataGridViewTextBoxColumn6").Value
                        DataGridView15.Rows(i).Cells("TJSOLODataGridViewTextBoxColumn6").Value = DataGridView15.Rows(i - 1).Cells("TJSOLODataGridViewTextBoxColumn6").Value
                        DataGridView15.Rows(i).Cells("TNDCDataGridViewTextBoxColumn6").Value = DataGridView15.Rows(i - 1).Cells("TNDCDataGridViewTextBoxColumn6").Value
                        DataGridView15.Rows(i).Cells("TNSOLODataGridViewTextBoxColumn6").Value = DataGridView15.Rows(i - 1).Cells("TNSOLODataGridViewTextBoxColumn6").Value
                        DataGridView15.Rows(i).Cells("TMJDCDataGridViewTextBoxColumn6").Value = DataGridView15.Rows(i - 1).Cells("TMJDCDataGridViewTextBoxColumn6").Value
                        DataGridView15.Rows(i).Cells("TMJCBDataGridViewTextBoxColumn6").Value = DataGridView15.Rows(i - 1).Cells("TMJCBDataGridViewTextBoxColumn6").Value
                        DataGridView15.Rows(i).Cells("TMJCPDataGridViewTextBoxColumn6").Value = DataGridView15.Rows(i - 1).Cells("TMJCPDataGridViewTextBoxColumn6").Value
                        DataGridView15.Rows(i).Cells("TMNDCDataGridViewTextBoxColumn6").Value = DataGridView15.Rows(i - 1).Cells("TMNDCDataGridViewTextBoxColumn6").Value
                        DataGridView15.Rows(i).Cells("TMNCBDataGridViewTextBoxColumn6").Value = DataGridView15.Rows(i - 1).Cells("TMNCBDataGridViewTextBoxColumn6").Value
                        DataGridView15.Rows(i).Cells("TMNCPDataGridViewTextBoxColumn6").Value = DataGridView15.Rows(i - 1).Cells("TMNCPDataGridViewTextBoxColumn6").Value
                        DataGridView15.Rows(i).Cells("TINSDCDataGridViewTextBoxColumn6").Value = DataGridView15.Rows(i - 1).Cells("TINSDCDataGridViewTextBoxColumn6").Value
                        DataGridView15.Rows(i).Cells("TINSSOLODataGridViewTextBoxColumn6").Value = DataGridView15.Rows(i - 1).Cells("TINSSOLODataGridViewTextBoxColumn6").Value
                        DataGridView15.Rows(i).Cells("TSIMUDataGridViewTextBoxColumn6").Value = DataGridView15.Rows(i - 1).Cells("TSIMUDataGridViewTextBoxColumn6").Value
                        DataGridView15.Rows(i).Cells("TITTDataGridViewTextBoxColumn6").Value = DataGridView15.Rows(i - 1).Cells("TITTDataGridViewTextBoxColumn6").Value
                        DataGridView15.Rows(i).Cells("TIFRDataGridViewTextBoxColumn6").Value = DataGridView15.Rows(i - 1).Cells("TIFRDataGridViewTextBoxColumn6").Value
                        DataGridView15.Rows(i).Cells("TATTDataGridViewTextBoxColumn6").Value = DataGridView15.Rows(i - 1).Cells("TATTDataGridViewTextBoxColumn6").Value
                        DataGridView15.Rows(i).Cells("TCOUTDataGridViewTextBoxColumn6").Value = DataGridView15.Rows(i - 1).Cells("TCOUTDataGridViewTextBoxColumn6").Value
                        DataGridView15.Rows(i).Cells("TVOLDataGridViewTextBoxColumn6").Value = DataGridView15.Rows(i - 1).Cells("TVOLDataGridViewTextBoxColumn6").Value
                    Next
                    ' The filled rows are validated, committed from the binding source and written
                    ' to the database before any new logbook is made, so a failed save skips the
                    ' new-logbook step and goes to the Catch.
                    Try
                        Me.Validate()
                        Me.PagecdvBindingSource.EndEdit()
                        Me.PagecdvTableAdapter.Update(Me.Carnet_de_volDataSet.Pagecdv)
                        ' Only a save of page 156 offers a new logbook, and the prompt defaults to
                        ' No.
                        If pagenum = 156 Then
                            Dim rep As MsgBoxResult
                            Dim newcar As Short
                            rep = MessageBox.Show("Fin de Carnet" & vbLf & "Voulez-vous Ouvrir un Nouveau Carnet ?", "Fin de Carnet", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                            If rep = vbYes Then
                                ' The new number is nocarnet plus one, and carnetmax is set to the
                                ' same value once the logbook exists.
                                newcar = nocarnet + 1
                                ' InsertNewCarnet runs first and UpdateNewcarnetQuery with the new
                                ' number second, and the dataset is then saved again.
                                Me.PagecdvTableAdapter.InsertNewCarnet()
                                Me.PagecdvTableAdapter.UpdateNewcarnetQuery(newcar)
                                Me.Validate()
                                Me.PagecdvBindingSource.EndEdit()
                                Me.PagecdvTableAdapter.Update(Me.Carnet_de_volDataSet.Pagecdv)
                                MsgBox("Carnet " & newcar.ToString & " créé", MsgBoxStyle.Information)
                                ' The form's state moves to page 6 of the new logbook before
                                ' Maj_Page reloads the view.
                                nocarnet = newcar
                                carnetmax = newcar
                                pagenum = 6
                                Call Maj_Page()
                                ' The Carnet list is refilled to hold the new logbook, and both
                                ' combos show it, as Button2_Click does.
                                vpremierefois = True
                                Me.CarnetListeTableAdapter.Fill(Me.Carnet_de_volDataSet.CarnetListe)
                                vpremierefois = False
                                CBCarnet.Text = nocarnet
                            End If
                        End If
                        ' vcallback is set to 1 before this final Maj_Page, which runs after every
                        ' successful save, including after the new-logbook branch has already
                        ' called Maj_Page.
                        vcallback = 1
                        Call Maj_Page()
                        Me.Focus()
                    Catch ex As Exception
                        ' Any exception from validation, saving or the new-logbook steps lands
                        ' here, and FindErrors then shows the row errors held in the dataset.
                        MsgBox("Update failed")
                        Call FindErrors()
                    End Try
                End If
            Else
                ' Cancel leaves the page and the database untouched.
                MsgBox("abandon...", MsgBoxStyle.Exclamation)
            End If
        Else
            MsgBox("Pas de page à cloturer...", MsgBoxStyle.Exclamation)
        End If
    End Sub
    ''' <summary>
    ''' Shows one message box for each DataRow whose HasErrors is set, across every table of
    ''' Carnet_de_volDataSet. Nothing is shown when the dataset reports no errors.
    ''' </summary>
    Private Sub FindErrors()
        If Me.Carnet_de_volDataSet.HasErrors Then
            Dim myTable As Data.DataTable
            Dim myRow As Data.DataRow

            For Each myTable In Me.Carnet_de_volDataSet.Tables
                If myTable.HasErrors Then
                    For Each myRow In myTable.Rows
                        If myRow.HasErrors Then
                            MsgBox(myRow.RowError.ToString, MsgBoxStyle.Exclamation)
                        End If
                    Next
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Switches to the logbook typed or picked in CBCarnet. Empty text, or a change raised while
    ''' vpremierefois is set during a list refill, is ignored.
    ''' </summary>
    Private Sub CBCarnet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBCarnet.SelectedIndexChanged
        Dim lapage As Short
        If Len(CBCarnet.Text) = 0 Or vpremierefois Then
        Else
            nocarnet = CInt(CBCarnet.Text)
            ' getmaxpage gives the logbook's last page, or 0 when it has none. Example: pagenum 40
            ' with a last page of 20 becomes 20, pagenum 10 stays 10, and a logbook with no pages
            ' starts at 6.
            lapage = PagecdvTableAdapter.getmaxpage(nocarnet)
            If pagenum >= lapage And lapage <> 0 Then
                pagenum = lapage
            ElseIf lapage = 0 Then
                pagenum = 6
            End If
            If vpremierefois = False Then Call Maj_Page()
            ' The flag is raised while PageListe is refilled for the chosen logbook, as around the
            ' CarnetListe fill in ToolStripButton11_Click, and CBPage is set only after it is
            ' lowered.
            vpremierefois = True
            Me.PageListeTableAdapter.Fill(Me.Carnet_de_volDataSet.PageListe, nocarnet)
            vpremierefois = False
            CBPage.Text = pagenum
        End If
    End Sub
    ''' <summary>
    ''' Builds the landing label in ATTERROAFF for a row of DataGridView15 when its column 12 is
    ''' painted. With a TYPEATT text longer than two characters, its last two characters follow a
    ''' space: ATTERRO 2 and TYPEATT "ABCD" give "2 CD". Otherwise the label is the bare ATTERRO
    ''' text.
    ''' </summary>
    Private Sub DataGridView15_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles DataGridView15.CellPainting
        If e.ColumnIndex = DataGridView15.Columns(12).Index Then
            If Len(DataGridView15.Rows(e.RowIndex).Cells("TYPEATTDataGridViewTextBoxColumn6").Value.ToString) > 2 Then
                SetCellText(DataGridView15.Rows(e.RowIndex).Cells("ATTERROAFF"), DataGridView15.Rows(e.RowIndex).Cells("ATTERRODataGridViewTextBoxColumn6").Value.ToString & " " & Mid(DataGridView15.Rows(e.RowIndex).Cells("TYPEATTDataGridViewTextBoxColumn6").Value.ToString, CInt(Len(DataGridView15.Rows(e.RowIndex).Cells("TYPEATTDataGridViewTextBoxColumn6").Value.ToString)) - 1))
            Else
                SetCellText(DataGridView15.Rows(e.RowIndex).Cells("ATTERROAFF"), DataGridView15.Rows(e.RowIndex).Cells("ATTERRODataGridViewTextBoxColumn6").Value.ToString)
            End If
        End If
    End Sub
    ' The painting handlers write cells of the grid they paint. Mono repaints a cell on every
    ' write of a new string, even an equal one, so the text is written only when it changes.
    Private Sub SetCellText(ByVal cell As DataGridViewCell, ByVal text As String)
        ' String.Equals(Object) is true only for a String with the same characters, so a number or
        ' DBNull in the cell is replaced by the text.
        If Not text.Equals(cell.Value) Then cell.Value = text
    End Sub
    ''' <summary>
    ''' Recomputes the day and night landing totals shown in repattjour, repattnuit, totjour and
    ''' totnuit. The page's own counts come from the labels that the DataGridView2 painting handler
    ''' writes into ATT_JOUR and ATT_NUIT, and the carried counts come from four table adapter
    ''' queries.
    ''' </summary>
    Private Sub maj_repatt()
        Dim i, total, nuit As Integer
        Dim datrepatt, nuitrep, valnuit, valjour As String
        Dim repjour, repnuit As Integer
        ' Nothing is recomputed when the first row of DataGridView2 shows page 6 of logbook 1.
        ' Every other page is summed over rows 0 to 13.
        If DataGridView2.Rows(0).Cells("PAGEDataGridViewTextBoxColumn").Value <> 6 Or DataGridView2.Rows(0).Cells("NMRCARNETDataGridViewTextBoxColumn").Value <> 1 Then
            For i = 0 To 13
                ' Empty cells hold DBNull and add nothing.
                If DataGridView2.Rows(i).Cells("ATT_JOUR").Value IsNot DBNull.Value Then
                    ' A label with a space has the form count, space, two characters, so the last
                    ' three characters are cut before conversion: "12 AB" gives Mid(…, 1, 2) =
                    ' "12" and adds 12. A label without a space is added as it stands.
                    If InStr(DataGridView2.Rows(i).Cells("ATT_JOUR").Value, " ") > 0 Then
                        total = total + CInt(Mid(DataGridView2.Rows(i).Cells("ATT_JOUR").Value, 1, Len(DataGridView2.Rows(i).Cells("ATT_JOUR").Value) - 3))
                    Else
                        total = total + DataGridView2.Rows(i).Cells("ATT_JOUR").Value
                    End If
                End If
                If DataGridView2.Rows(i).Cells("ATT_NUIT").Value IsNot DBNull.Value Then
                    If InStr(DataGridView2.Rows(i).Cells("ATT_NUIT").Value, " ") > 0 Then
                        nuit = nuit + CInt(Mid(DataGridView2.Rows(i).Cells("ATT_NUIT").Value, 1, Len(DataGridView2.Rows(i).Cells("ATT_NUIT").Value) - 3))
                    Else
                        nuit = nuit + DataGridView2.Rows(i).Cells("ATT_NUIT").Value
                    End If
                End If
            Next
            ' The carried day figure for this logbook and page is the first cell of the query's
            ' first row, turned into text.
            datrepatt = Att_JourTableAdapter1.GetDataAtt_jour_carnet(nocarnet, pagenum).Rows(0)(0).ToString
            If datrepatt Is DBNull.Value Then
                datrepatt = "0.00"
            Else
                Format(datrepatt, "0.00")
            End If
            ' A second day figure comes from GetAtt_Jour_autrecarnet for the current logbook, and
            ' the two night queries below mirror this pair.
            valjour = Att_JourTableAdapter1.GetAtt_Jour_autrecarnet(nocarnet)
            If valjour Is DBNull.Value Then valjour = "0.00" Else Format(valjour, "0.00")
            nuitrep = Att_NuitTableAdapter1.GetDataAtt_nuit_carnet(nocarnet, pagenum).Rows(0)(0).ToString
            If nuitrep Is DBNull.Value Then
                nuitrep = "0.00"
            Else
                Format(nuitrep, "0.00")
            End If
            valnuit = Att_NuitTableAdapter1.GetAtt_Nuit_autrecarnet(nocarnet).ToString
            If valnuit Is DBNull.Value Then valnuit = "0.00" Else Format(valnuit, "0.00")
            ' Len of a non-empty string counts as True, so each non-empty figure is converted with
            ' CInt and added, and an empty one adds nothing. Example: "40" and "80" give repjour
            ' 120.
            If Len(datrepatt) Then repjour = repjour + CInt(datrepatt)
            If Len(valjour) Then repjour = repjour + CInt(valjour)
            If Len(nuitrep) Then repnuit = repnuit + CInt(nuitrep)
            If Len(valnuit) Then repnuit = repnuit + CInt(valnuit)

            repattjour.Text = repjour
            repattnuit.Text = repnuit
            ' Each shown total is the carried figure plus this page's sum: repjour 120 and a page
            ' sum of 5 put 125 in totjour.
            If Len(repattjour.Text) = 0 Then
                totjour.Text = total.ToString
            Else : totjour.Text = CInt(repattjour.Text) + total
            End If
            If Len(repattnuit.Text) = 0 Then
                totnuit.Text = nuit.ToString
            Else : totnuit.Text = CInt(repattnuit.Text) + nuit
            End If
        End If
    End Sub
    ''' <summary>
    ''' A click refreshes the data of the selected tab. Index 1 recomputes the landing totals, index
    ''' 2 refills NbhVol, and other indexes do nothing.
    ''' </summary>
    Private Sub TabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Click
        Select Case TabControl1.SelectedIndex
            Case 1
                Call maj_repatt()
            Case 2
                Me.NbhVolTableAdapter.Fill(Me.Carnet_de_volDataSet.NbhVol)
        End Select
    End Sub


    ''' <summary>
    ''' For each dated row of DataGridView2, decides when column 9 is painted whether the landing
    ''' label goes into ATT_NUIT or ATT_JOUR. A row counts as night only if at least one of EQN,
    ''' NDC, NSOLO, MNDC, MNCB and MNCP holds a non-zero value.
    ''' </summary>
    Private Sub DataGridView2_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles DataGridView2.CellPainting
        If DataGridView2.Rows(e.RowIndex).Cells("DATEDataGridViewTextBoxColumn").Value IsNot DBNull.Value Then
            If e.ColumnIndex = DataGridView2.Columns(9).Index Then
                ' The outer test admits rows with some night cell filled, and the inner test then
                ' needs a non-zero one, so a row whose night cells hold only 0 goes to the day
                ' column.
                If Not (DataGridView2.Rows(e.RowIndex).Cells("EQNDataGridViewTextBoxColumn").Value Is DBNull.Value) Or Not (DataGridView2.Rows(e.RowIndex).Cells("NDCDataGridViewTextBoxColumn").Value Is DBNull.Value) Or Not (DataGridView2.Rows(e.RowIndex).Cells("NSOLODataGridViewTextBoxColumn").Value Is DBNull.Value) Or Not (DataGridView2.Rows(e.RowIndex).Cells("MNDCDataGridViewTextBoxColumn").Value Is DBNull.Value) Or Not (DataGridView2.Rows(e.RowIndex).Cells("MNCBDataGridViewTextBoxColumn").Value Is DBNull.Value) Or Not (DataGridView2.Rows(e.RowIndex).Cells("MNCPDataGridViewTextBoxColumn").Value Is DBNull.Value) Then
                    If (DataGridView2.Rows(e.RowIndex).Cells("EQNDataGridViewTextBoxColumn").Value IsNot DBNull.Value AndAlso DataGridView2.Rows(e.RowIndex).Cells("EQNDataGridViewTextBoxColumn").Value <> 0) Or (DataGridView2.Rows(e.RowIndex).Cells("NDCDataGridViewTextBoxColumn").Value IsNot DBNull.Value AndAlso DataGridView2.Rows(e.RowIndex).Cells("NDCDataGridViewTextBoxColumn").Value <> 0) Or (DataGridView2.Rows(e.RowIndex).Cells("NSOLODataGridViewTextBoxColumn").Value IsNot DBNull.Value AndAlso DataGridView2.Rows(e.RowIndex).Cells("NSOLODataGridViewTextBoxColumn").Value <> 0) Or (DataGridView2.Rows(e.RowIndex).Cells("MNDCDataGridViewTextBoxColumn").Value IsNot DBNull.Value AndAlso DataGridView2.Rows(e.RowIndex).Cells("MNDCDataGridViewTextBoxColumn").Value <> 0) Or (DataGridView2.Rows(e.RowIndex).Cells("MNCBDataGridViewTextBoxColumn").Value IsNot DBNull.Value AndAlso DataGridView2.Rows(e.RowIndex).Cells("MNCBDataGridViewTextBoxColumn").Value <> 0) Or (DataGridView2.Rows(e.RowIndex).Cells("MNCPDataGridViewTextBoxColumn").Value IsNot DBNull.Value AndAlso DataGridView2.Rows(e.RowIndex).Cells("MNCPDataGridViewTextBoxColumn").Value <> 0) Then
                        ' TYPEATT is read from DataGridView15 at the same row index, so both grids
                        ' are expected to list the same rows in the same order. The label format
                        ' matches the DataGridView15 handler and is the one maj_repatt parses.
                        If Len(DataGridView15.Rows(e.RowIndex).Cells("TYPEATTDataGridViewTextBoxColumn6").Value.ToString) > 2 Then
                            SetCellText(DataGridView2.Rows(e.RowIndex).Cells("ATT_NUIT"), DataGridView2.Rows(e.RowIndex).Cells("ATTERRODataGridViewTextBoxColumn").Value.ToString & " " & Mid(DataGridView15.Rows(e.RowIndex).Cells("TYPEATTDataGridViewTextBoxColumn6").Value.ToString, CInt(Len(DataGridView15.Rows(e.RowIndex).Cells("TYPEATTDataGridViewTextBoxColumn6").Value.ToString)) - 1))
                        Else
                            SetCellText(DataGridView2.Rows(e.RowIndex).Cells("ATT_NUIT"), DataGridView2.Rows(e.RowIndex).Cells("ATTERRODataGridViewTextBoxColumn").Value.ToString)
                        End If
                    Else
                        If Len(DataGridView15.Rows(e.RowIndex).Cells("TYPEATTDataGridViewTextBoxColumn6").Value.ToString) > 2 Then
                            SetCellText(DataGridView2.Rows(e.RowIndex).Cells("ATT_JOUR"), DataGridView2.Rows(e.RowIndex).Cells("ATTERRODataGridViewTextBoxColumn").Value.ToString & " " & Mid(DataGridView15.Rows(e.RowIndex).Cells("TYPEATTDataGridViewTextBoxColumn6").Value.ToString, CInt(Len(DataGridView15.Rows(e.RowIndex).Cells("TYPEATTDataGridViewTextBoxColumn6").Value.ToString)) - 1))
                        Else
                            SetCellText(DataGridView2.Rows(e.RowIndex).Cells("ATT_JOUR"), DataGridView2.Rows(e.RowIndex).Cells("ATTERRODataGridViewTextBoxColumn").Value.ToString)
                        End If
                    End If
                Else
                    If Len(DataGridView15.Rows(e.RowIndex).Cells("TYPEATTDataGridViewTextBoxColumn6").Value.ToString) > 2 Then
                        SetCellText(DataGridView2.Rows(e.RowIndex).Cells("ATT_JOUR"), DataGridView2.Rows(e.RowIndex).Cells("ATTERRODataGridViewTextBoxColumn").Value.ToString & " " & Mid(DataGridView15.Rows(e.RowIndex).Cells("TYPEATTDataGridViewTextBoxColumn6").Value.ToString, CInt(Len(DataGridView15.Rows(e.RowIndex).Cells("TYPEATTDataGridViewTextBoxColumn6").Value.ToString)) - 1))
                    Else

                        SetCellText(DataGridView2.Rows(e.RowIndex).Cells("ATT_JOUR"), DataGridView2.Rows(e.RowIndex).Cells("ATTERRODataGridViewTextBoxColumn").Value.ToString)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every repaint of DataGridView2 reruns maj_repatt, so the totals are refreshed whenever the
    ''' grid redraws, with up to four table adapter queries each time.
    ''' </summary>
    Private Sub DataGridView2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles DataGridView2.Paint
        Call maj_repatt()
    End Sub
End Class
