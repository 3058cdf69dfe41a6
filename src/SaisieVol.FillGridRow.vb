' Copies the flight-entry form's values into the current row of DataGridView1. completedata writes
' the day and night hour fields that match the function code in TBFONCTION (PE, CB, CP or EQ),
' then the instructor, simulator, cost, IFR, totals, dates and flight-type fields. Each hours
' field whose text is not "0.00" goes through ctrl_temps, and somme is then written to that
' field's own text column. The method needs a current grid row and a CBNature label that
' TypeVolTableAdapter can find. Function "I" also adds the student's name and writes the total
' time as both a number and text.
Partial Public Class SaisieVol
    Inherits System.Windows.Forms.Form

    Private Sub completedata()
        Dim somme As String = ""
        Dim total As Double = 0
        Dim am As String
        Select Case TBFONCTION.Text
            Case "PE"
                ' The skip test compares text, not numbers, so only the exact text "0.00" is
                ' skipped; "0" or an empty field still goes through.
                If Not TimeJourDC.Text = "0.00" Then
                    ' The implicit conversion from text to Double throws if the field does not
                    ' hold a number.
                    total = TimeJourDC.Text
                    ctrl_temps(TimeJourDC.Text, somme)
                    DataGridView1.CurrentRow.Cells("JDCtxtDataGridViewTextBoxColumn").Value = somme
                End If
                somme = ""
                If Not TimeNuitDC.Text = "0.00" Then
                    total = TimeNuitDC.Text
                    ctrl_temps(TimeNuitDC.Text, somme)
                    DataGridView1.CurrentRow.Cells("NDCtxtDataGridViewTextBoxColumn").Value = somme
                End If
                ' InStr returns 0 when the label is absent, so the instructor is added only once,
                ' with no separator before it.
                If InStr(TBObservation.Text, "Instructeur :") = 0 Then TBObservation.Text &= "Instructeur : " & cbinstructeur.Text
            Case "CB"
                If Not TimeJourCB.Text = "0.00" Then
                    total = TimeJourCB.Text
                    ctrl_temps(TimeJourCB.Text, somme)
                    DataGridView1.CurrentRow.Cells("JSOLOtxtDataGridViewTextBoxColumn").Value = somme
                End If
                somme = ""
                If Not TimeNuitCB.Text = "0.00" Then
                    total = TimeNuitCB.Text
                    ctrl_temps(TimeNuitCB.Text, somme)
                    DataGridView1.CurrentRow.Cells("NSOLOtxtDataGridViewTextBoxColumn").Value = somme
                End If
            Case "CP"
                If Not TimeJourCP.Text = "0.00" Then
                    total = TimeJourCP.Text
                    ctrl_temps(TimeJourCP.Text, somme)
                    DataGridView1.CurrentRow.Cells("MJCPtxtDataGridViewTextBoxColumn").Value = somme
                End If
                somme = ""
                If Not TimeNuitCP.Text = "0.00" Then
                    total = TimeNuitCP.Text
                    ctrl_temps(TimeNuitCP.Text, somme)
                    DataGridView1.CurrentRow.Cells("MNCPtxtDataGridViewTextBoxColumn").Value = somme
                End If
            Case "EQ"
                If Not TimeJourEQ.Text = "0.00" Then
                    total = TimeJourEQ.Text
                    ctrl_temps(TimeJourEQ.Text, somme)
                    DataGridView1.CurrentRow.Cells("EQJtxtDataGridViewTextBoxColumn").Value = somme
                End If
                somme = ""
                If Not TimeNuitEQ.Text = "0.00" Then
                    total = TimeNuitEQ.Text
                    ctrl_temps(TimeNuitEQ.Text, somme)
                    DataGridView1.CurrentRow.Cells("EQNtxtDataGridViewTextBoxColumn").Value = somme
                End If
        End Select
        ' These instructor and simulator fields are written whatever the function code is.
        If Not TimeINSSOLO.Text = "0.00" Then
            total = TimeINSSOLO.Text
            ctrl_temps(TimeINSSOLO.Text, somme)
            DataGridView1.CurrentRow.Cells("INSSOLOtxtDataGridViewTextBoxColumn").Value = somme
        End If
        somme = ""
        If Not TimeINSDC.Text = "0.00" Then
            total = TimeINSDC.Text
            ctrl_temps(TimeINSDC.Text, somme)
            DataGridView1.CurrentRow.Cells("INSDCtxtDataGridViewTextBoxColumn").Value = somme
        End If
        somme = ""
        If Not TimeSIMU.Text = "0.00" Then
            total = TimeSIMU.Text
            ctrl_temps(TimeSIMU.Text, somme)
            DataGridView1.CurrentRow.Cells("SIMUtxtDataGridViewTextBoxColumn").Value = somme
        End If
        ' CDbl throws on a non-numeric cost; load_temps starts the field at the line's cost or 0.
        DataGridView1.CurrentRow.Cells("COUTDataGridViewTextBoxColumn").Value = CDbl(MTCout.Text)
        ' An empty IFR field is stored as DBNull instead of 0; any other text goes through CInt,
        ' which throws if it is not numeric.
        If MTBIFR.Text = "" Then
            DataGridView1.CurrentRow.Cells("IFRDataGridViewTextBoxColumn").Value = System.DBNull.Value
        Else
            DataGridView1.CurrentRow.Cells("IFRDataGridViewTextBoxColumn").Value = CInt(MTBIFR.Text)
        End If
        ' complete_total and complete_zero run before the "I" branch below reads temps_total.
        complete_total()
        complete_zero()
        If TBFONCTION.Text = "I" Then
            If InStr(TBObservation.Text, "Eleve : ") = 0 Then TBObservation.Text &= "Eleve : " & CBEleve.Text
            ' The same total is stored twice: as a Double in ITT and, after ctrl_temps, as text in
            ' ITTtxt.
            total = CDbl(temps_total.ToString)
            somme = ""
            ctrl_temps(temps_total.ToString, somme)
            DataGridView1.CurrentRow.Cells("ITTDataGridViewTextBoxColumn").Value = total
            DataGridView1.CurrentRow.Cells("ITTtxtDataGridViewTextBoxColumn").Value = somme
        End If

        DataGridView1.CurrentRow.Cells("ADDCBDataGridViewTextBoxColumn").Value = tbaddcb.Text
        DataGridView1.CurrentRow.Cells("ADACBDataGridViewTextBoxColumn").Value = tbadacb.Text
        ' The date is stored as dd/MM/yyyy text, not as a date value.
        DataGridView1.CurrentRow.Cells("DATEDataGridViewTextBoxColumn").Value = Format(Datevol.Value, "dd/MM/yyyy")
        ' Rows(0) needs at least one flight type with this label; an empty result throws.
        lignenature = TypeVolTableAdapter.GetDataByLibelle(CBNature.Text).Rows(0)
        DataGridView1.CurrentRow.Cells("TYPEATTDataGridViewTextBoxColumn").Value = lignenature("code").ToString()

        ' The terrain choice adds a short suffix, and any other choice adds nothing.
        Select Case ComboBox1.Text
            Case "Amerrissage"
                am = " Am"
            Case "Montagne neige"
                am = " Mn"
            Case "Montagne roues"
                am = " Mr"
            Case Else
                am = ""
        End Select
        ' The suffix is appended to the code written just above, so "Amerrissage" gives that code
        ' followed by " Am".
        DataGridView1.CurrentRow.Cells("TYPEATTDataGridViewTextBoxColumn").Value += am

    End Sub

End Class
