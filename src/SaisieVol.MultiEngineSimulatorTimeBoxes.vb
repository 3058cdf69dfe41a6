' Keeps the current row of DataGridView1 and a running total of hours and minutes in step with
' five time boxes. When each box is left, its text is normalised, the row's cells are updated and
' the running total is adjusted. Times are strings of the form hours "." minutes, and
' calcul_tps_carsep does all of the adding and subtracting of those strings. GroupBox3_Leave
' prices the combined day and night time for the chosen function. The registration radio buttons
' fill in aircraft details from AvionTableAdapter. Every handler writes to
' DataGridView1.CurrentRow, so a row must be current before any of these controls is left or
' changed.
Imports System.Data.OleDb

Partial Public Class SaisieVol
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field initialisers run when the form is constructed, so these hold the values cdv had at
    ''' that moment, not later ones.
    ''' </summary>
    Dim pprec As Short = cdv.pagenum
    Dim lprec As Short = cdv.monid
    Dim recnew As Short = 1
    ''' <summary>
    ''' Running total in hours.minutes form, shown in MaskedTextBox2; each time box's Leave handler
    ''' takes out the cell's old value and adds in the new one.
    ''' </summary>
    Dim temps_total As String = "0.00"

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Normalises the box text, stores it and the ctrl_temps output in the current row, then moves
    ''' temps_total by the difference between the old and new cell values.
    ''' </summary>
    Private Sub TimeJourMDC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimeJourMDC.Leave
        Dim larg As Integer
        Dim ligne As String
        Dim value As String
        Dim oldval As String
        ligne = ""
        ' The old cell value must be read before the cells are overwritten below, because it is
        ' what gets subtracted from temps_total.
        value = DataGridView1.CurrentRow.Cells("MJDCDataGridViewTextBoxColumn").Value.ToString
        ' A DBNull cell gives "" from ToString; it is treated as zero so that the subtraction
        ' still has a number to work with.
        If value = "" Then
            value = "0.00"
        End If
        If TimeJourMDC.Text = "0" Or TimeJourMDC.Text = "" Then
            TimeJourMDC.Text = "0.00"
        End If
        ' InStr is 1-based and returns 0 when there is no dot, so larg is also the length of the
        ' hours part plus one.
        larg = InStr(TimeJourMDC.Text, ".")
        ' Drops a single leading zero from a multi-digit hours part. For example, "05.30" has its
        ' dot at 3 and becomes "5.30" with larg 2. A lone "0.30" keeps its zero, because its dot
        ' is at 2.
        If larg > 2 And Mid(TimeJourMDC.Text, 1, 1) = "0" Then
            TimeJourMDC.Text = Mid(TimeJourMDC.Text, 2)
            larg = larg - 1
        End If
        ' A whole number of hours gets zero minutes, for example "5" becomes "5.00", and larg is
        ' found again for the new text.
        If larg = 0 Then
            TimeJourMDC.Text = TimeJourMDC.Text & ".00"
            larg = InStr(TimeJourMDC.Text, ".")
        End If
        oldval = Mid(TimeJourMDC.Text, larg + 1)
        ' An odd-length minute part gets a trailing zero, so "1.3" becomes "1.30", meaning thirty
        ' minutes.
        If oldval <> "00" And oldval.Length Mod 2 <> 0 Then
            TimeJourMDC.Text = TimeJourMDC.Text & "0"
        End If
        ' ligne, as left after this call, is what goes into the matching "txt" column.
        ctrl_temps(TimeJourMDC.Text, ligne)
        ' A non-zero time replaces both cells; a zero time clears them and only takes the old
        ' value out of the total.
        If TimeJourMDC.Text <> "0.00" Then
            DataGridView1.CurrentRow.Cells("MJDCtxtDataGridViewTextBoxColumn").Value = ligne
            DataGridView1.CurrentRow.Cells("MJDCDataGridViewTextBoxColumn").Value = TimeJourMDC.Text
            ' For example, with a total of "2.50", an old cell of "0.20" and a new "1.40":
            ' subtracting gives 2h 30m, then adding gives 3h 70m, which carries to "4.10".
            calcul_tps_carsep(temps_total, temps_total, value, ".", "-")
            calcul_tps_carsep(temps_total, temps_total, TimeJourMDC.Text, ".", "+")
            MaskedTextBox2.Text = temps_total
        Else
            DataGridView1.CurrentRow.Cells("MJDCtxtDataGridViewTextBoxColumn").Value = ""
            ' DBNull makes the next read of this cell give "", which counts as "0.00", so clearing
            ' a cell twice takes nothing more off the total.
            DataGridView1.CurrentRow.Cells("MJDCDataGridViewTextBoxColumn").Value = DBNull.Value
            calcul_tps_carsep(temps_total, temps_total, value, ".", "-")
            MaskedTextBox2.Text = temps_total
        End If

    End Sub
    ''' <summary>
    ''' The same steps as TimeJourMDC_Leave, applied to TimeNuitMDC and the two MNDC columns.
    ''' </summary>
    Private Sub TimeNuitMDC_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimeNuitMDC.Leave
        Dim larg As Integer
        Dim ligne As String
        Dim value As String
        Dim oldval As String
        ligne = ""
        value = DataGridView1.CurrentRow.Cells("MNDCDataGridViewTextBoxColumn").Value.ToString
        If value = "" Then
            value = "0.00"
        End If
        If TimeNuitMDC.Text = "0" Or TimeNuitMDC.Text = "" Then
            TimeNuitMDC.Text = "0.00"
        End If
        larg = InStr(TimeNuitMDC.Text, ".")
        If larg > 2 And Mid(TimeNuitMDC.Text, 1, 1) = "0" Then
            TimeNuitMDC.Text = Mid(TimeNuitMDC.Text, 2)
            larg = larg - 1
        End If
        If larg = 0 Then
            TimeNuitMDC.Text = TimeNuitMDC.Text & ".00"
            larg = InStr(TimeNuitMDC.Text, ".")
        End If
        oldval = Mid(TimeNuitMDC.Text, larg + 1)
        If oldval <> "00" And oldval.Length Mod 2 <> 0 Then
            TimeNuitMDC.Text = TimeNuitMDC.Text & "0"
        End If
        ctrl_temps(TimeNuitMDC.Text, ligne)
        If TimeNuitMDC.Text <> "0.00" Then
            DataGridView1.CurrentRow.Cells("MNDCtxtDataGridViewTextBoxColumn").Value = ligne
            DataGridView1.CurrentRow.Cells("MNDCDataGridViewTextBoxColumn").Value = TimeNuitMDC.Text
            calcul_tps_carsep(temps_total, temps_total, value, ".", "-")
            calcul_tps_carsep(temps_total, temps_total, TimeNuitMDC.Text, ".", "+")
            MaskedTextBox2.Text = temps_total
        Else
            DataGridView1.CurrentRow.Cells("MNDCtxtDataGridViewTextBoxColumn").Value = ""
            DataGridView1.CurrentRow.Cells("MNDCDataGridViewTextBoxColumn").Value = DBNull.Value
            calcul_tps_carsep(temps_total, temps_total, value, ".", "-")
            MaskedTextBox2.Text = temps_total
        End If

    End Sub
    ''' <summary>
    ''' The same steps as TimeJourMDC_Leave, applied to TimeJourMCB and the two MJCB columns.
    ''' </summary>
    Private Sub TimeJourMCB_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimeJourMCB.Leave
        Dim larg As Integer
        Dim ligne As String
        Dim value As String
        Dim oldval As String
        ligne = ""
        value = DataGridView1.CurrentRow.Cells("MJCBDataGridViewTextBoxColumn").Value.ToString
        If value = "" Then
            value = "0.00"
        End If
        If TimeJourMCB.Text = "0" Or TimeJourMCB.Text = "" Then
            TimeJourMCB.Text = "0.00"
        End If
        larg = InStr(TimeJourMCB.Text, ".")
        If larg > 2 And Mid(TimeJourMCB.Text, 1, 1) = "0" Then
            TimeJourMCB.Text = Mid(TimeJourMCB.Text, 2)
            larg = larg - 1
        End If
        If larg = 0 Then
            TimeJourMCB.Text = TimeJourMCB.Text & ".00"
            larg = InStr(TimeJourMCB.Text, ".")
        End If
        oldval = Mid(TimeJourMCB.Text, larg + 1)
        If oldval <> "00" And oldval.Length Mod 2 <> 0 Then
            TimeJourMCB.Text = TimeJourMCB.Text & "0"
        End If
        ctrl_temps(TimeJourMCB.Text, ligne)
        If TimeJourMCB.Text <> "0.00" Then
            DataGridView1.CurrentRow.Cells("MJCBtxtDataGridViewTextBoxColumn").Value = ligne
            DataGridView1.CurrentRow.Cells("MJCBDataGridViewTextBoxColumn").Value = TimeJourMCB.Text
            calcul_tps_carsep(temps_total, temps_total, value, ".", "-")
            calcul_tps_carsep(temps_total, temps_total, TimeJourMCB.Text, ".", "+")
            MaskedTextBox2.Text = temps_total
        Else
            DataGridView1.CurrentRow.Cells("MJCBtxtDataGridViewTextBoxColumn").Value = ""
            DataGridView1.CurrentRow.Cells("MJCBDataGridViewTextBoxColumn").Value = DBNull.Value
            calcul_tps_carsep(temps_total, temps_total, value, ".", "-")
            MaskedTextBox2.Text = temps_total
        End If

    End Sub
    ''' <summary>
    ''' The same steps as TimeJourMDC_Leave, applied to TimeNuitMCB and the two MNCB columns.
    ''' </summary>
    Private Sub TimeNuitMCB_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimeNuitMCB.Leave
        Dim larg As Integer
        Dim ligne As String
        Dim value As String
        Dim oldval As String
        ligne = ""
        value = DataGridView1.CurrentRow.Cells("MNCBDataGridViewTextBoxColumn").Value.ToString
        If value = "" Then
            value = "0.00"
        End If
        If TimeNuitMCB.Text = "0" Or TimeNuitMCB.Text = "" Then
            TimeNuitMCB.Text = "0.00"
        End If
        larg = InStr(TimeNuitMCB.Text, ".")
        If larg > 2 And Mid(TimeNuitMCB.Text, 1, 1) = "0" Then
            TimeNuitMCB.Text = Mid(TimeNuitMCB.Text, 2)
            larg = larg - 1
        End If
        If larg = 0 Then
            TimeNuitMCB.Text = TimeNuitMCB.Text & ".00"
            larg = InStr(TimeNuitMCB.Text, ".")
        End If
        oldval = Mid(TimeNuitMCB.Text, larg + 1)
        If oldval <> "00" And oldval.Length Mod 2 <> 0 Then
            TimeNuitMCB.Text = TimeNuitMCB.Text & "0"
        End If
        ctrl_temps(TimeNuitMCB.Text, ligne)
        If TimeNuitMCB.Text <> "0.00" Then
            DataGridView1.CurrentRow.Cells("MNCBtxtDataGridViewTextBoxColumn").Value = ligne
            DataGridView1.CurrentRow.Cells("MNCBDataGridViewTextBoxColumn").Value = TimeNuitMCB.Text
            calcul_tps_carsep(temps_total, temps_total, value, ".", "-")
            calcul_tps_carsep(temps_total, temps_total, TimeNuitMCB.Text, ".", "+")
            MaskedTextBox2.Text = temps_total
        Else
            DataGridView1.CurrentRow.Cells("MNCBtxtDataGridViewTextBoxColumn").Value = ""
            DataGridView1.CurrentRow.Cells("MNCBDataGridViewTextBoxColumn").Value = DBNull.Value
            calcul_tps_carsep(temps_total, temps_total, value, ".", "-")
            MaskedTextBox2.Text = temps_total
        End If

    End Sub
    ''' <summary>
    ''' The same steps as TimeJourMDC_Leave, applied to TimeSIMU and the two SIMU columns.
    ''' </summary>
    Private Sub TimeSIMU_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimeSIMU.Leave
        Dim larg As Integer
        Dim ligne As String
        Dim value As String
        Dim oldval As String
        ligne = ""
        value = DataGridView1.CurrentRow.Cells("SIMUDataGridViewTextBoxColumn").Value.ToString
        If value = "" Then
            value = "0.00"
        End If
        If TimeSIMU.Text = "0" Or TimeSIMU.Text = "" Then
            TimeSIMU.Text = "0.00"
        End If
        larg = InStr(TimeSIMU.Text, ".")
        If larg > 2 And Mid(TimeSIMU.Text, 1, 1) = "0" Then
            TimeSIMU.Text = Mid(TimeSIMU.Text, 2)
            larg = larg - 1
        End If
        If larg = 0 Then
            TimeSIMU.Text = TimeSIMU.Text & ".00"
            larg = InStr(TimeSIMU.Text, ".")
        End If
        oldval = Mid(TimeSIMU.Text, larg + 1)
        If oldval <> "00" And oldval.Length Mod 2 <> 0 Then
            TimeSIMU.Text = TimeSIMU.Text & "0"
        End If
        ctrl_temps(TimeSIMU.Text, ligne)
        If TimeSIMU.Text <> "0.00" Then
            DataGridView1.CurrentRow.Cells("SIMUtxtDataGridViewTextBoxColumn").Value = ligne
            DataGridView1.CurrentRow.Cells("SIMUDataGridViewTextBoxColumn").Value = TimeSIMU.Text
            calcul_tps_carsep(temps_total, temps_total, value, ".", "-")
            calcul_tps_carsep(temps_total, temps_total, TimeSIMU.Text, ".", "+")
            MaskedTextBox2.Text = temps_total
        Else
            DataGridView1.CurrentRow.Cells("SIMUtxtDataGridViewTextBoxColumn").Value = ""
            DataGridView1.CurrentRow.Cells("SIMUDataGridViewTextBoxColumn").Value = DBNull.Value
            calcul_tps_carsep(temps_total, temps_total, value, ".", "-")
            MaskedTextBox2.Text = temps_total
        End If

    End Sub
    ''' <summary>
    ''' Works on times written as hours, separator, minutes, where the part after the separator
    ''' counts minutes, not hundredths. With "+" the result is valtps2 plus valtps1; with "-" it is
    ''' valtps1 minus valtps2 (the total less a time). When valtps1 is empty, "+" returns valtps2
    ''' alone and "-" returns it negated.
    ''' </summary>
    Private Sub calcul_tps_carsep(ByRef total As String, ByVal valtps1 As String, ByVal valtps2 As String, ByVal carsep As String, Optional ByVal Signe As Char = "+"c)
        ' Calcul d'un temps par addition ou soustraction
        'Exemple d'appel :
        'calcul_tps_carsep(total, "0.05", "0.50", ".", "+")

        Dim tabval1(), tabval2() As String
        ' The accumulators start at zero on each call; both operands are summed into them, so the
        ' result comes only from this call's arguments.
        Dim min1 As Integer
        Dim heure1 As Integer
        Dim mint, heuret As Integer
        Dim valtps11 As String = ""
        Dim valtps22 As String

        ' si le valeur total finale est à 0 alors créer un format le représentant ( ex .00 ou h00m )
        If valtps2 = "0" And carsep = "." Then
            valtps2 = "0.00"
        End If
        If valtps2 = "0" And carsep = "h" Then
            valtps2 = "0h 00m"
        End If

        If valtps1 = "0" And carsep = "." Then
            valtps1 = "0.00"
        End If
        If valtps1 = "0" And carsep = "h" Then
            valtps1 = "0h 00m"
        End If
        ' Format "Fixed" writes the number with two decimals, so "1.3" becomes "1.30" and "2"
        ' becomes "2.00", and the split below normally finds two minute digits.
        valtps22 = Format(CDbl(valtps2), "Fixed")
        ' An empty valtps1 leaves valtps11 empty, and the steps below then use valtps2 alone.
        If valtps1 <> "" Then
            valtps11 = Format(CDbl(valtps1), "Fixed")
        End If

        ' For the "h" form, the minute suffix is removed so that splitting on "h" leaves just the
        ' digits on each side.
        If carsep = "h" Then
            valtps22 = Replace(valtps22, "m", "", , , vbBinaryCompare)
            If valtps11 <> "" Then
                valtps11 = Replace(valtps11, "m", "", , , vbBinaryCompare)
            End If
        End If
        ' Adds hours and minutes separately. Minutes may exceed 59 here, because the carry is done
        ' only once both operands are in.
        If Signe = "+" Then
            tabval1 = Split(valtps22, carsep, , vbBinaryCompare)
            heure1 = heure1 + Val(tabval1(0))
            ' A single minute digit counts as tens, so "1.3" contributes 30 minutes, not 3.
            If tabval1(1).Length = 1 Then min1 = min1 + (Val(tabval1(1)) * 10) Else min1 = min1 + Val(tabval1(1))
            If valtps11 <> "" Then
                tabval2 = Split(valtps11, carsep, , vbBinaryCompare)
                heure1 = heure1 + Val(tabval2(0))
                If tabval2(1).Length = 1 Then min1 = min1 + (tabval2(1) * 10) Else min1 = min1 + tabval2(1)
            End If


            ' Carries whole hours out of the minutes, for example 3h plus 70m gives 4h and 10m.
            ' Minutes of 60 or more in a single operand are carried the same way.
            If min1 > 59 Then
                heuret = heure1 + min1 \ 60
                mint = min1 Mod 60
            Else
                heuret = heure1
                mint = min1
            End If
        ElseIf valtps1 <> "0.00" And valtps1 <> "0h00" Then
            tabval1 = Split(valtps22, carsep, , vbBinaryCompare)
            ' valtps2 is taken away first and valtps1 added after, giving valtps1 minus valtps2,
            ' computed separately for hours and for minutes.
            heure1 = heure1 - Val(tabval1(0))
            If tabval1(1).Length = 1 Then min1 = min1 - (Val(tabval1(1)) * 10) Else min1 = min1 - Val(tabval1(1))

            If valtps11 <> "" Then
                tabval2 = Split(valtps11, carsep, , vbBinaryCompare)
                heure1 = heure1 + Val(tabval2(0))
                If tabval2(1).Length = 1 Then min1 = min1 + (tabval2(1) * 10) Else min1 = min1 + tabval2(1)
            End If

            ' Borrows one hour for negative minutes. For example, "2.10" minus "0.20" gives 2h and
            ' -10m, which becomes "1.50". With both minute parts under 60, min1 stays between -59
            ' and 59, so one borrow is enough.
            If min1 < 0 Then
                heuret = heure1 - 1
                mint = 60 + min1
            Else
                heuret = heure1
                mint = min1
            End If
        End If

        ' Minutes are padded to two digits, so 3 hours and 5 minutes is written "3h 05m" or
        ' "3.05".
        If carsep = "h" Then
            If mint < 10 Then
                total = heuret & "h 0" & mint & "m"
            Else
                total = heuret & "h " & mint & "m"
            End If
        Else
            If mint < 10 Then
                total = heuret & ".0" & mint
            Else
                total = heuret & "." & mint
            End If

        End If
    End Sub

    ''' <summary>
    ''' Copies the typed or picked name into the current grid row when the field is left, so
    ''' CurrentRow must be set.
    ''' </summary>
    ' Validated too: Mono's SelectedValue binding writes Nothing over the cell on validation, after
    ' Leave, for a name not yet in the list (.NET writes it only when the selection changed).
    Private Sub cbinstructeur_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbinstructeur.Leave, cbinstructeur.Validated
        Dim row As DataGridViewRow
        row = DataGridView1.CurrentRow
        row.Cells("INSTRUCTEURDataGridViewTextBoxColumn").Value = cbinstructeur.Text
    End Sub

    ''' <summary>
    ''' Mirrors cbinstructeur_Leave for the ELEVE column, and handles Validated for the same reason.
    ''' </summary>
    Private Sub cbeleve_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBEleve.Leave, CBEleve.Validated
        Dim row As DataGridViewRow
        row = DataGridView1.CurrentRow
        row.Cells("ELEVEDataGridViewTextBoxColumn").Value = CBEleve.Text
    End Sub
    ''' <summary>
    ''' Adds the day and night times of the boxes that match the function and the radio choice, then
    ''' prices the result from an hourly rate into MTCout.
    ''' </summary>
    Private Sub GroupBox3_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Leave
        Dim duree As String = ""
        ' An empty function is treated as "CB".
        If TBFONCTION.Text = "" Then TBFONCTION.Text = "CB"
        ' When RadioButton1 is checked, the DC and CB boxes are used; otherwise the MCB, EQ, CP
        ' and MDC boxes are used.
        Select Case RadioButton1.Checked
            Case True
                Select Case TBFONCTION.Text
                    Case "PE"
                        Call calcul_tps_carsep(duree, TimeJourDC.Text, TimeNuitDC.Text, ".")
                        ' Converts hours.minutes into minutes, then divides by 60 to get hours.
                        ' For example, duree "1.30" gives 1*60 + (130 - 100) = 90 minutes, so the
                        ' cost is CoutDC times 1.5.
                        MTCout.Text = CDbl(CoutDC.Text) * (Fix(duree) * 60 + (CDbl(duree) * 100 - Fix(duree) * 100)) / 60
                    Case "CB"
                        Call calcul_tps_carsep(duree, TimeJourCB.Text, TimeNuitCB.Text, ".")
                        MTCout.Text = CDbl(Coutsolo.Text) * (Fix(duree) * 60 + (CDbl(duree) * 100 - Fix(duree) * 100)) / 60
                    ' "I", and any function with no case in the branch taken, leaves MTCout as it
                    ' was.
                    Case "I"
                End Select

            Case False
                Select Case TBFONCTION.Text
                    Case "CB"
                        Call calcul_tps_carsep(duree, TimeJourMCB.Text, TimeNuitMCB.Text, ".")
                        MTCout.Text = CDbl(Coutsolo.Text) * (Fix(duree) * 60 + (CDbl(duree) * 100 - Fix(duree) * 100)) / 60
                    Case "EQ"
                        Call calcul_tps_carsep(duree, TimeJourEQ.Text, TimeNuitEQ.Text, ".")
                        MTCout.Text = CDbl(Coutsolo.Text) * (Fix(duree) * 60 + (CDbl(duree) * 100 - Fix(duree) * 100)) / 60
                    Case "CP"
                        Call calcul_tps_carsep(duree, TimeJourCP.Text, TimeNuitCP.Text, ".")
                        MTCout.Text = CDbl(Coutsolo.Text) * (Fix(duree) * 60 + (CDbl(duree) * 100 - Fix(duree) * 100)) / 60
                    Case "PE"
                        Call calcul_tps_carsep(duree, TimeJourMDC.Text, TimeNuitMDC.Text, ".")
                        MTCout.Text = CDbl(CoutDC.Text) * (Fix(duree) * 60 + (CDbl(duree) * 100 - Fix(duree) * 100)) / 60
                End Select
        End Select

    End Sub
    ''' <summary>
    ''' CheckedChanged fires both when a button is checked and when it is unchecked; only the button
    ''' that became checked updates the fields and the row.
    ''' </summary>
    Private Sub RBImmat1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBImmat1.CheckedChanged
        If RBImmat1.Checked Then
            ' Each field runs its own GetDataBymatricule query, and Rows(0) requires that the
            ' registration matches at least one row.
            Typeavion.Text = Me.AvionTableAdapter.GetDataBymatricule(RBImmat1.Text).Rows(0).Item("T_YPE", DataRowVersion.Current).ToString
            Classe.Text = Me.AvionTableAdapter.GetDataBymatricule(RBImmat1.Text).Rows(0).Item("CLASSE", DataRowVersion.Current).ToString
            Proprietaire.Text = Me.AvionTableAdapter.GetDataBymatricule(RBImmat1.Text).Rows(0).Item("CLUB", DataRowVersion.Current).ToString
            Me.DataGridView1.CurrentRow.Cells("MATRICULEDataGridViewTextBoxColumn").Value = RBImmat1.Text
            ' The combo box text is cleared so that the registration now comes from the radio
            ' button, which lbimmat also shows.
            CBImmat.Text = Nothing
            lbimmat.Text = RBImmat1.Text

        End If
    End Sub

    ''' <summary>
    ''' The same lookup and row update as RBImmat1, using RBImmat2's text.
    ''' </summary>
    Private Sub rbimmat2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBImmat2.CheckedChanged
        If RBImmat2.Checked Then
            Typeavion.Text = Me.AvionTableAdapter.GetDataBymatricule(RBImmat2.Text).Rows(0).Item("T_YPE", DataRowVersion.Current).ToString
            Classe.Text = Me.AvionTableAdapter.GetDataBymatricule(RBImmat2.Text).Rows(0).Item("CLASSE", DataRowVersion.Current).ToString
            Proprietaire.Text = Me.AvionTableAdapter.GetDataBymatricule(RBImmat2.Text).Rows(0).Item("CLUB", DataRowVersion.Current).ToString
            Me.DataGridView1.CurrentRow.Cells("MATRICULEDataGridViewTextBoxColumn").Value = RBImmat2.Text
            CBImmat.Text = Nothing
            lbimmat.Text = RBImmat2.Text
        End If
    End Sub

    ''' <summary>
    ''' The same lookup and row update as RBImmat1, using RBImmat3's text.
    ''' </summary>
    Private Sub rbimmat3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBImmat3.CheckedChanged
        If RBImmat3.Checked Then
            Typeavion.Text = Me.AvionTableAdapter.GetDataBymatricule(RBImmat3.Text).Rows(0).Item("T_YPE", DataRowVersion.Current).ToString
            Classe.Text = Me.AvionTableAdapter.GetDataBymatricule(RBImmat3.Text).Rows(0).Item("CLASSE", DataRowVersion.Current).ToString
            Proprietaire.Text = Me.AvionTableAdapter.GetDataBymatricule(RBImmat3.Text).Rows(0).Item("CLUB", DataRowVersion.Current).ToString
            Me.DataGridView1.CurrentRow.Cells("MATRICULEDataGridViewTextBoxColumn").Value = RBImmat3.Text
            CBImmat.Text = Nothing
            lbimmat.Text = RBImmat3.Text
        End If
    End Sub

End Class
