' Starts a new flight entry in the logbook page grid, and exports the displayed page to a
' semicolon-separated text file. NouveauVol_Click finds the next line from the highest used line
' of the page. When the 14-line page is full it moves to the next page or logbook, then places the
' grid cursor on the entry row and opens SaisieVol. It reads and sets the class fields nocarnet,
' pagenum, carnetmax and monid. ExporterDtgView turns the page grid and the single-row summary
' grids into HEADER, REPORT, LIGNE and TOTAL records, written to the file named by
' SaveFileDialog2.
Imports System.Text

Partial Public Class cdv
    Inherits System.Windows.Forms.Form

    Private Sub NouveauVol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NouveauVol.Click

        Dim monlig As Short
        Dim sav As MsgBoxResult
        Dim nblig As Short
        Dim ligquitte As Short
        Dim i As Integer

        ' With no aircraft defined, the handler stops before any page or cursor change and the
        ' entry form is not opened.
        If Carnet_de_volDataSet.avion.Count <= 0 Then
            MessageBox.Show("Aucun avion n'a été paramétré, Saisie de vol impossible", "Bouton", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'recherche dernière ligne avec vol
        nblig = CShort(PagecdvTableAdapter.GetMaxLigne(nocarnet, pagenum, nocarnet, pagenum) - 1)
        ' ligquitte equals GetMaxLigne's result, so 14 means the last of the page's 14 rows (0 to
        ' 13) is already used.
        ligquitte = CShort(nblig + 1)
        ' With an empty Pagecdv table nothing moves and the cursor stays put, but the entry form
        ' still opens below.
        If Carnet_de_volDataSet.Pagecdv.Count <> 0 Then

            If ligquitte = 14 Then
                'si dernière ligne utilisée => pas la peine de continuer sauf si fin de carnet
                If pagenum = 156 And DataGridView15.Rows(13).Cells("NMRCARNETDataGridViewTextBoxColumn6").Value = carnetmax Then
                    ' Only reached on page 156 when row 13 holds the highest logbook number; No is
                    ' the default button.
                    sav = MessageBox.Show("Fin de Carnet" & vbLf & "Voulez-vous Ouvrir un Nouveau Carnet ?", "Fin de Carnet", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
                    If sav = MsgBoxResult.Yes Then

                        Dim nouveaucarnet As Short
                        nouveaucarnet = CShort(nocarnet + 1)
                        ' The new logbook row is inserted and numbered by the adapter's queries
                        ' before pending grid edits are saved, e.g. logbook 3 gives 4.
                        PagecdvTableAdapter.InsertNewCarnet()
                        PagecdvTableAdapter.UpdateNewcarnetQuery(nouveaucarnet)
                        Me.Validate()
                        Me.PagecdvBindingSource.EndEdit()
                        Me.PagecdvTableAdapter.Update(Me.Carnet_de_volDataSet.Pagecdv)
                        MsgBox("Carnet " & nouveaucarnet.ToString & " créé", MsgBoxStyle.Information)
                        nocarnet = nouveaucarnet
                        carnetmax = nouveaucarnet
                        pagenum = 6
                        ' The Carnet list is refilled to hold the new logbook, as Button2_Click does.
                        vpremierefois = True
                        Me.CarnetListeTableAdapter.Fill(Me.Carnet_de_volDataSet.CarnetListe)
                        vpremierefois = False
                    End If

                Else
                    ' Page 156 of a lower logbook continues on page 6 of the next one, as in
                    ' Button2_Click.
                    If pagenum = 156 Then
                        nocarnet = nocarnet + 1
                        pagenum = 6
                    Else
                        ' Any page other than 156 advances by two, e.g. 8 becomes 10.
                        pagenum += 2
                    End If
                End If
                ' If the new logbook is declined, page and logbook keep their values and the
                ' cursor still goes to row 0, the line the entry form opens on.
                Me.CBPage.Text = CStr(pagenum)
                Me.CBCarnet.Text = CStr(nocarnet)
                ' Column 3 of row 0 is the first line of the new page, and monid records that row
                ' index.
                Me.DataGridView15.CurrentCell = DataGridView15(3, 0)
                monid = 0
            Else
                ' Scans upward and stops at the first dated row; the entry row is the one below
                ' it, e.g. last dated row 5 gives row 6. With no dated row, monlig stays 0.
                For i = 13 To 0 Step -1 'Curseur ligne de saisie
                    If DataGridView15.Rows(i).Cells("D_ATE").Value IsNot System.DBNull.Value Then
                        monlig = CShort(i + 1)
                        Exit For
                    End If
                Next
                monid = monlig
                Me.DataGridView15.CurrentCell = DataGridView15(3, monlig)
            End If

        End If

        Me.Refresh()
        ' The entry form opens whether or not the page changed, and vcallback is set to 1 once
        ' Show returns.
        SaisieVol.Show()
        vcallback = 1

    End Sub


    Private Sub ExporterDtgView()

        Try
            ' Commits any cell still being edited so its value is read by the export.
            DataGridView15.EndEdit()
            Dim st As New StringBuilder
            Dim head As String = String.Empty
            head += "HEADER;"
            For i As Integer = 0 To DataGridView15.Columns.Count - 1
                head += DataGridView15.Columns(i).HeaderText + ";"
            Next
            ' Drops the trailing separator; with no columns only HEADER remains.
            head = head.Remove(head.LastIndexOf(";"), 1)
            st.AppendLine(head)

            Dim tr As String = String.Empty
            Dim sav As Short
            ' Briefly selects the second tab and restores the user's tab, so the visible selection
            ' ends unchanged.
            If TabControl1.SelectedIndex <> 1 Then
                sav = CShort(TabControl1.SelectedIndex)
                TabControl1.SelectedIndex = 1
                TabControl1.SelectedIndex = sav
            End If


            'report
            tr = "REPORT" & ";;;;;;;;;" & DataGridView26.Rows(0).Cells("SEQJtxt").Value
            ' The nine separators after REPORT put its first value in field 9, the field under the
            ' ninth grid column in the HEADER line.
            tr &= ";" & DataGridView27.Rows(0).Cells("SEQNtxt").Value
            tr &= ";" & DataGridView28.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView29.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView30.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView31.Rows(0).Cells(0).Value
            ' Leaves one empty field between the sixth and seventh values; the record also ends
            ' with a trailing separator.
            tr &= ";"
            tr &= ";" & DataGridView32.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView34.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView35.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView36.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView37.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView38.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView39.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView40.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView41.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView42.Rows(0).Cells(0).Value
            tr &= ";" & repattjour.Text
            tr &= ";" & repattnuit.Text
            tr &= ";"
            st.AppendLine(tr)

            'lignes de vol
            For i As ULong = 0 To CULng(DataGridView15.Rows.Count - 1)
                Dim row As String = String.Empty
                row = "LIGNE;"

                ' The grid's blank new row is skipped, so only real lines are written.
                If Not DataGridView15.Rows(CInt(i)).IsNewRow Then
                    For b As Integer = 0 To DataGridView15.Rows(CInt(i)).Cells.Count - 1
                        row &= DataGridView15.Rows(CInt(i)).Cells(b).Value & ";"
                    Next
                    row = row.Remove(row.LastIndexOf(";"), 1)
                    ' The two extra fields come from DataGridView2's row at the same index, so
                    ' DataGridView2 needs at least as many rows as the page grid.
                    row &= ";" & DataGridView2.Rows(CInt(i)).Cells("ATT_JOUR").Value
                    row &= ";" & DataGridView2.Rows(CInt(i)).Cells("ATT_NUIT").Value
                    st.AppendLine(row)
                End If
            Next


            'Total page
            tr = "TOTAL" & ";;;;;;;;;" & DataGridView24.Rows(0).Cells(0).Value
            ' TOTAL uses the same field layout as REPORT, including the empty field after the
            ' sixth value.
            tr &= ";" & DataGridView43.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView44.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView45.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView46.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView47.Rows(0).Cells(0).Value
            tr &= ";"
            'TotalmoisPrec
            tr &= ";" & DataGridView49.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView50.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView51.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView52.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView53.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView54.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView55.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView56.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView57.Rows(0).Cells(0).Value
            tr &= ";" & DataGridView58.Rows(0).Cells(0).Value
            tr &= ";" & totjour.Text
            tr &= ";" & totnuit.Text
            tr &= ";"
            st.AppendLine(tr)

            ' A full path from the dialog's FileName is used as is; a bare name is joined to the
            ' Edition folder under the program directory, which must already exist. Any file of
            ' that name is overwritten.
            ' Encoding.Default is the system ANSI code page.
            System.IO.File.WriteAllText(System.IO.Path.Combine(My.Application.Info.DirectoryPath & "\Edition", Me.SaveFileDialog2.FileName), st.ToString, System.Text.Encoding.Default)


        Catch ex As Exception
            ' Any failure is only reported with its stack trace; if it happens before
            ' WriteAllText, no file is written.
            MessageBox.Show(String.Format("{0}{1}{1}{2}", ex.Message, Environment.NewLine, ex.StackTrace))
        End Try
    End Sub

End Class
