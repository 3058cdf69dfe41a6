' Fills the flight entry form from the grid's current row and reacts to its nature, aerodrome and
' registration fields. load_temps copies each time cell into its box and adds it to temps_total,
' which MaskedTextBox2 shows. selectadxcb and selectatterro restore the aerodromes and landing
' type of a line. The nature, aerodrome and registration handlers look rows up through the table
' adapters. They keep TextBox2 and its copy lbnature as the route label, built from the departure
' name, " > " for Navigation, and then the arrival name or the nature. razdatagv and raztemps
' empty the grid row and the time boxes.
Imports System.io
Partial Public Class SaisieVol
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles fifteen time columns in the same way. A non-null cell is shown with the "0.00"
    ''' format and added to temps_total through calcul_tps_carsep, and a null cell shows "0.00" and
    ''' adds nothing. temps_total is never reset here, so its value before the call is the base of
    ''' the sum.
    ''' </summary>
    Private Sub load_temps()
        If DataGridView1.CurrentRow.Cells("JSOLODataGridViewTextBoxColumn").Value IsNot DBNull.Value Then
            TimeJourCB.Text = Format(DataGridView1.CurrentRow.Cells("JSOLODataGridViewTextBoxColumn").Value, "0.00")
            ' temps_total is passed as both the first and second argument, and MaskedTextBox2 is
            ' refreshed from it after each call, so the box follows the running total cell by
            ' cell.
            Call calcul_tps_carsep(temps_total, temps_total, TimeJourCB.Text, ".", "+")
            MaskedTextBox2.Text = temps_total
        Else : TimeJourCB.Text = "0.00"
        End If
        If DataGridView1.CurrentRow.Cells("NSOLODataGridViewTextBoxColumn").Value IsNot DBNull.Value Then
            TimeNuitCB.Text = Format(DataGridView1.CurrentRow.Cells("NSOLODataGridViewTextBoxColumn").Value, "0.00")
            Call calcul_tps_carsep(temps_total, temps_total, TimeNuitCB.Text, ".", "+")
            MaskedTextBox2.Text = temps_total
        Else : TimeNuitCB.Text = "0.00"
        End If
        If DataGridView1.CurrentRow.Cells("JDCDataGridViewTextBoxColumn").Value IsNot DBNull.Value Then
            TimeJourDC.Text = Format(DataGridView1.CurrentRow.Cells("JDCDataGridViewTextBoxColumn").Value, "0.00")
            Call calcul_tps_carsep(temps_total, temps_total, TimeJourDC.Text, ".", "+")
            MaskedTextBox2.Text = temps_total
        Else : TimeJourDC.Text = "0.00"
        End If
        If DataGridView1.CurrentRow.Cells("NDCDataGridViewTextBoxColumn").Value IsNot DBNull.Value Then
            TimeNuitDC.Text = Format(DataGridView1.CurrentRow.Cells("NDCDataGridViewTextBoxColumn").Value, "0.00")
            Call calcul_tps_carsep(temps_total, temps_total, TimeNuitDC.Text, ".", "+")
            MaskedTextBox2.Text = temps_total
        Else : TimeNuitDC.Text = "0.00"
        End If
        If DataGridView1.CurrentRow.Cells("EQJDataGridViewTextBoxColumn").Value IsNot DBNull.Value Then
            TimeJourEQ.Text = Format(DataGridView1.CurrentRow.Cells("EQJDataGridViewTextBoxColumn").Value, "0.00")
            Call calcul_tps_carsep(temps_total, temps_total, TimeJourEQ.Text, ".", "+")
            MaskedTextBox2.Text = temps_total
        Else : TimeJourEQ.Text = "0.00"
        End If
        If DataGridView1.CurrentRow.Cells("EQNDataGridViewTextBoxColumn").Value IsNot DBNull.Value Then
            TimeNuitEQ.Text = Format(DataGridView1.CurrentRow.Cells("EQNDataGridViewTextBoxColumn").Value, "0.00")
            Call calcul_tps_carsep(temps_total, temps_total, TimeNuitEQ.Text, ".", "+")
            MaskedTextBox2.Text = temps_total
        Else : TimeNuitEQ.Text = "0.00"
        End If
        If DataGridView1.CurrentRow.Cells("MJDCDataGridViewTextBoxColumn").Value IsNot DBNull.Value Then
            TimeJourMDC.Text = Format(DataGridView1.CurrentRow.Cells("MJDCDataGridViewTextBoxColumn").Value, "0.00")
            Call calcul_tps_carsep(temps_total, temps_total, TimeJourMDC.Text, ".", "+")
            MaskedTextBox2.Text = temps_total
        Else : TimeJourMDC.Text = "0.00"
        End If
        If DataGridView1.CurrentRow.Cells("MNDCDataGridViewTextBoxColumn").Value IsNot DBNull.Value Then
            TimeNuitMDC.Text = Format(DataGridView1.CurrentRow.Cells("MNDCDataGridViewTextBoxColumn").Value, "0.00")
            Call calcul_tps_carsep(temps_total, temps_total, TimeNuitMDC.Text, ".", "+")
            MaskedTextBox2.Text = temps_total
        Else : TimeNuitMDC.Text = "0.00"
        End If
        If DataGridView1.CurrentRow.Cells("MJCBDataGridViewTextBoxColumn").Value IsNot DBNull.Value Then
            TimeJourMCB.Text = Format(DataGridView1.CurrentRow.Cells("MJCBDataGridViewTextBoxColumn").Value, "0.00")
            Call calcul_tps_carsep(temps_total, temps_total, TimeJourMCB.Text, ".", "+")
            MaskedTextBox2.Text = temps_total
        Else : TimeJourMCB.Text = "0.00"
        End If
        If DataGridView1.CurrentRow.Cells("MNCBDataGridViewTextBoxColumn").Value IsNot DBNull.Value Then
            TimeNuitMCB.Text = Format(DataGridView1.CurrentRow.Cells("MNCBDataGridViewTextBoxColumn").Value, "0.00")
            Call calcul_tps_carsep(temps_total, temps_total, TimeNuitMCB.Text, ".", "+")
            MaskedTextBox2.Text = temps_total
        Else : TimeNuitMCB.Text = "0.00"
        End If
        If DataGridView1.CurrentRow.Cells("MJCPDataGridViewTextBoxColumn").Value IsNot DBNull.Value Then
            TimeJourCP.Text = Format(DataGridView1.CurrentRow.Cells("MJCPDataGridViewTextBoxColumn").Value, "0.00")
            Call calcul_tps_carsep(temps_total, temps_total, TimeJourCP.Text, ".", "+")
            MaskedTextBox2.Text = temps_total
        Else : TimeJourCP.Text = "0.00"
        End If
        If DataGridView1.CurrentRow.Cells("MNCPDataGridViewTextBoxColumn").Value IsNot DBNull.Value Then
            TimeNuitCP.Text = Format(DataGridView1.CurrentRow.Cells("MNCPDataGridViewTextBoxColumn").Value, "0.00")
            Call calcul_tps_carsep(temps_total, temps_total, TimeNuitCP.Text, ".", "+")
            MaskedTextBox2.Text = temps_total
        Else : TimeNuitCP.Text = "0.00"
        End If
        If DataGridView1.CurrentRow.Cells("INSSOLODataGridViewTextBoxColumn").Value IsNot DBNull.Value Then
            TimeINSSOLO.Text = Format(DataGridView1.CurrentRow.Cells("INSSOLODataGridViewTextBoxColumn").Value, "0.00")
            Call calcul_tps_carsep(temps_total, temps_total, TimeINSSOLO.Text, ".", "+")
            MaskedTextBox2.Text = temps_total
        Else : TimeINSSOLO.Text = "0.00"
        End If
        If DataGridView1.CurrentRow.Cells("INSDCDataGridViewTextBoxColumn").Value IsNot DBNull.Value Then
            TimeINSDC.Text = Format(DataGridView1.CurrentRow.Cells("INSDCDataGridViewTextBoxColumn").Value, "0.00")
            Call calcul_tps_carsep(temps_total, temps_total, TimeINSDC.Text, ".", "+")
            MaskedTextBox2.Text = temps_total
        Else : TimeINSDC.Text = "0.00"
        End If
        If DataGridView1.CurrentRow.Cells("SIMUDataGridViewTextBoxColumn").Value IsNot DBNull.Value Then
            TimeSIMU.Text = Format(DataGridView1.CurrentRow.Cells("SIMUDataGridViewTextBoxColumn").Value, "0.00")
            Call calcul_tps_carsep(temps_total, temps_total, TimeSIMU.Text, ".", "+")
            MaskedTextBox2.Text = temps_total
        Else : TimeSIMU.Text = "0.00"
        End If
        ' The cost box starts from the line's stored cost, or 0 for a new line: a role with no
        ' rate (I) or an edit that leaves the times alone then saves that cost.
        If DataGridView1.CurrentRow.Cells("COUTDataGridViewTextBoxColumn").Value IsNot DBNull.Value Then
            MTCout.Text = DataGridView1.CurrentRow.Cells("COUTDataGridViewTextBoxColumn").Value
        Else : MTCout.Text = "0"
        End If
    End Sub
    Private Sub selectadxcb()
        ' recnew is compared as text against 0. A value equal to zero takes the existing-line
        ' branch, which reads the departure and arrival OACI codes from the current row and turns
        ' each into a name with GetDataByOACI. Any other value empties the four aerodrome fields.
        If recnew.ToString() = 0 Then
            tbaddcb.Text = DataGridView1.CurrentRow.Cells("ADDCBDataGridViewTextBoxColumn").Value.ToString()
            COMBOADDCB.Text = Airport1TableAdapter.GetDataByOACI(tbaddcb.Text)
            tbadacb.Text = DataGridView1.CurrentRow.Cells("ADACBDataGridViewTextBoxColumn").Value.ToString()
            COMBOADACB.Text = Airport1TableAdapter.GetDataByOACI(tbadacb.Text)
        Else
            tbaddcb.Text = Nothing
            COMBOADDCB.Text = Nothing
            tbadacb.Text = Nothing
            COMBOADACB.Text = Nothing
        End If
    End Sub
    Private Sub selectatterro()
        ' Only text longer than three characters is inspected, and its last two characters pick
        ' the landing type. For example, a six-character text ending in "Mn" gives Mid(text, 5) =
        ' "Mn", which selects index 2. Shorter text or any other ending falls back to "Normal" at
        ' index 0.
        If Len(Lbtypatt.Text) > 3 Then
            Dim type_atterro As String = Mid(Lbtypatt.Text, Len(Lbtypatt.Text) - 1)
            Select Case type_atterro
                Case "Am".ToString
                    ComboBox1.Text = "Amerrissage"
                    ComboBox1.SelectedIndex = 1
                Case "Mn".ToString
                    ComboBox1.Text = "Montagne neige"
                    ComboBox1.SelectedIndex = 2
                Case "Mr".ToString
                    ComboBox1.Text = "Montagne roues"
                    ComboBox1.SelectedIndex = 3
                Case Else
                    ComboBox1.Text = "Normal"
                    ComboBox1.SelectedIndex = 0
            End Select
        Else
            ComboBox1.Text = "Normal"
            ComboBox1.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Shows only TimeJourCB and TimeNuitCB and hides the ten CP, DC, EQ, MCB and MDC day and night
    ''' boxes. TimeINSSOLO, TimeINSDC and TimeSIMU keep their visibility.
    ''' </summary>
    Private Sub aff_time_false()
        TimeJourCB.Visible = True
        TimeJourCP.Visible = False
        TimeJourDC.Visible = False
        TimeJourEQ.Visible = False
        TimeJourMCB.Visible = False
        TimeJourMDC.Visible = False
        TimeNuitCB.Visible = True
        TimeNuitCP.Visible = False
        TimeNuitDC.Visible = False
        TimeNuitEQ.Visible = False
        TimeNuitMCB.Visible = False
        TimeNuitMDC.Visible = False
    End Sub

    ''' <summary>
    ''' Validate commits the focused control and EndEdit pushes the pending row into
    ''' Carnet_de_volDataSet. Only after that does UpdateAll write the dataset's changes to the
    ''' database, so skipping the first two steps would lose the edit in progress.
    ''' </summary>
    Private Sub PagecdvBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.PagecdvBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Carnet_de_volDataSet)
    End Sub

    ''' <summary>
    ''' Calls ListeTypeVol each time the nature box gets focus, before the user picks a value.
    ''' </summary>
    Private Sub CBNature_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBNature.Enter
        ListeTypeVol()
    End Sub


    Private Sub Nature_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBNature.SelectedIndexChanged
        ' An empty nature is handled by Nature_leave. The first TypeVol row with this label
        ' supplies the landing count and type, and a label with no row makes Rows(0) throw.
        If CBNature.Text <> "" Then
            lignenature = TypeVolTableAdapter.GetDataByLibelle(CBNature.Text).Rows(0)
            Mtatterro.Text = lignenature.Item("Nb_Atterro").ToString
            ComboBox1.Text = lignenature.Item("Type_Atterro").ToString
            ' A Navigation nature shows both departure and arrival fields. Any other nature shows
            ' only the departure, relabelled "AD Local :".
            If lignenature.Item("Nature").ToString = "Navigation" Then
                ADDLB.Visible = True
                ADDLB.Text = "AD Départ :"
                COMBOADDCB.Visible = True
                ADALB.Visible = True
                COMBOADACB.Visible = True
                tbaddcb.Visible = True
                tbadacb.Visible = True
            Else
                ADDLB.Visible = True
                ADDLB.Text = "AD Local :"
                COMBOADDCB.Visible = True
                ADALB.Visible = False
                COMBOADACB.Visible = False
                tbaddcb.Visible = True
                tbadacb.Visible = False
            End If
            ' The route is seeded only while TextBox2 is empty, so a route already built from the
            ' aerodromes is kept. The Libelle assignment is what the non-Navigation branch
            ' prefixes with a space. Navigation replaces it with " > ".
            If TextBox2.Text = "" Then
                TextBox2.Text = (lignenature.Item("Libelle").ToString)
                If lignenature.Item("Nature").ToString = "Navigation" Then
                    TextBox2.Text = " > "
                Else
                    TextBox2.Text = " " + TextBox2.Text
                End If
                lbnature.Text = TextBox2.Text
            End If
            ' A Simulateur nature forces the landing count to 0, overriding the Nb_Atterro value
            ' set above.
            If lignenature.Item("Nature").ToString = "Simulateur" Then
                Mtatterro.Text = 0
            Else
                Mtatterro.Text = lignenature.Item("Nb_Atterro").ToString
            End If
        End If
    End Sub
    Private Sub Nature_leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBNature.Leave
        Dim type As String = ""
        ' Leaving the nature box empty restores the navigation layout with both aerodromes shown.
        ' It also clears the route and sets one landing of type "Normal".
        If CBNature.Text = "" Then
            ADDLB.Visible = True
            ADDLB.Text = "AD Départ :"
            COMBOADDCB.Visible = True
            ADALB.Visible = True
            COMBOADACB.Visible = True
            tbaddcb.Visible = True
            tbadacb.Visible = True
            TextBox2.Text = ""
            Mtatterro.Text = 1
            ComboBox1.Text = "Normal"
        End If
    End Sub

    Private Sub Immat_SelectedLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBImmat.Leave
        ' A selected registration unchecks the nine RBImmat buttons and is copied to lbimmat. The
        ' lookup below reads lbimmat, so a value already there is looked up even when the combo
        ' has no selection.
        If CBImmat.SelectedValue IsNot Nothing AndAlso CBImmat.SelectedValue <> "" Then
            RBImmat1.Checked = False
            RBImmat2.Checked = False
            RBImmat3.Checked = False
            RBImmat4.Checked = False
            RBImmat5.Checked = False
            RBImmat6.Checked = False
            RBImmat7.Checked = False
            RBImmat8.Checked = False
            RBImmat9.Checked = False
            lbimmat.Text = CBImmat.SelectedValue
        End If
        If lbimmat.Text <> "" Then
            ' Each of the three fields runs its own GetDataBymatricule query and reads the first
            ' row. An unknown registration makes Rows(0) throw.
            Typeavion.Text = AvionTableAdapter.GetDataBymatricule(lbimmat.Text).Rows(0).Item("T_YPE", DataRowVersion.Current).ToString
            Classe.Text = AvionTableAdapter.GetDataBymatricule(lbimmat.Text).Rows(0).Item("CLASSE", DataRowVersion.Current).ToString
            Proprietaire.Text = AvionTableAdapter.GetDataBymatricule(lbimmat.Text).Rows(0).Item("CLUB", DataRowVersion.Current).ToString
        End If
    End Sub


    Private Sub COMBOADDCB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles COMBOADDCB.LostFocus
        If COMBOADDCB.Text <> "" Then
            COMBOADDCB.SelectAll()
            ' The route is rebuilt from the departure's SelectedValue. Navigation gives "value >
            ' ", and any other nature gives the value, a space and the nature. Select(0, 0) then
            ' clears the selection made by SelectAll.
            If CBNature.Text = "Navigation" Then
                TextBox2.Text = COMBOADDCB.SelectedValue + " > "
            Else
                TextBox2.Text = COMBOADDCB.SelectedValue + " " + CBNature.Text
            End If
            COMBOADDCB.Select(0, 0)
            lbnature.Text = TextBox2.Text
        End If
    End Sub

    Private Sub COMBOADDCB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles COMBOADDCB.SelectedIndexChanged
        If COMBOADDCB.Text <> "" Then
            ' The chosen aerodrome name is turned into its OACI code with GetOACIbyLB, taking the
            ' first matching row.
            tbaddcb.Text = Airport2TableAdapter.GetOACIbyLB(COMBOADDCB.Text).Rows(0).Item("OACI", DataRowVersion.Current).ToString
        End If
    End Sub


    Private Sub COMBOADACB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles COMBOADACB.LostFocus
        If COMBOADACB.Text <> "" Then
            ' SelectAll makes SelectedText the whole arrival text, so the route reads departure
            ' value, " > ", then the full arrival name. For other natures the label is only copied
            ' from TextBox2.
            If CBNature.Text = "Navigation" Then
                COMBOADACB.SelectAll()
                TextBox2.Text = COMBOADDCB.SelectedValue + " > " + COMBOADACB.SelectedText
                lbnature.Text = TextBox2.Text
                COMBOADACB.Select(0, 0)
            End If
            lbnature.Text = TextBox2.Text
        End If
    End Sub
    Private Sub COMBOADACB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles COMBOADACB.SelectedIndexChanged
        If COMBOADACB.Text <> "" Then
            ' Fills the arrival OACI code from the first row GetOACIbyLB returns for the chosen
            ' name.
            tbadacb.Text = Airport4TableAdapter.GetOACIbyLB(COMBOADACB.Text).Rows(0).Item("OACI", DataRowVersion.Current).ToString
        End If
    End Sub
    Private Sub tbaddcb_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbaddcb.Leave
        Dim ck As String
        ck = tbaddcb.Text
        ' Only a four-character code is looked up, and other lengths leave the name box as it is.
        ' GetDataByLBOACI returning Nothing shows an error and changes no field.
        If ck.Length = 4 Then
            Dim LBOACI As String = Airport1TableAdapter.GetDataByLBOACI(ck)
            If LBOACI Is Nothing Then
                MsgBox("Code OACI Départ inconnu", MsgBoxStyle.Critical)
            Else
                COMBOADDCB.Text = LBOACI
                TextBox2.Text = CBNature.Text
                ' The route uses the found name: "name > " for Navigation, otherwise the name, a
                ' space and the nature.
                If CBNature.Text = "Navigation" Then
                    TextBox2.Text = LBOACI + " > "
                Else
                    TextBox2.Text = LBOACI + " " + CBNature.Text
                End If
                lbnature.Text = TextBox2.Text
            End If
        End If
    End Sub

    Private Sub tbadacb_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbadacb.Leave
        Dim ck As String
        ck = tbadacb.Text
        ' Uses the same four-character rule as the departure. The route is rebuilt only for
        ' Navigation, from the SelectedValue of both combos after the arrival name is set.
        If ck.Length = 4 Then
            Dim LBOACI As String = Airport1TableAdapter.GetDataByLBOACI(ck)
            If LBOACI Is Nothing Then
                MsgBox("Code OACI Arrivée inconnu", MsgBoxStyle.Critical)
            Else
                COMBOADACB.Text = LBOACI
                If CBNature.Text = "Navigation" Then
                    TextBox2.Text = COMBOADDCB.SelectedValue + " > " + COMBOADACB.SelectedValue
                    lbnature.Text = TextBox2.Text
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clears cells of the current row to DBNull, except P_AGE, LIGNE, CLOTURE and NMRCARNET. Only
    ''' as many cells as the grid has selected are visited: at opening that is the first, P_AGE, so
    ''' a flight opened for editing keeps its values, which the form saves back.
    ''' </summary>
    Private Sub razdatagv()
        Dim acr As DataGridViewRow = DataGridView1.CurrentRow
        Dim i As Int16
        Dim chaine As String = ""
        For i = 0 To acr.DataGridView.GetCellCount(DataGridViewElementStates.Selected) - 1
            ' And evaluates all four comparisons. A cell is set to DBNull only when its column's
            ' DataPropertyName is none of the four kept names.
            If acr.Cells(i).OwningColumn.DataPropertyName <> "P_AGE" And acr.Cells(i).OwningColumn.DataPropertyName <> "LIGNE" And _
                    acr.Cells(i).OwningColumn.DataPropertyName <> "CLOTURE" And acr.Cells(i).OwningColumn.DataPropertyName <> "NMRCARNET" Then
                acr.Cells(i).Value = DBNull.Value
            End If
        Next
    End Sub
    ''' <summary>
    ''' Sets all fifteen time boxes to "0.00". temps_total and MaskedTextBox2 are left unchanged.
    ''' </summary>
    Private Sub raztemps(ByVal champ As String)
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
    End Sub

End Class
