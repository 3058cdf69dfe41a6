' Gives the main logbook form its grid handlers, toolbar commands and context-menu commands for
' entering, clearing, exporting, backing up and resetting flight lines. Opening an entry puts the
' chosen row in the shared fields monid and monenreg, then shows SaisieVol modelessly and sets
' vcallback to 1. Deleting a line does not remove the record: it sets every data cell to DBNull,
' keeping P_AGE, LIGNE, CLOTURE and NMRCARNET so the page layout stays intact. Every write follows
' the same order: Validate, then EndEdit on the binding source, then a table adapter Update or
' UpdateAll against Carnet_de_volDataSet.
Imports System.Windows.Forms
Imports System.Data.DataRow
Imports System.Data.OleDb


Partial Public Class cdv
    Inherits System.Windows.Forms.Form

#Region "Saisie d'un vol importé du grid"
    ''' <summary>
    ''' When the clicked line of DataGridView15 has LIGNE 14, DataGridView2 scrolls to its top and
    ''' selects index 13, which is its fourteenth row because Rows is zero-based.
    ''' </summary>
    Private Sub DataGridView15_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView15.CellClick
        'v1.0.0.1 positionnment sur la ligne de sequence vol poser = 14 au lieu de 0
        If Me.DataGridView15.CurrentRow.Cells("LIGNE").Value = 14 Then
            'positionne le grid vol sur la page courante sur la 1eme ligne
            DataGridView2.FirstDisplayedScrollingRowIndex = 0
            ' Only sets Selected, so other rows already selected in DataGridView2 stay selected.
            DataGridView2.Rows(13).Selected = True
        End If

    End Sub
    ''' <summary>
    ''' Formats only the D_ATE column, and only when that cell is DBNull and the closure checkbox is
    ''' ticked. In that case the whole row is painted light gray.
    ''' </summary>
    Public Sub dataGridView15_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView15.CellFormatting
        'grise  ligne date cloture 
        If e.ColumnIndex = Me.DataGridView15.Columns("D_ATE").Index AndAlso (Me.DataGridView15.Rows(e.RowIndex).Cells("D_ATE").Value Is DBNull.Value And Me.DataGridView15.Rows(e.RowIndex).Cells("CLOTUREDataGridViewCheckBoxColumn").Value = True) Then

            ' Paints the row with the same index in both grids, so the code relies on
            ' DataGridView2 listing its rows in the same order as DataGridView15.
            DataGridView15.Rows.Item(e.RowIndex).DefaultCellStyle.BackColor = Color.LightGray
            DataGridView2.Rows.Item(e.RowIndex).DefaultCellStyle.BackColor = Color.LightGray

        End If
    End Sub
    ''' <summary>
    ''' Opens the entry form for the double-clicked line unless the line is closed. The loop runs
    ''' before the closure check, so it also runs for closed lines.
    ''' </summary>
    Private Sub DataGridView15_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView15.CellDoubleClick

        Dim c1, s_entree As String
        Dim j As Integer
        Dim ig As New Collection
        Dim smessage As String

        s_entree = ""
        ' Records the current row index and row in fields that other members of cdv share.
        monid = Me.DataGridView15.CurrentCell.RowIndex
        monenreg = Me.DataGridView15.CurrentRow

        For j = 0 To (Me.DataGridView15.Rows(monid).Cells.Count - 1)
            ' Every cell must hold a value, with DBNull used rather than Nothing, because GetType
            ' is called on each cell. Numbers, booleans and DBNull are stored as their ToString
            ' text; any other value is assigned directly. Each value is keyed in ig by its column
            ' name.
            If Me.DataGridView15.Rows(monid).Cells(j).Value.GetType().ToString = "System.Double" _
               Or Me.DataGridView15.Rows(monid).Cells(j).Value.GetType().ToString = "System.Int32" _
               Or Me.DataGridView15.Rows(monid).Cells(j).Value.GetType().ToString = "System.Boolean" _
               Or Me.DataGridView15.Rows(monid).Cells(j).Value.GetType().ToString = "System.DBNull" Then
                c1 = Me.DataGridView15.Rows(monid).Cells(j).Value.ToString
                s_entree = s_entree & c1 & Chr(13)
                ig.Add(Me.DataGridView15.Rows(monid).Cells(j).Value.ToString, Me.DataGridView15.Columns(j).Name.ToString)
            Else
                c1 = Me.DataGridView15.Rows(monid).Cells(j).Value
                s_entree = s_entree & c1 & Chr(13)
                ig.Add(Me.DataGridView15.Rows(monid).Cells(j).Value, Me.DataGridView15.Columns(j).Name.ToString)
            End If

        Next

        ' A ticked CLOTURE checkbox refuses entry with a critical message and returns before
        ' SaisieVol is shown.
        If Me.DataGridView15.CurrentRow.Cells("CLOTUREDataGridViewCheckBoxColumn").Value = True Then
            smessage = "La ligne est clôturée, Saisie Interdite"
            MsgBox(smessage, MsgBoxStyle.Critical, "Saisie Refusée")
            Exit Sub
        Else

            ' Show is modeless and returns at once, so vcallback becomes 1 while SaisieVol is
            ' already open.
            SaisieVol.Show()
            vcallback = 1
        End If
    End Sub
    ''' <summary>
    ''' Sets the tooltip on first-column cells that have a value and leaves e.Value unchanged. It
    ''' carries no Handles clause, so it runs only when connected to DataGridView2.CellFormatting
    ''' elsewhere.
    ''' </summary>
    Public Sub dataGridView2_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)

        'tooltiptext colonne p_age
        If e.ColumnIndex = Me.DataGridView2.Columns(0).Index And Not e.Value Is Nothing Then

            With Me.DataGridView2.Rows(e.RowIndex).Cells(e.ColumnIndex)


                .ToolTipText = "Double Clic pour Créer ou Modifier le Vol"


            End With
        End If


    End Sub
#End Region

#Region "ToolStrip Click event handlers"

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Saisie_avion.Show()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Close()
    End Sub
 
    ''' <summary>
    ''' Backs up the database file by copying Carnet_de_vol.mdb from the current directory to a path
    ''' the user picks. The default file name carries a yyyyMMdd_hhmmss stamp.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click

        Dim nomfichier, cible, source As String
        ' The "hh" format gives a 12-hour clock with no AM/PM marker.
        nomfichier = "Carnet_de_Vol_" & Format(Now, "yyyyMMdd_hhmmss") & ".bak"
        cible = My.Application.Info.DirectoryPath & "\Backup"

        'verifier si le répertoire dossier/ existe sinon le créer
        If Not System.IO.Directory.Exists(cible) Then
            ' Checks the folder under the application directory but creates "Backup" relative to
            ' the current working directory.
            System.IO.Directory.CreateDirectory("Backup")
        End If

        source = System.IO.Directory.GetCurrentDirectory & "\Carnet_de_vol.mdb"
        SaveFileDialog1.FileName = nomfichier
        SaveFileDialog1.InitialDirectory = System.IO.Directory.GetCurrentDirectory & "\Backup"
        ' Because And is used rather than AndAlso, the file name length is read even when the
        ' dialog was cancelled.
        If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK And SaveFileDialog1.FileName.Length > 0 Then
            cible = SaveFileDialog1.FileName
            'copie:
            FileCopy(source, cible)
            MsgBox("Sauvegarde Réussie !", MsgBoxStyle.OkOnly, "Backup")
        End If

    End Sub

    ''' <summary>
    ''' Restores the database by copying a chosen .bak file over Carnet_de_vol.mdb in the current
    ''' directory, after a Yes/No confirmation.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim nomfichier, source, cible As String
        Dim answer As MsgBoxResult

        nomfichier = "Carnet_de_Vol.bak"
        source = My.Application.Info.DirectoryPath & "\Backup"
        OpenFileDialog1.InitialDirectory = source 'nécessite une String
        OpenFileDialog1.FileName = nomfichier

        If Not System.IO.Directory.Exists(source) Then
            System.IO.Directory.CreateDirectory("Backup")
        End If

        cible = System.IO.Directory.GetCurrentDirectory & "\Carnet_de_vol.mdb"

        If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK And OpenFileDialog1.FileName.Length > 0 Then

            ' Message Box appears asking for user confirmation
            answer = MsgBox("Les modifications effectuées précédemment risques d'être perdues" & Chr(10) & "Etes vous sûr de vouloir restaurer ce fichier ?", MsgBoxStyle.YesNo, "Restore")

            ' Only Yes overwrites the database. No shows an abandon message and leaves the file
            ' untouched.
            If answer = MsgBoxResult.Yes Then
                source = OpenFileDialog1.FileName
                FileCopy(source, cible)
                MsgBox("Restauration Réussie !", MsgBoxStyle.Information, "Restore")

                ' Maj_Page runs after the copy so the form reflects the restored file.
                Maj_Page()
            Else
                MsgBox("Restauration Abandonnée !", MsgBoxStyle.Information, "Restore")
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens bilan only when the current line of DataGridView15 has a D_ATE value.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click

        If DataGridView15.CurrentRow.Cells("D_ATE").Value.Equals(DBNull.Value) Then
            MessageBox.Show("Fonctionnalité indisponible, aucun vol saisi", "Bouton", _
                 MessageBoxButtons.OK, _
                 MessageBoxIcon.Warning)
        Else
            bilan.Show()
        End If

    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click

        SaisieAirport.Show()

    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click

        Livre.Show()

    End Sub

    ''' <summary>
    ''' Shows ChoixImpression modally, runs the export chosen by its radio buttons, then opens the
    ''' result in a spreadsheet program according to the dialog result.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click

        Dim dr As System.Windows.Forms.DialogResult


        If DataGridView15.CurrentRow.Cells("D_ATE").Value.Equals(DBNull.Value) Then
            MessageBox.Show("Fonctionnalité indisponible, aucun vol saisi sur la page", "Bouton", _
                 MessageBoxButtons.OK, _
                 MessageBoxIcon.Warning)
        Else


            ' dr is kept for the viewer choice below. The radio buttons are read whatever button
            ' closed the dialog.
            dr = ChoixImpression.ShowDialog()

            ' The radio button checks are independent Ifs, so more than one export runs if more
            ' than one button is checked.
            If ChoixImpression.RadioButton1.Checked = True Then
                ExporterDtgView()
            End If

            If ChoixImpression.RadioButton2.Checked = True Then
                ExporterCarnet(ChoixImpression.Cb_C_de.SelectedValue, ChoixImpression.Cb_P_de.SelectedValue, ChoixImpression.Cb_C_a.SelectedValue, ChoixImpression.Cb_P_a.SelectedValue)
            End If

            ' Exports from 1, 6 up to the highest carnet and its last page, using the same
            ' argument order as the RadioButton2 call. GetMaxCarnet is queried twice.
            If ChoixImpression.RadioButton3.Checked = True Then
                Dim maxcarn, maxpage As Integer
                maxcarn = PagecdvTableAdapter.GetMaxCarnet()
                maxpage = PagecdvTableAdapter.getmaxpage(maxcarn)
                ExporterCarnet(1, 6, PagecdvTableAdapter.GetMaxCarnet, maxpage)
            End If

            ' OK starts Excel through late-bound COM and opens CarnetBleu.xls. Yes opens
            ' CarnetBleu.ods through the shell file association with no arguments. Any other
            ' result opens nothing.
            Select Case dr
                Case Windows.Forms.DialogResult.OK
                    Dim xlApp2
                    xlApp2 = CreateObject("Excel.Application")
                    xlApp2.Visible = True

                    'open a workbook

                    xlApp2.Workbooks.Open(My.Application.Info.DirectoryPath & "\Edition\CarnetBleu.xls")

                Case Windows.Forms.DialogResult.Yes
                    Dim fichier, arg As String
                    fichier = My.Application.Info.DirectoryPath & "\Edition\CarnetBleu.ods"
                    arg = ""
                    Dim p As Process
                    p = Process.Start(fichier, arg)
            End Select

            ' Disposing the default instance means the next access to ChoixImpression creates a
            ' fresh form with reset controls.
            ChoixImpression.Dispose()
        End If

    End Sub

    ''' <summary>
    ''' Resets the logbook after two Yes confirmations. It blanks the flight data of every Pagecdv
    ''' row and deletes every Livre row, writing both back to the database.
    ''' </summary>
    Private Sub ToolStripButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton9.Click

        ' Declare variables and response.

        Dim answer As MsgBoxResult
        Dim recordctr As Integer = 0


        ' Message Box appears asking for user confirmation
        answer = MsgBox("Vous allez réinitialiser votre Carnet de Vol" & Chr(10) & Chr(10) & "si vous n'avez pas fait de backup, les données seront perdues...Continuer ?", MsgBoxStyle.YesNo)
        If answer = MsgBoxResult.Yes Then

            answer = MsgBox("Dernière Chance..." & Chr(10) & Chr(10) & "Voulez-vous réellement réinitialiser le Carnet de vol ?", MsgBoxStyle.YesNo, "Réinitalisation")
            If answer = MsgBoxResult.Yes Then

                ' ReinitMsg.ShowDialog runs on the worker thread while the reset continues on the
                ' UI thread.
                BackgroundWorker1.RunWorkerAsync(argument:=finattente)

                ' The row count comes from the freshly filled binding source. DataGridView15 is
                ' expected to show at least that many rows, because rows 0 to count-1 are indexed
                ' directly.
                Me.PagecdvTableAdapter.Fill(Me.Carnet_de_volDataSet.Pagecdv)
                recordctr = Me.PagecdvBindingSource.Count

                Dim s As String
                Dim k As Integer
                Dim iciterationRows As Short

                For k = 0 To recordctr - 1

                    s = ""
                    ' Every cell of the row: on Windows, the cells of the one selected row (full-row
                    ' selection); Mono counts none of them as selected.
                    For iciterationRows = 0 To DataGridView15.ColumnCount - 1
                        ' si colonne p_age null mettre "" avant de setter ...a null 
                        If DataGridView15.Rows(k).Cells(iciterationRows).OwningColumn.DataPropertyName <> "P_AGE" And _
                         DataGridView15.Rows(k).Cells(iciterationRows).OwningColumn.DataPropertyName <> "LIGNE" And _
                         DataGridView15.Rows(k).Cells(iciterationRows).OwningColumn.DataPropertyName <> "CLOTURE" And _
                         DataGridView15.Rows(k).Cells(iciterationRows).OwningColumn.DataPropertyName <> "NMRCARNET" Then

                            ' Blanks every column except the four structural ones, which is the
                            ' same rule that Supp_Click and SuppVol_Click apply to a single line.
                            DataGridView15.Rows(k).Cells(iciterationRows).Value = DBNull.Value

                        End If


                    Next iciterationRows

                Next
                ' Validate and EndEdit commit the pending grid edits before Update sends the
                ' changed Pagecdv rows.
                Me.Validate()
                Me.PagecdvBindingSource.EndEdit()
                Me.PagecdvTableAdapter.Update(Me.Carnet_de_volDataSet.Pagecdv)

                'effacer table livre
                Me.LivreTableAdapter1.Fill(Me.Carnet_de_volDataSet.Livre)
                recordctr = Me.LivreBindingSource.Count

                Dim j As Integer
                For j = 0 To recordctr - 1

                    ' Right after Fill every row is unchanged, so Delete only marks it Deleted and
                    ' keeps it in the collection. The indices stay valid through the loop, and
                    ' Update then issues the deletes.
                    Me.Carnet_de_volDataSet.Livre.Rows(j).Delete()

                Next
                Me.Validate()
                Me.LivreBindingSource.EndEdit()
                Me.LivreTableAdapter1.Update(Me.Carnet_de_volDataSet.Livre)

                ' Sets pagenum to 6 before Maj_Page redraws the form.
                pagenum = 6
                Maj_Page()

            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens CarnetBleu.chm from the application's Help folder. When the folder is missing, two
    ''' messages are shown.
    ''' </summary>
    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonHelp.Click

        Dim source As String

        source = My.Application.Info.DirectoryPath & "\Help"

        If Not System.IO.Directory.Exists(source) Then

            MessageBox.Show("Répertoire Help Introuvable", "Répertoire Introuvable", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MsgBox("Répertoire Help Introuvable", MsgBoxStyle.Exclamation, "Répertoire Introuvable")
            

        End If

        ' ShowHelp runs whether or not the folder was found.
        Help.ShowHelp(Me, source & "\CarnetBleu.chm")

    End Sub

    Private Sub ToolStripButtonAPropos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButtonAPropos.Click

        MsgBox("Carnet Bleu" & vbCr & vbCr & My.Application.Info.Copyright & vbCr & vbCr & "Version " & My.Application.Info.Version.Major.ToString() & "." + My.Application.Info.Version.MajorRevision.ToString() + "." + My.Application.Info.Version.Minor.ToString() + "." + My.Application.Info.Version.MinorRevision.ToString(), MsgBoxStyle.Information)

    End Sub

    ''' <summary>
    ''' Runs for the whole life of the modal wait dialog. The worker completes only when ReinitMsg
    ''' closes.
    ''' </summary>
    Private Sub backgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        ReinitMsg.ShowDialog()

    End Sub

    ''' <summary>
    ''' Runs once the worker finishes. It updates the wait dialog's label only on cancellation or
    ''' error; a normal finish leaves the label as it was.
    ''' </summary>
    Private Sub backgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        If e.Cancelled = True Then
            ReinitMsg.Label1.Text = "Canceled!"
        ElseIf e.Error IsNot Nothing Then
            ReinitMsg.Label1.Text = "Error: " & e.Error.Message
        End If

    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton10.Click
        InfoPilote.Show()
    End Sub

    ''' <summary>
    ''' Works like the DataGridView15 double-click, but reads the closure flag from a column named
    ''' "CLOTURE". It has no Handles clause.
    ''' </summary>
    Private Sub DataGridView2_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        Dim c, s_entree As String
        Dim j As Integer
        Dim ig As New Collection

        s_entree = ""
        monid = Me.DataGridView2.CurrentCell.RowIndex
        monenreg = Me.DataGridView2.CurrentRow

        For j = 0 To (Me.DataGridView2.Rows(monid).Cells.Count - 1)
            If Me.DataGridView2.Rows(monid).Cells(j).Value.GetType().ToString = "System.Double" _
               Or Me.DataGridView2.Rows(monid).Cells(j).Value.GetType().ToString = "System.Int32" _
               Or Me.DataGridView2.Rows(monid).Cells(j).Value.GetType().ToString = "System.Boolean" _
               Or Me.DataGridView2.Rows(monid).Cells(j).Value.GetType().ToString = "System.DBNull" Then
                c = Me.DataGridView2.Rows(monid).Cells(j).Value.ToString
                s_entree = s_entree & c & Chr(13)
                ig.Add(Me.DataGridView2.Rows(monid).Cells(j).Value.ToString, Me.DataGridView2.Columns(j).Name.ToString)
            Else

                c = Me.DataGridView2.Rows(monid).Cells(j).Value
                s_entree = s_entree & c & Chr(13)
                ig.Add(Me.DataGridView2.Rows(monid).Cells(j).Value, Me.DataGridView2.Columns(j).Name.ToString)
            End If
        Next

        If Me.DataGridView2.CurrentRow.Cells("CLOTURE").Value = True Then
            Dim smessage As String
            smessage = "La ligne est clôturée, Saisie Interdite"
            MsgBox(smessage, MsgBoxStyle.Critical, "Saisie Refusée")
            Exit Sub
        Else

            SaisieVol.Show()
            vcallback = 1
        End If
    End Sub

    ''' <summary>
    ''' Clears the current line of DataGridView15 after confirmation and saves every table of the
    ''' dataset.
    ''' </summary>
    Private Sub Supp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Supp.Click

        ' A DBNull first cell marks an empty line, and nothing is done.
        If Me.DataGridView15.CurrentRow.Cells(0).Value Is System.DBNull.Value Then '(vide)
            Exit Sub
        Else

            Dim ret As MsgBoxResult
            ' The D_ATE value is joined with + into the text. The default button is Button2, so
            ' pressing Enter answers No.
            ret = MessageBox.Show(Me, "Etes Vous Sûr de Vouloir Supprimer la Ligne " + Me.DataGridView15.CurrentRow.Cells("LIGNE").Value.ToString + " du " + Me.DataGridView15.CurrentRow.Cells("D_ATE").Value + " ?", "",
                                        MessageBoxButtons.YesNo,
                                        MessageBoxIcon.Exclamation,
                                        MessageBoxDefaultButton.Button2)

            ' MessageBox.Show returns a DialogResult, and DialogResult.Yes and MsgBoxResult.Yes
            ' both equal 6, so the comparison matches.
            If ret = MsgBoxResult.Yes Then

                Dim iciterationRows As Short

                With Me.DataGridView15.CurrentRow


                    ' Every cell of the row: Mono counts none of the selected row's cells as selected.
                    For iciterationRows = 0 To .DataGridView.ColumnCount - 1
                        If .Cells(iciterationRows).OwningColumn.DataPropertyName <> "P_AGE" And _
                         .Cells(iciterationRows).OwningColumn.DataPropertyName <> "LIGNE" And _
                         .Cells(iciterationRows).OwningColumn.DataPropertyName <> "CLOTURE" And _
                         .Cells(iciterationRows).OwningColumn.DataPropertyName <> "NMRCARNET" Then

                            .Cells(iciterationRows).Value = DBNull.Value

                        End If
                    Next
                End With

                Me.Validate()

                Me.PagecdvBindingSource.EndEdit()


                ' UpdateAll saves changes from every adapter managed for Carnet_de_volDataSet, not
                ' just Pagecdv.
                Me.TableAdapterManager.UpdateAll(Me.Carnet_de_volDataSet)

                vcallback = 1

                Me.Focus()

            End If
        End If
    End Sub

    ''' <summary>
    ''' The CBPage control is shown on the first two tabs and hidden on the third.
    ''' </summary>
    Private Sub TabPage1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage1.Enter
        Me.CBPage.Visible = True

    End Sub

    ''' <summary>
    ''' Applies the same line-14 positioning as the DataGridView15 click before showing CBPage.
    ''' </summary>
    Private Sub TabPage2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage2.Enter

        'v1.0.0.1 positionnment sur la ligne de sequence vol poser = 14 au lieu de O
        If Me.DataGridView15.CurrentRow.Cells("LIGNE").Value = 14 Then

            'positionne le grid vol sur la page courante sur la 1ere ligne

            DataGridView2.FirstDisplayedScrollingRowIndex = 0

            DataGridView2.Rows(13).Selected = True

        End If
        Me.CBPage.Visible = True

    End Sub

    Private Sub TabPage3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPage3.Enter

        Me.CBPage.Visible = False
    End Sub

    ''' <summary>
    ''' Builds the Tot_H text from the row's whole hours plus its minutes. For example, nbh 3 and mn
    ''' 135 give Fix(2.25) = 2 extra hours and 135 Mod 60 = 15, which shows "5h 15m".
    ''' </summary>
    Private Sub DataGridView60_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles DataGridView60.CellFormatting

        'convertir le nombre de minutes en heures et minutes.

        If Me.DataGridView60.Columns(e.ColumnIndex).Name = "Tot_H" Then
            With Me.DataGridView60.Rows(e.RowIndex)
                If Not .Cells("mn").Value.Equals(System.DBNull.Value) Then


                    ' The minutes are padded to two digits, so mn 5 shows as "05m". A DBNull mn
                    ' shows an empty cell.
                    e.Value = CStr(.Cells("nbh").Value + Fix(.Cells("mn").Value / 60)) & "h " & CInt((.Cells("mn").Value Mod 60).ToString).ToString("00") & "m"
                Else
                    e.Value = ""
                End If
            End With


        End If
    End Sub
#End Region


#Region "Context Menu Edition"
    ''' <summary>
    ''' Opens SaisieVol for the current non-empty line without checking CLOTURE, unlike the
    ''' double-click handlers.
    ''' </summary>
    Private Sub EditVol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditVol.Click

        Dim j As Integer
        Dim s_entree As String
        Dim ig As New Collection

        s_entree = ""

        ' An empty line, one whose first cell is DBNull, returns before monid and monenreg are
        ' changed.
        If Me.DataGridView15.CurrentRow.Cells(0).Value Is System.DBNull.Value Then
            Exit Sub
        Else

            monid = Me.DataGridView15.CurrentCell.RowIndex
            monenreg = Me.DataGridView15.CurrentRow

            For j = 0 To (Me.DataGridView15.Rows(monid).Cells.Count - 1)
                If Me.DataGridView15.Rows(monid).Cells(j).Value.GetType().ToString = "System.Double" _
                   Or Me.DataGridView15.Rows(monid).Cells(j).Value.GetType().ToString = "System.Int32" _
                   Or Me.DataGridView15.Rows(monid).Cells(j).Value.GetType().ToString = "System.Boolean" _
                   Or Me.DataGridView15.Rows(monid).Cells(j).Value.GetType().ToString = "System.DBNull" Then
                    Dim c As String
                    c = Me.DataGridView15.Rows(monid).Cells(j).Value.ToString
                    s_entree = s_entree & c & Chr(13)
                    ig.Add(Me.DataGridView15.Rows(monid).Cells(j).Value.ToString, Me.DataGridView15.Columns(j).Name.ToString)
                Else
                    s_entree = s_entree & Me.DataGridView15.Rows(monid).Cells(j).Value.ToString & Chr(13)
                    ig.Add(Me.DataGridView15.Rows(monid).Cells(j).Value, Me.DataGridView15.Columns(j).Name.ToString)
                End If
            Next

            SaisieVol.Show()
            vcallback = 1

        End If

    End Sub

    ''' <summary>
    ''' Same clearing as Supp_Click, but the form is kept topmost around the confirmation and the
    ''' page is redrawn afterward.
    ''' </summary>
    Private Sub SuppVol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuppVol.Click
        'mettre le formulaire en premier plan
        TopMost = True

        ' Returning here leaves the form topmost, because the reset at the end is skipped.
        If Me.DataGridView15.CurrentRow.Cells(0).Value Is System.DBNull.Value Then
            Exit Sub
        Else


            Dim ret As MsgBoxResult
            ret = MessageBox.Show(Me, "Etes Vous Sûr de Vouloir Supprimer la Ligne " + Me.DataGridView15.CurrentRow.Cells("LIGNE").Value.ToString + " du " + Me.DataGridView15.CurrentRow.Cells("D_ATE").Value + " ?", "",
                                        MessageBoxButtons.YesNo,
                                        MessageBoxIcon.Exclamation,
                                        MessageBoxDefaultButton.Button2)

            If ret = MsgBoxResult.Yes Then

                Dim iciterationRows As Short

                With Me.DataGridView15.CurrentRow

                    ' Every cell of the row: Mono counts none of the selected row's cells as selected.
                    For iciterationRows = 0 To .DataGridView.ColumnCount - 1
                        If .Cells(iciterationRows).OwningColumn.DataPropertyName <> "P_AGE" And _
                         .Cells(iciterationRows).OwningColumn.DataPropertyName <> "LIGNE" And _
                         .Cells(iciterationRows).OwningColumn.DataPropertyName <> "CLOTURE" And _
                         .Cells(iciterationRows).OwningColumn.DataPropertyName <> "NMRCARNET" Then

                            .Cells(iciterationRows).Value = DBNull.Value

                        End If
                    Next
                End With

                Me.Validate()

                Me.PagecdvBindingSource.EndEdit()


                Me.TableAdapterManager.UpdateAll(Me.Carnet_de_volDataSet)

                vcallback = 1

                ' Maj_Page redraws the page after the save. Supp_Click only calls Focus at this
                ' point.
                Maj_Page()

            End If

        End If
        'retirer le formulaire de premier plan
        TopMost = False
    End Sub
#End Region


End Class
