' Validates a flight-log line, saves it through the bound table adapter and, when an existing
' line's times were edited, recomputes the running totals of the lines after it. The role radio
' buttons write a role code into TBFONCTION, reset the times and show or hide related controls;
' ctl_non_renseigné then uses that code to decide which fields are required. Button2_Click needs
' this order: validation, completedata, writing the bindings, the Pagecdv update, MajLivre, then
' the total recalculation, which chains calcul_total from row to row. Decale_ligne computes a
' target page and line, but it only reports the moves in message boxes.
Partial Public Class SaisieVol
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs every check instead of stopping at the first one, so all missing fields appear in one
    ''' message. testkp records which check failed first (0 means none yet), so only that control
    ''' gets focus. Any failure sets kperror to 1, which shows one critical box and returns False;
    ''' True means every check passed.
    ''' </summary>
    Private Function ctl_non_renseigné() As Boolean
        Dim testkp As Integer
        Dim kperror As Int16 = 0
        Dim txterror As String = ""
        testkp = 0
        If lbimmat.Text = "" Then
            txterror = "Immatriculation de l'appareil non renseignée" + Microsoft.VisualBasic.vbLf
            testkp = 1
            ' As the first check, this one always finds testkp at 0, so it needs no guard.
            CBImmat.Focus()
            kperror = 1
        End If
        If lbnature.Text = "" Then
            txterror = txterror + "Nature du Vol non renseignée" + Microsoft.VisualBasic.vbLf
            If testkp = 0 Then
                testkp = 2
                CBNature.Select()
            End If
            kperror = 1
        End If
        If tbaddcb.Text = "" Then
            txterror = txterror + "Aérodrome Départ non renseignée" + Microsoft.VisualBasic.vbLf
            If testkp = 0 Then
                testkp = 3
                tbaddcb.Select()
            End If
            kperror = 1
        End If
        ' The arrival aerodrome is required only when the nature text is exactly "Navigation".
        If CBNature.Text = "Navigation" Then
            If tbadacb.Text = "" Then
                txterror = txterror + "Aérodrome Arrivée non renseignée" + Microsoft.VisualBasic.vbLf
                If testkp = 0 Then
                    testkp = 4
                    tbadacb.Select()
                End If
                kperror = 1
            End If
        End If
        ' Role PE (set by RadioButton4) requires an instructor, which is why that handler shows
        ' cbinstructeur.
        If (TBFONCTION.Text = "PE") Then
            If cbinstructeur.Text = "" Then
                txterror = txterror + "Vol en Double, Saisir Instructeur" + Microsoft.VisualBasic.vbLf
                If testkp = 0 Then
                    testkp = 5
                    cbinstructeur.Select()
                End If
                kperror = 1
            End If
        End If
        ' lignenature is read only when the landing count is empty (it is unset until a nature is
        ' chosen). A Simulateur line needs no landing count.
        If ((Mtatterro.Text = "") AndAlso ((lignenature("Nature").ToString) <> "Simulateur")) Then
            txterror = txterror + "Aterrissage non saisi" + Microsoft.VisualBasic.vbLf
            If testkp = 0 Then
                testkp = 6
                Mtatterro.Select()
            End If
            kperror = 1
        End If
        ' The landing type is required for every role except I. And evaluates both sides, unlike
        ' AndAlso.
        If ((ComboBox1.Text = "") And (TBFONCTION.Text <> "I")) Then
            txterror = txterror + "Type Aterrissage non saisi" + Microsoft.VisualBasic.vbLf
            If testkp = 0 Then
                testkp = 7
                ComboBox1.Select()
            End If
            kperror = 1
        End If
        ' A selected nature index of 5 skips the time check, while index -1 (nothing selected)
        ' still runs it.
        If CBNature.SelectedIndex <> 5 Then
            ' Val converts the text to a number, so "0.00" and an empty box count as zero. Only
            ' the day/night pair of the current role is tested; roles I, MCB and MDC are not
            ' checked here.
            If (((TBFONCTION.Text = "CB") And ((Val(TimeJourCB.Text) = 0) And (Val(TimeNuitCB.Text) = 0))) Or (((TBFONCTION.Text = "PE") And ((Val(TimeJourDC.Text) = 0) And (Val(TimeNuitDC.Text) = 0))) Or (((TBFONCTION.Text = "CP") And ((Val(TimeJourCP.Text) = 0) And (Val(TimeNuitCP.Text) = 0))) Or ((TBFONCTION.Text = "EQ") And ((Val(TimeJourEQ.Text) = 0) And (Val(TimeNuitEQ.Text) = 0)))))) Then
                txterror = txterror + "Saisir un Temps de vol Jour ou Nuit" + Microsoft.VisualBasic.vbLf
                If testkp = 0 Then
                    ' A missing time reuses code 7 and focuses the landing type box, not a time
                    ' box.
                    testkp = 7
                    ComboBox1.Select()
                End If
                kperror = 1
            End If
        End If
        If kperror = 0 Then
            Return True
        Else
            MsgBox(txterror, MsgBoxStyle.Critical)
            Return False
        End If
    End Function
    ''' <summary>
    ''' Closes this form and returns to cdv without saving.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        cdv.Show()
    End Sub
    ''' <summary>
    ''' Writes into row nr of dttmaj the running totals for dtrs: each column is the previous total
    ''' in dtrp plus this row's own value. A column whose previous total is null is skipped,
    ''' so its stored total stays as it was.
    ''' </summary>
    Private Sub calcul_total(ByVal dtrp As System.Data.DataRow, ByVal dtrs As System.Data.DataRow, ByRef dttmaj As System.Data.DataTable, ByVal nr As Long)
        Dim temps As String = ""
        Dim mnoc As Integer = cdv.nocarnet
        If Not (dtrp.Item("TJ_SOLO") Is DBNull.Value) Then
            ' Each call passes this row's own value, the previous total, "." as separator and '+'
            ' as the operation. For example, row JSOLO plus previous TJ_SOLO goes into TJ_SOLO of
            ' row nr. In Button2_Click row nr is dtrs itself, so the totals are written onto the
            ' same row.
            calcul_tps_carsep(temps, dtrs.Item("JSOLO").ToString, dtrp.Item("TJ_SOLO").ToString, ".", "+"c)
            dttmaj.Rows(nr).Item("TJ_SOLO") = temps
        End If
        If Not (dtrp.Item("TN_SOLO") Is DBNull.Value) Then
            calcul_tps_carsep(temps, dtrs.Item("NSOLO").ToString, dtrp.Item("TN_SOLO").ToString, ".", "+"c)
            dttmaj.Rows(nr).Item("TN_SOLO") = temps
        End If
        If Not (dtrp.Item("TJ_DC") Is DBNull.Value) Then
            calcul_tps_carsep(temps, dtrs.Item("JDC").ToString, dtrp.Item("TJ_DC").ToString, ".", "+"c)
            dttmaj.Rows(nr).Item("TJ_DC") = temps
        End If
        If Not (dtrp.Item("TN_DC") Is DBNull.Value) Then
            calcul_tps_carsep(temps, dtrs.Item("NDC").ToString, dtrp.Item("TN_DC").ToString, ".", "+"c)
            dttmaj.Rows(nr).Item("TN_DC") = temps
        End If
        If Not (dtrp.Item("TMJ_CP") Is DBNull.Value) Then
            calcul_tps_carsep(temps, dtrs.Item("MJCP").ToString, dtrp.Item("TMJ_CP").ToString, ".", "+"c)
            dttmaj.Rows(nr).Item("TMJ_CP") = temps
        End If
        If Not (dtrp.Item("TMN_CP") Is DBNull.Value) Then
            calcul_tps_carsep(temps, dtrs.Item("MNCP").ToString, dtrp.Item("TMN_CP").ToString, ".", "+"c)
            dttmaj.Rows(nr).Item("TMN_CP") = temps
        End If
        If Not (dtrp.Item("TMJ_CB") Is DBNull.Value) Then
            calcul_tps_carsep(temps, dtrs.Item("MJCB").ToString, dtrp.Item("TMJ_CB").ToString, ".", "+"c)
            dttmaj.Rows(nr).Item("TMJ_CB") = temps
        End If
        If Not (dtrp.Item("TMN_CB") Is DBNull.Value) Then
            calcul_tps_carsep(temps, dtrs.Item("MNCB").ToString, dtrp.Item("TMN_CB").ToString, ".", "+"c)
            dttmaj.Rows(nr).Item("TMN_CB") = temps
        End If
        If Not (dtrp.Item("TMJ_DC") Is DBNull.Value) Then
            calcul_tps_carsep(temps, dtrs.Item("MJDC").ToString, dtrp.Item("TMJ_DC").ToString, ".", "+"c)
            dttmaj.Rows(nr).Item("TMJ_DC") = temps
        End If
        If Not (dtrp.Item("TMN_DC") Is DBNull.Value) Then
            calcul_tps_carsep(temps, dtrs.Item("MNDC").ToString, dtrp.Item("TMN_DC").ToString, ".", "+"c)
            dttmaj.Rows(nr).Item("TMN_DC") = temps
        End If
        If Not (dtrp.Item("TEQJ") Is DBNull.Value) Then
            calcul_tps_carsep(temps, dtrs.Item("EQJ").ToString, dtrp.Item("TEQJ").ToString, ".", "+"c)
            dttmaj.Rows(nr).Item("TEQJ") = temps
        End If
        If Not (dtrp.Item("TEQN") Is DBNull.Value) Then
            calcul_tps_carsep(temps, dtrs.Item("EQN").ToString, dtrp.Item("TEQN").ToString, ".", "+"c)
            dttmaj.Rows(nr).Item("TEQN") = temps
        End If
        If Not (dtrp.Item("TINSDC") Is DBNull.Value) Then
            calcul_tps_carsep(temps, dtrs.Item("INSDC").ToString, dtrp.Item("TINSDC").ToString, ".", "+"c)
            dttmaj.Rows(nr).Item("TINSDC") = temps
        End If
        If Not (dtrp.Item("TINSSOLO") Is DBNull.Value) Then
            calcul_tps_carsep(temps, dtrs.Item("INSSOLO").ToString, dtrp.Item("TINSSOLO").ToString, ".", "+"c)
            dttmaj.Rows(nr).Item("TINSSOLO") = temps
        End If
        If Not (dtrp.Item("TSIMU") Is DBNull.Value) Then
            calcul_tps_carsep(temps, dtrs.Item("SIMU").ToString, dtrp.Item("TSIMU").ToString, ".", "+"c)
            dttmaj.Rows(nr).Item("TSIMU") = temps
        End If
        If Not (dtrp.Item("TIFR") Is DBNull.Value) Then
            ' IFR is combined with + rather than through calcul_tps_carsep; Val makes an empty
            ' IFR count as 0.
            temps = Val(dtrs.Item("IFR").ToString) + dtrp.Item("TIFR")
            ' temps is a String, so the numeric sum is stored as text. For example, IFR "1.5" with
            ' a previous TIFR of 10 gives 11.5.
            dttmaj.Rows(nr).Item("TIFR") = temps
        End If
        If Not (dtrp.Item("TITT") Is DBNull.Value) Then
            calcul_tps_carsep(temps, dtrs.Item("ITT").ToString, dtrp.Item("TITT").ToString, ".", "+"c)
            dttmaj.Rows(nr).Item("TITT") = temps
        End If
        If Not (dtrp.Item("T_ATT") Is DBNull.Value) Then
            ' Landings are also combined with + rather than through calcul_tps_carsep, and an empty
            ' count (a Simulateur line) counts as 0.
            temps = Val(dtrs.Item("ATTERRO").ToString) + dtrp.Item("T_ATT")
            dttmaj.Rows(nr).Item("T_ATT") = temps
        End If
    End Sub

    ''' <summary>
    ''' Saves the current line. If an existing line's time or landing boxes were edited, it then
    ''' rewrites the totals of the following lines. Nothing is saved when validation fails.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim dts, dtp As DataRow
        Dim dtable As DataTable = New DataTable
        Dim ladate As Date
        Dim page As Int16
        Dim ligne As Int16
        If ctl_non_renseigné() = True Then
            ' completedata runs before the bindings are written, so whatever it sets on the
            ' controls reaches the row.
            completedata()
            Try
                Me.Validate()
                ' Mono's EndEdit does not pull the bound controls into the row, as .NET's does.
                For Each c As Control In New Control() {Typeavion, Classe, Proprietaire, lbnature, TBFONCTION, Mtatterro, TBObservation, TextBox2}
                    ' DataBindings(0) expects each listed control to have at least one binding.
                    c.DataBindings(0).WriteValue()
                Next
                Me.PagecdvBindingSource.EndEdit()
                Me.PagecdvTableAdapter.Update(Me.Carnet_de_volDataSet.Pagecdv)
                Try
                    ' Any failure in MajLivre is swallowed, so the line stays saved and the form
                    ' still closes.
                    MajLivre()
                Catch ex As Exception
                End Try
                ladate = Datevol.Value
                ' Page and line are read from the grid's current row before the form closes,
                ' because the totals refill needs them.
                page = DataGridView1.CurrentRow.Cells("PAGEDataGridViewTextBoxColumn").Value
                ligne = DataGridView1.CurrentRow.Cells("LIGNEDataGridViewTextBoxColumn").Value
                ' The handler keeps running after Close. The recalculation below still reads the
                ' Modified flags of this form's boxes and works on the dataset.
                Me.Close()

            Catch ex As Exception
                MsgBox("Update failed")
                FindErrors()
                Exit Sub
            End Try
            If recnew = 0 Then
                ' Modified is True only for boxes the user edited, so a save with no time change
                ' skips the whole recalculation.
                If TimeJourCB.Modified Or TimeJourCP.Modified Or TimeJourDC.Modified Or TimeJourEQ.Modified Or TimeJourMCB.Modified Or TimeJourMDC.Modified Or TimeNuitCB.Modified Or TimeNuitCP.Modified Or TimeNuitDC.Modified Or TimeNuitEQ.Modified Or TimeNuitMCB.Modified Or TimeNuitMDC.Modified Or TimeSIMU.Modified Or TimeINSDC.Modified Or TimeINSSOLO.Modified Or MTBIFR.Modified Or Mtatterro.Modified Then
                    dtable = Me.Carnet_de_volDataSet.Pagecdv
                    ' dtable refers to the dataset's Pagecdv table itself, so FillMAJTOT refills
                    ' the table the form is bound to. Row 0 is the starting total and the rows
                    ' after it are the ones to update.
                    Me.PagecdvTableAdapter.FillMAJTOT(dtable, cdv.nocarnet, page, ligne, cdv.nocarnet, page, cdv.nocarnet)
                    Dim te As Integer
                    te = dtable.Rows.Count
                    dtp = dtable.Rows(0)
                    ' When row 1 has no date and is not closed, nothing follows that could need
                    ' new totals.
                    If Not ((dtable.Rows(1).Item("D_ATE") Is DBNull.Value) And (dtable.Rows(1).Item("CLOTURE") = False)) Then
                        ' Each row takes its totals from the previous row, which has just been
                        ' recomputed. The loop stops at the first row with no date that is not
                        ' closed. For example, if row 3 is the empty one, rows 1 and 2 are
                        ' rewritten, and row 2 builds on row 1's new totals.
                        For i As Integer = 1 To te - 1
                            dts = dtable.Rows(i)
                            If (dts.Item("D_ATE") Is DBNull.Value) And (dts.Item("CLOTURE") = False) Then
                                Exit For
                            End If
                            calcul_total(dtp, dts, dtable, i)
                            dtp = dts
                        Next
                        Try
                            Me.Validate()
                            Me.PagecdvBindingSource.EndEdit()
                            ' A single Update sends every row changed in the loop.
                            Me.PagecdvTableAdapter.Update(dtable)
                        Catch ex As Exception
                            MsgBox("Update failed")
                            FindErrors()
                        End Try
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Finds the last row before and the first row after the given date, page and line. When both
    ''' exist, it computes where the entry would go and reports each line shift in message boxes. No
    ''' table is changed here.
    ''' </summary>
    Private Sub Decale_ligne(ByVal madate As Date, ByVal mapage As Int16, ByVal maligne As Int16)
        Dim mlig As Int16
        Dim labase As Int16
        Dim LaPage As Int16
        Dim tablpage As DataTable
        Dim tablsup As DataTable
        Dim premierpage As Boolean = True
        tablpage = Me.PagecdvTableAdapter.GetDateInf(madate, mapage, madate, maligne)
        tablsup = Me.PagecdvTableAdapter.GetDateSup(madate, mapage, madate, maligne)
        If Not ((tablsup.Rows.Count = 0) Or (tablpage.Rows.Count = 0)) Then
            LaPage = tablpage.Rows(0).Item("P_AGE").ToString
            labase = CInt(tablpage.Rows(0).Item("LIGNE").ToString) + 1
            If labase > 14 Then
                labase = 1
                LaPage = LaPage + 2
            End If
            MsgBox("on decale en " + LaPage.ToString + " / " + labase.ToString, Microsoft.VisualBasic.MsgBoxStyle.Exclamation)

            MsgBox("update à 99 page et ligne de " + mapage.ToString + " / " + maligne.ToString, MsgBoxStyle.Information)
            For i As Integer = mapage To LaPage Step -2
                If premierpage = True Then
                    mlig = maligne - 1
                    premierpage = False
                Else
                    mlig = 14
                End If
                If i = LaPage Then
                    labase = labase - 1
                Else
                    labase = 0
                End If

                Do While mlig > labase
                    If mlig = 14 Then
                        MsgBox("P" + i.ToString + "L" + mlig.ToString + " vers P" + (i + 1).ToString + "L1", MsgBoxStyle.Information)
                    Else
                        MsgBox("P" + i.ToString + "L" + mlig.ToString + " vers P" + i.ToString + "L" + (mlig + 1).ToString, MsgBoxStyle.Information)
                    End If
                    mlig = mlig - 1
                Loop
            Next
            MsgBox("update à " + LaPage.ToString + " et " + labase.ToString, MsgBoxStyle.Information)
        End If
    End Sub
    ''' <summary>
    ''' Shows each erroneous row's RowError in its own box, for every table in the dataset. It shows
    ''' nothing when the dataset has no errors.
    ''' </summary>
    Private Sub FindErrors()
        If Me.Carnet_de_volDataSet.HasErrors Then
            Dim table As DataTable
            For Each table In Me.Carnet_de_volDataSet.Tables
                If table.HasErrors Then
                    Dim row As DataRow
                    For Each row In table.Rows
                        If row.HasErrors Then
                            MsgBox(row.RowError.ToString, MsgBoxStyle.Exclamation)
                        End If
                    Next
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Resets the fifteen time boxes to "0.00" only while the departure aerodrome is empty, so a
    ''' role change on a filled-in line keeps its times. MTBIFR and Mtatterro are not reset.
    ''' </summary>
    Private Sub tempsazero()
        If tbaddcb.Text = "" Then
            TimeJourDC.Text = "0.00"
            TimeNuitDC.Text = "0.00"
            TimeJourCB.Text = "0.00"
            TimeNuitCB.Text = "0.00"
            TimeJourCP.Text = "0.00"
            TimeNuitCP.Text = "0.00"
            TimeINSSOLO.Text = "0.00"
            TimeINSDC.Text = "0.00"
            TimeJourEQ.Text = "0.00"
            TimeNuitEQ.Text = "0.00"
            TimeJourMCB.Text = "0.00"
            TimeNuitMCB.Text = "0.00"
            TimeJourMDC.Text = "0.00"
            TimeNuitMDC.Text = "0.00"
            TimeSIMU.Text = "0.00"
        End If
    End Sub
    ''' <summary>
    ''' When checked, enables roles 3, 4 and 6 and disables 5 and 7. When unchecked, it enables 5, 6
    ''' and 7 but leaves 3 and 4 as they were. Both cases hide the student controls.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            RadioButton3.Enabled = True
            RadioButton4.Enabled = True
            RadioButton5.Enabled = False
            RadioButton6.Enabled = True
            RadioButton7.Enabled = False
        Else
            RadioButton5.Enabled = True
            RadioButton6.Enabled = True
            RadioButton7.Enabled = True
        End If
        CBEleve.Visible = False
        LbEleve.Visible = False

    End Sub

    ''' <summary>
    ''' Each role handler acts only for the button being checked. It sets the role code, then calls
    ''' tempsazero, aff_time_false and selecttemps in that order.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            TBFONCTION.Text = "CB"
            cbinstructeur.Visible = False
            CBEleve.Visible = False
            LbEleve.Visible = False
            tempsazero()
            aff_time_false()
            selecttemps()
        End If
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            TBFONCTION.Text = "PE"
            cbinstructeur.Visible = True
            CBEleve.Visible = False
            LbEleve.Visible = False
            tempsazero()
            aff_time_false()
            selecttemps()
        End If
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then

            TBFONCTION.Text = "CP"
            cbinstructeur.Visible = False
            CBEleve.Visible = False
            LbEleve.Visible = False
            tempsazero()
            aff_time_false()
            selecttemps()

        End If
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then
            TBFONCTION.Text = "I"
            cbinstructeur.Visible = False
            CBEleve.Visible = True
            LbEleve.Visible = True
            tempsazero()
            aff_time_false()
            selecttemps()
        Else
            CBEleve.Visible = False
            LbEleve.Visible = False
        End If
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked = True Then
            ' Role EQ is checked in ctl_non_renseigné against TimeJourEQ and TimeNuitEQ.
            TBFONCTION.Text = "EQ"
            cbinstructeur.Visible = False
            CBEleve.Visible = False
            LbEleve.Visible = False
            tempsazero()
            aff_time_false()
            selecttemps()
        End If
    End Sub
End Class
