' Builds the running totals for the flight on DataGridView1's current row by adding this flight's
' form values to the totals stored on the previous logbook line, found by page pprec, line lprec
' and a logbook number taken from cdv.CBCarnet. For each time category the stored total and the
' form box go through calcul_tps_carsep, and the cell takes what that call leaves in
' MTotalizer_SUPP; IFR, ATT and the flight count are added as whole numbers and cost as a Double.
' Previous totals are read only when pprec is above 4, otherwise every total starts from zero.
' complete_zero separately turns null cells of the non-T columns into "0". Both methods need a
' current row in DataGridView1.
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Math
Partial Public Class SaisieVol
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills every T-prefixed cell of the current row, one category at a time, in the same pattern:
    ''' normalise the box, fetch the previous line's stored value, combine, write. Each category is
    ''' independent of the others, so categories can be reordered, but within a category the cell
    ''' write must follow its own calcul_tps_carsep call.
    ''' </summary>
    Public Sub complete_total()


        ' Output slot for calcul_tps_carsep, shared by every time category; each cell is written
        ' straight after its own call, before the next call can change this value.
        Dim MTotalizer_SUPP As String = "0.00"
        ' Holds the previous line's value for whichever category is being processed, whatever its
        ' name says. When pprec is 4 or less it is never reassigned, so it stays "0.00" for every
        ' category.
        Dim MTotal_SOLO As String = "0.00"
        ' Logbook number passed to GetDataByPageLigne together with pprec and lprec.
        Dim ippntmp As Integer

        ' When the flight is on page 6 and the previous line on page 156, that line is looked up in
        ' the logbook numbered one below CBCarnet. For example, CBCarnet "3" gives 2. Lines 2 to 14
        ' of page 156 follow their own logbook.
        If pprec = 156 And cdv.pagenum = 6 Then
            ' CBCarnet text is converted to a number implicitly, so it must hold digits;
            ' non-numeric text raises InvalidCastException here.
            ippntmp = cdv.CBCarnet.Text - 1
        Else
            ippntmp = cdv.CBCarnet.Text
        End If


        'TJSOLO
        If TimeJourCB.Text = "" Or TimeJourCB.Text = "0" Then
            ' The normalised "0.00" is written back into the box itself, so the form shows it
            ' after this call and calcul_tps_carsep never receives an empty share.
            TimeJourCB.Text = "0.00"
        End If
        ' Example: pprec = 4 skips this lookup, so MTotal_SOLO stays "0.00" and the total starts
        ' from this flight alone; pprec = 5 reads the stored line.
        If pprec > 4 Then
            ' Rows(0) needs the query to return a row for that page, line and logbook; with no row
            ' it throws IndexOutOfRangeException rather than falling back to zero. The query runs
            ' once for the null test and again for the read.
            If (PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TJ_SOLO", DataRowVersion.Current) IsNot DBNull.Value) Then
                ' The "Fixed" format gives two decimals, for example a stored 12.5 becomes
                ' "12.50", matching the "0.00" used for missing values.
                MTotal_SOLO = Format(PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TJ_SOLO", DataRowVersion.Current), "Fixed")
            Else
                MTotal_SOLO = "0.00"

            End If
        End If

        ' Arguments are the output slot, the previous total, this flight's share, the "."
        ' separator and the '+' operator.
        calcul_tps_carsep(MTotalizer_SUPP, MTotal_SOLO, TimeJourCB.Text, ".", "+"c)
        ' CDbl needs MTotalizer_SUPP to hold a number in a form the current culture parses.
        DataGridView1.CurrentRow.Cells("TJSOLODataGridViewTextBoxColumn").Value = CDbl(MTotalizer_SUPP)
        'TNSOLO
        If TimeNuitCB.Text = "" Or TimeNuitCB.Text = "0" Then
            TimeNuitCB.Text = "0.00"
        End If
        If pprec > 4 Then

            ' The Else branch resets MTotal_SOLO, so a null column never inherits the value read
            ' for the category above.
            If (PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TN_SOLO", DataRowVersion.Current) IsNot DBNull.Value) Then
                MTotal_SOLO = Format(PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TN_SOLO", DataRowVersion.Current), "Fixed")
            Else
                MTotal_SOLO = "0.00"
            End If
        End If
        calcul_tps_carsep(MTotalizer_SUPP, MTotal_SOLO, TimeNuitCB.Text, ".", "+"c)
        ' Each category writes only its own T-prefixed cell; the box values themselves are not
        ' stored in the row here.
        DataGridView1.CurrentRow.Cells("TNSOLODataGridViewTextBoxColumn").Value = CDbl(MTotalizer_SUPP)

        'TSjourDC
        If TimeJourDC.Text = "" Or TimeJourDC.Text = "0" Then
            TimeJourDC.Text = "0.00"
        End If
        If pprec > 4 Then



            ' The TJ_DC lookup uses the same page, line and logbook as every other category, so
            ' all totals on a row come from one previous line.
            If (PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TJ_DC", DataRowVersion.Current) IsNot DBNull.Value) Then
                MTotal_SOLO = Format(PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TJ_DC", DataRowVersion.Current), "Fixed")
            Else
                MTotal_SOLO = "0.00"
            End If
        End If
        calcul_tps_carsep(MTotalizer_SUPP, MTotal_SOLO, TimeJourDC.Text, ".", "+"c)
        ' The result lands in the current row only; saving the row to the database is left to the
        ' caller.
        DataGridView1.CurrentRow.Cells("TJDCDataGridViewTextBoxColumn").Value = CDbl(MTotalizer_SUPP)

        'TNDC
        If TimeNuitDC.Text = "" Or TimeNuitDC.Text = "0" Then
            TimeNuitDC.Text = "0.00"
        End If
        If pprec > 4 Then


            If (PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TN_DC", DataRowVersion.Current) IsNot DBNull.Value) Then
                MTotal_SOLO = Format(PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TN_DC", DataRowVersion.Current), "Fixed")
            Else
                MTotal_SOLO = "0.00"
            End If
        End If
        calcul_tps_carsep(MTotalizer_SUPP, MTotal_SOLO, TimeNuitDC.Text, ".", "+"c)
        DataGridView1.CurrentRow.Cells("TNDCDataGridViewTextBoxColumn").Value = CDbl(MTotalizer_SUPP)

        'TMJCP
        If TimeJourCP.Text = "" Or TimeJourCP.Text = "0" Then
            TimeJourCP.Text = "0.00"
        End If
        If pprec > 4 Then

            ' Same null-to-"0.00" fallback: a stored null counts as zero time, not as a missing
            ' row.
            If (PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TMJ_CP", DataRowVersion.Current) IsNot DBNull.Value) Then
                MTotal_SOLO = Format(PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TMJ_CP", DataRowVersion.Current), "Fixed")
            Else
                MTotal_SOLO = "0.00"
            End If
        End If
        calcul_tps_carsep(MTotalizer_SUPP, MTotal_SOLO, TimeJourCP.Text, ".", "+"c)
        DataGridView1.CurrentRow.Cells("TMJCPDataGridViewTextBoxColumn").Value = CDbl(MTotalizer_SUPP)

        'TMNCP
        If TimeNuitCP.Text = "" Or TimeNuitCP.Text = "0" Then
            TimeNuitCP.Text = "0.00"
        End If
        If pprec > 4 Then


            If (PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TMN_CP", DataRowVersion.Current) IsNot DBNull.Value) Then
                MTotal_SOLO = Format(PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TMN_CP", DataRowVersion.Current), "Fixed")
            Else
                MTotal_SOLO = "0.00"
            End If
        End If
        calcul_tps_carsep(MTotalizer_SUPP, MTotal_SOLO, TimeNuitCP.Text, ".", "+"c)
        DataGridView1.CurrentRow.Cells("TMNCPDataGridViewTextBoxColumn").Value = CDbl(MTotalizer_SUPP)

        'TMJaiguillage (CB)
        If TimeJourMCB.Text = "" Or TimeJourMCB.Text = "0" Then
            TimeJourMCB.Text = "0.00"
        End If
        If pprec > 4 Then


            ' Column names in the lookup and in the grid differ only by underscores and the
            ' DataGridViewTextBoxColumn suffix; both must be renamed together.
            If (PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TMJ_CB", DataRowVersion.Current) IsNot DBNull.Value) Then
                MTotal_SOLO = Format(PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TMJ_CB", DataRowVersion.Current), "Fixed")
            Else
                MTotal_SOLO = "0.00"
            End If
        End If
        calcul_tps_carsep(MTotalizer_SUPP, MTotal_SOLO, TimeJourMCB.Text, ".", "+"c)
        DataGridView1.CurrentRow.Cells("TMJCBDataGridViewTextBoxColumn").Value = CDbl(MTotalizer_SUPP)

        'TMNaiguillage (CB)
        If TimeNuitMCB.Text = "" Or TimeNuitMCB.Text = "0" Then
            TimeNuitMCB.Text = "0.00"
        End If
        If pprec > 4 Then


            ' Same lookup shape as above, with TMN_CB as the only change.
            If (PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TMN_CB", DataRowVersion.Current) IsNot DBNull.Value) Then
                MTotal_SOLO = Format(PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TMN_CB", DataRowVersion.Current), "Fixed")
            Else
                MTotal_SOLO = "0.00"
            End If
        End If
        calcul_tps_carsep(MTotalizer_SUPP, MTotal_SOLO, TimeNuitMCB.Text, ".", "+"c)


        DataGridView1.CurrentRow.Cells("TMNCBDataGridViewTextBoxColumn").Value = CDbl(MTotalizer_SUPP)

        'TMJ-DC
        If TimeJourMDC.Text = "" Or TimeJourMDC.Text = "0" Then
            TimeJourMDC.Text = "0.00"
        End If
        If pprec > 4 Then


            If (PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TMJ_DC", DataRowVersion.Current) IsNot DBNull.Value) Then
                MTotal_SOLO = Format(PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TMJ_DC", DataRowVersion.Current), "Fixed")
            Else
                MTotal_SOLO = "0.00"
            End If
        End If
        calcul_tps_carsep(MTotalizer_SUPP, MTotal_SOLO, TimeJourMDC.Text, ".", "+"c)
        DataGridView1.CurrentRow.Cells("TMJDCDataGridViewTextBoxColumn").Value = CDbl(MTotalizer_SUPP)

        'TMN-DC
        If TimeNuitMDC.Text = "" Or TimeNuitMDC.Text = "0" Then
            TimeNuitMDC.Text = "0.00"
        End If
        If pprec > 4 Then


            If (PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TMN_DC", DataRowVersion.Current) IsNot DBNull.Value) Then
                MTotal_SOLO = Format(PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TMN_DC", DataRowVersion.Current), "Fixed")
            Else
                MTotal_SOLO = "0.00"
            End If
        End If
        ' Call here behaves the same as the bare calls used for the other categories.
        Call calcul_tps_carsep(MTotalizer_SUPP, MTotal_SOLO, TimeNuitMDC.Text, ".", "+"c)


        DataGridView1.CurrentRow.Cells("TMNDCDataGridViewTextBoxColumn").Value = CDbl(MTotalizer_SUPP)


        'TEQJ
        If TimeJourEQ.Text = "" Or TimeJourEQ.Text = "0" Then
            TimeJourEQ.Text = "0.00"
        End If
        If pprec > 4 Then

            ' TEQJ and TEQN follow the same path as the categories above, paired with the
            ' TimeJourEQ and TimeNuitEQ boxes.
            If (PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TEQJ", DataRowVersion.Current) IsNot DBNull.Value) Then
                MTotal_SOLO = Format(PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TEQJ", DataRowVersion.Current), "Fixed")
            Else
                MTotal_SOLO = "0.00"
            End If
        End If
        calcul_tps_carsep(MTotalizer_SUPP, MTotal_SOLO, TimeJourEQ.Text, ".", "+"c)
        DataGridView1.CurrentRow.Cells("TEQJDataGridViewTextBoxColumn").Value = CDbl(MTotalizer_SUPP)

        'TEQN
        If TimeNuitEQ.Text = "" Or TimeNuitEQ.Text = "0" Then
            TimeNuitEQ.Text = "0.00"
        End If
        If pprec > 4 Then

            If (PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TEQN", DataRowVersion.Current) IsNot DBNull.Value) Then
                MTotal_SOLO = Format(PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TEQN", DataRowVersion.Current), "Fixed")
            Else
                MTotal_SOLO = "0.00"
            End If
        End If
        calcul_tps_carsep(MTotalizer_SUPP, MTotal_SOLO, TimeNuitEQ.Text, ".", "+"c)
        DataGridView1.CurrentRow.Cells("TEQNDataGridViewTextBoxColumn").Value = CDbl(MTotalizer_SUPP)

        'TINSDC
        If pprec > 4 Then

            ' Unlike the sections above, TINSDC, TINSSOLO and TSIMU do not rewrite an empty box to
            ' "0.00", so their box text reaches calcul_tps_carsep unchanged.
            If (PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TINSDC", DataRowVersion.Current) IsNot DBNull.Value) Then
                MTotal_SOLO = Format(PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TINSDC", DataRowVersion.Current), "Fixed")
            Else
                MTotal_SOLO = "0.00"
            End If
        End If
        ' This flight's share is its TimeINSDC box, as for TINSSOLO and TSIMU below. TITT has no
        ' box on the form, so "0.00" is its share.
        calcul_tps_carsep(MTotalizer_SUPP, MTotal_SOLO, TimeINSDC.Text, ".", "+"c)


        DataGridView1.CurrentRow.Cells("TINSDCDataGridViewTextBoxColumn").Value = CDbl(MTotalizer_SUPP)

        'TINSSOLO
        If pprec > 4 Then

            If (PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TINSSOLO", DataRowVersion.Current) IsNot DBNull.Value) Then
                MTotal_SOLO = Format(PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TINSSOLO", DataRowVersion.Current), "Fixed")
            Else
                MTotal_SOLO = "0.00"
            End If
        End If
        calcul_tps_carsep(MTotalizer_SUPP, MTotal_SOLO, TimeINSSOLO.Text, ".", "+"c)
        DataGridView1.CurrentRow.Cells("TINSSOLODataGridViewTextBoxColumn").Value = CDbl(MTotalizer_SUPP)

        'TSIMU
        If pprec > 4 Then
            ' TSIMU pairs with the TimeSIMU box and otherwise mirrors TINSSOLO.
            If (PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TSIMU", DataRowVersion.Current) IsNot DBNull.Value) Then
                MTotal_SOLO = Format(PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TSIMU", DataRowVersion.Current), "Fixed")
            Else
                MTotal_SOLO = "0.00"
            End If
        End If
        calcul_tps_carsep(MTotalizer_SUPP, MTotal_SOLO, TimeSIMU.Text, ".", "+"c)


        DataGridView1.CurrentRow.Cells("TSIMUDataGridViewTextBoxColumn").Value = CDbl(MTotalizer_SUPP)

        'IFR 
        If pprec > 4 Then
            If (PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TIFR", DataRowVersion.Current) IsNot DBNull.Value) Then
                ' IFR is read with ToString rather than the "Fixed" format because it is combined
                ' below as a whole number through CInt.
                MTotal_SOLO = PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TIFR", DataRowVersion.Current).ToString
            Else
                MTotal_SOLO = "0.00"
            End If
        End If


        ' An empty MTBIFR carries the previous IFR total unchanged; otherwise the two whole
        ' numbers are added, for example stored "3" plus "2" gives 5.
        If MTBIFR.Text Is DBNull.Value Or MTBIFR.Text = "" Then
            DataGridView1.CurrentRow.Cells("TIFRDataGridViewTextBoxColumn").Value = CInt(MTotal_SOLO)

        Else
            DataGridView1.CurrentRow.Cells("TIFRDataGridViewTextBoxColumn").Value = CInt(MTotal_SOLO) + CInt(MTBIFR.Text)
        End If

        'TITT
        If pprec > 4 Then
            If (PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TITT", DataRowVersion.Current) IsNot DBNull.Value) Then
                MTotal_SOLO = Format(PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("TITT", DataRowVersion.Current), "Fixed")
            Else
                MTotal_SOLO = "0.00"
            End If
        End If
        ' Even with a zero share the previous TITT total goes through calcul_tps_carsep, so it
        ' reaches this row in the same form as the other time totals.
        calcul_tps_carsep(MTotalizer_SUPP, MTotal_SOLO, "0.00", ".", "+"c)
        DataGridView1.CurrentRow.Cells("TITTDataGridViewTextBoxColumn").Value = CDbl(MTotalizer_SUPP)

        'ATT
        If pprec > 4 Then
            If (PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("T_ATT", DataRowVersion.Current) IsNot DBNull.Value) Then
                MTotal_SOLO = PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("T_ATT", DataRowVersion.Current).ToString
            Else
                ' The fallback is "0" here rather than "0.00"; CInt accepts both, and with pprec
                ' at 4 or less the inherited "0.00" also converts to 0.
                MTotal_SOLO = "0"
            End If
        End If
        ' Mtatterro has no empty-text branch like MTBIFR, so it must hold a whole number for this
        ' line to run.
        DataGridView1.CurrentRow.Cells("TATTDataGridViewTextBoxColumn").Value = CInt(MTotal_SOLO) + CInt(Mtatterro.Text)

        'VOL
        If pprec > 4 Then
            If (PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("T_VOL", DataRowVersion.Current) IsNot DBNull.Value) Then
                MTotal_SOLO = PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("T_VOL", DataRowVersion.Current).ToString
            Else
                MTotal_SOLO = "0"
            End If
        End If
        ' The flight count grows by exactly one per line: a stored 41 becomes 42, and with pprec
        ' at 4 or less the count starts at 1.
        DataGridView1.CurrentRow.Cells("TVOLDataGridViewTextBoxColumn").Value = CInt(MTotal_SOLO) + 1

        'COUTS
        If pprec > 4 Then
            If (PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("T_COUT", DataRowVersion.Current) IsNot DBNull.Value) Then
                MTotal_SOLO = PagecdvTableAdapter.GetDataByPageLigne(pprec, lprec, ippntmp).Rows(0)("T_COUT", DataRowVersion.Current).ToString
            Else
                MTotal_SOLO = "0"
            End If
        End If
        ' A stored value whose text is empty also counts as zero cost.
        If MTotal_SOLO = "" Then MTotal_SOLO = "0.00"
        ' Cost is added as Double, for example stored "150.5" plus MTCout "20" gives 170.5; MTCout
        ' must parse as a number.
        DataGridView1.CurrentRow.Cells("TCOUTDataGridViewTextBoxColumn").Value = CDbl(MTotal_SOLO) + CDbl(MTCout.Text)


    End Sub

    ''' <summary>
    ''' Replaces null values in the current row's non-T columns with "0", column by column, so later
    ''' arithmetic on those cells does not meet DBNull.
    ''' </summary>
    Private Sub complete_zero()
        ' Only DBNull is replaced; a cell already holding any value, including an empty string, is
        ' left as it is.
        If DataGridView1.CurrentRow.Cells("EQJDataGridViewTextBoxColumn").Value Is DBNull.Value Then
            DataGridView1.CurrentRow.Cells("EQJDataGridViewTextBoxColumn").Value = "0"
        End If
        If DataGridView1.CurrentRow.Cells("EQNDataGridViewTextBoxColumn").Value Is DBNull.Value Then
            DataGridView1.CurrentRow.Cells("EQNDataGridViewTextBoxColumn").Value = "0"
        End If
        If DataGridView1.CurrentRow.Cells("JDCDataGridViewTextBoxColumn").Value Is DBNull.Value Then
            DataGridView1.CurrentRow.Cells("JDCDataGridViewTextBoxColumn").Value = "0"
        End If
        If DataGridView1.CurrentRow.Cells("NDCDataGridViewTextBoxColumn").Value Is DBNull.Value Then
            DataGridView1.CurrentRow.Cells("NDCDataGridViewTextBoxColumn").Value = "0"
        End If
        If DataGridView1.CurrentRow.Cells("JSOLODataGridViewTextBoxColumn").Value Is DBNull.Value Then
            DataGridView1.CurrentRow.Cells("JSOLODataGridViewTextBoxColumn").Value = "0"
        End If
        If DataGridView1.CurrentRow.Cells("NSOLODataGridViewTextBoxColumn").Value Is DBNull.Value Then
            DataGridView1.CurrentRow.Cells("NSOLODataGridViewTextBoxColumn").Value = "0"
        End If
        If DataGridView1.CurrentRow.Cells("MJDCDataGridViewTextBoxColumn").Value Is DBNull.Value Then
            DataGridView1.CurrentRow.Cells("MJDCDataGridViewTextBoxColumn").Value = "0"
        End If
        If DataGridView1.CurrentRow.Cells("MJCBDataGridViewTextBoxColumn").Value Is DBNull.Value Then
            DataGridView1.CurrentRow.Cells("MJCBDataGridViewTextBoxColumn").Value = "0"
        End If
        If DataGridView1.CurrentRow.Cells("MJCPDataGridViewTextBoxColumn").Value Is DBNull.Value Then
            DataGridView1.CurrentRow.Cells("MJCPDataGridViewTextBoxColumn").Value = "0"
        End If
        If DataGridView1.CurrentRow.Cells("MNDCDataGridViewTextBoxColumn").Value Is DBNull.Value Then
            DataGridView1.CurrentRow.Cells("MNDCDataGridViewTextBoxColumn").Value = "0"
        End If
        If DataGridView1.CurrentRow.Cells("MNCBDataGridViewTextBoxColumn").Value Is DBNull.Value Then
            DataGridView1.CurrentRow.Cells("MNCBDataGridViewTextBoxColumn").Value = "0"
        End If
        If DataGridView1.CurrentRow.Cells("MNCPDataGridViewTextBoxColumn").Value Is DBNull.Value Then
            DataGridView1.CurrentRow.Cells("MNCPDataGridViewTextBoxColumn").Value = "0"
        End If
        If DataGridView1.CurrentRow.Cells("INSDCDataGridViewTextBoxColumn").Value Is DBNull.Value Then
            DataGridView1.CurrentRow.Cells("INSDCDataGridViewTextBoxColumn").Value = "0"
        End If
        If DataGridView1.CurrentRow.Cells("INSSOLODataGridViewTextBoxColumn").Value Is DBNull.Value Then
            DataGridView1.CurrentRow.Cells("INSSOLODataGridViewTextBoxColumn").Value = "0"
        End If
        If DataGridView1.CurrentRow.Cells("SIMUDataGridViewTextBoxColumn").Value Is DBNull.Value Then
            DataGridView1.CurrentRow.Cells("SIMUDataGridViewTextBoxColumn").Value = "0"
        End If
        If DataGridView1.CurrentRow.Cells("ITTDataGridViewTextBoxColumn").Value Is DBNull.Value Then
            ' ITT is the last of the sixteen columns checked; a column added to the grid needs its
            ' own test here to get the same default.
            DataGridView1.CurrentRow.Cells("ITTDataGridViewTextBoxColumn").Value = "0"
        End If
    End Sub

End Class
