''' <summary>
''' Summarises logged flight time over a date range, either for all flights or for one aircraft
''' class, type or registration. It shows each category as hours and minutes, plus a total, hourly
''' cost, instruction time and the latest dual flight. Period radios, the year combo, the masked
''' boxes and the pickers all write the range into the shared strings Global_date_deb and
''' Global_date_fin, then call Lance_query, which reads them back with CDate. Lance_query picks its
''' adapter from the checked filter radio and fills every box from the first result row. Setting a
''' box's text raises its change handler, so one action often runs Lance_query several times, and
''' the last handler to write the globals decides the range.
''' </summary>
Public Class bilan
    ''' <summary>
    ''' Range bounds kept as text, not dates. Depending on the handler they come from the masked
    ''' boxes or from the pickers, and Lance_query converts them with CDate under the current
    ''' culture, so each must hold a parseable date before any query runs.
    ''' </summary>
    Public Global_date_deb, Global_date_fin As String

    Private Sub Bilan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the class, registration and type lookup tables first. Note that the type table
        ' goes into Carnet_de_volDataSet while the other two go into Carnet_de_volDataSet1.
        Me.Classe_avionTableAdapter.Fill(Me.Carnet_de_volDataSet1.Classe_avion)
        Me.Matricule_avionTableAdapter.Fill(Me.Carnet_de_volDataSet1.Matricule_avion)
        Me.Type_avionTableAdapter.Fill(Me.Carnet_de_volDataSet.Type_avion)
        ' These date assignments fire the TextChanged handlers. The masked boxes' handlers wait
        ' until both boxes hold a date; the pickers' handlers call Lance_query, and as no aircraft
        ' filter button is checked yet, those early calls only run the dual-flight lookup.
        Me.DTEDEB.Text = CDate("01/01/" & CStr(DateAndTime.Year(Now)))
        ' Each picker assignment raises both TextChanged and ValueChanged, and
        ' DateTimePicker1_TextChanged handles both, so one line can run Lance_query twice.
        Me.DateTimePicker1.Text = CDate("01/01/" & CStr(DateAndTime.Year(Now)))
        Me.DTEFIN.Text = CStr(DateAndTime.Today)
        Me.DateTimePicker2.Text = CStr(DateAndTime.Today)
        ' Checking RadioButton1 raises its CheckedChanged only if it was not already checked. When
        ' it does fire, the handler rewrites the current-year range and queries once more.
        ' Checking RadioButton10 afterwards hides the three filter combos and runs Lance_query,
        ' now including the all-flights date query.
        Me.RadioButton1.Checked = True
        Me.RadioButton10.Checked = True

        ' On remplit le ComboBox année
        Dim annee As Short
        ' The year list runs from the year of the oldest logbook date returned by GetMinDate up to
        ' the current year. For example, an oldest entry in 2019 viewed in 2024 gives the items
        ' 2019 to 2024 in ascending order.
        For annee = DateAndTime.Year(PagecdvTableAdapter.GetMinDate()) To DateAndTime.Year(Now)
            Me.ComboBox1.Items.Add(CStr(annee))
        Next
        ' Setting Text to a year that matches an item can select it. If that raises
        ' ComboBox1_SelectedValueChanged while RadioButton1 is checked, the range widens to the
        ' whole calendar year, 1 January to 31 December, instead of ending today.
        Me.ComboBox1.SelectedValue = DateAndTime.Year(Now)
        Me.ComboBox1.Text = DateAndTime.Year(Now)
    End Sub

    ''' <summary>
    ''' Current-year mode, from 1 January to today. It is the only period mode that enables the
    ''' masked boxes and the year combo. Unchecking it, which happens whenever another period radio
    ''' is chosen, disables them again, so manual date entry works only in this mode.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If Me.RadioButton1.Checked = True Then
            ' "01/01/" has the same day and month, so this string parses the same way in day-first
            ' and month-first cultures.
            Me.DTEDEB.Text = CDate("01/01/" & CStr(DateAndTime.Year(Today)))
            Me.DTEFIN.Text = CStr(DateAndTime.Today)
            Me.DateTimePicker1.Text = CDate("01/01/" & CStr(DateAndTime.Year(Today)))
            Me.DateTimePicker2.Text = CStr(DateAndTime.Today)


            ' Putting the combo back on the current year keeps it consistent with the dates just
            ' written. Because RadioButton1 is checked, a selection change here goes through
            ' ComboBox1_SelectedValueChanged, which resets the range to the whole year.
            Me.ComboBox1.SelectedValue = CStr(DateAndTime.Year(Today))
            Me.ComboBox1.Text = DateAndTime.Year(Today)
            Me.DTEDEB.Enabled = True
            Me.DTEFIN.Enabled = True
            Me.ComboBox1.Enabled = True
            ' The picker assignments above already wrote the globals from the pickers through
            ' their handlers. These two lines overwrite them with the masked-box text, so the
            ' masked boxes supply the range for the closing query.
            Global_date_deb = Me.DTEDEB.Text
            Global_date_fin = Me.DTEFIN.Text
            Lance_query()
        Else
            Me.ComboBox1.Enabled = False
            Me.DTEDEB.Enabled = False
            Me.DTEFIN.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Last-month mode, from one month before today up to today. DateAdd clamps to the end of a
    ''' shorter month, so 31 March 2024 gives 29 February 2024 as the start.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If Me.RadioButton2.Checked = True Then
            ' Assigning a Date to Text converts it to a string in the current culture's short date
            ' format. CDate later parses that string back under the same culture.
            Me.DTEDEB.Text = DateAdd(DateInterval.Month, -1, (DateAndTime.Today))
            Me.DTEFIN.Text = DateAndTime.Today
            Me.DateTimePicker1.Text = DateAdd(DateInterval.Month, -1, (DateAndTime.Today))
            Me.DateTimePicker2.Text = CStr(DateAndTime.Today)


            ' RadioButton1 is unchecked here, so any SelectedValueChanged raised by this reset
            ' leaves the dates untouched.
            Me.ComboBox1.SelectedValue = CStr(DateAndTime.Year(Today))
            Me.ComboBox1.Text = DateAndTime.Year(Today)
            ' The masked boxes are disabled in this mode, but their text was just set above, so
            ' the globals still take the computed range from them.
            Global_date_deb = Me.DTEDEB.Text
            Global_date_fin = Me.DTEFIN.Text
            Lance_query()
        End If
    End Sub
    ''' <summary>
    ''' Three-month mode, built the same way as the one-month mode. For example, today 15 May gives
    ''' a start of 15 February.
    ''' </summary>
    Private Sub RadioButton6CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If Me.RadioButton6.Checked = True Then
            Me.DTEDEB.Text = DateAdd(DateInterval.Month, -3, (DateAndTime.Today))
            Me.DTEFIN.Text = DateAndTime.Today
            Me.DateTimePicker1.Text = DateAdd(DateInterval.Month, -3, (DateAndTime.Today))
            Me.DateTimePicker2.Text = CStr(DateAndTime.Today)


            Me.ComboBox1.SelectedValue = CStr(DateAndTime.Year(Today))
            Me.ComboBox1.Text = DateAndTime.Year(Today)
            Global_date_deb = Me.DTEDEB.Text
            Global_date_fin = Me.DTEFIN.Text
            Lance_query()
        End If

    End Sub
    ''' <summary>
    ''' Six-month mode. For example, today 31 August gives 28 or 29 February as the start, because
    ''' DateAdd clamps the day to the shorter month.
    ''' </summary>
    Private Sub RadioButton3CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged

        If Me.RadioButton3.Checked = True Then
            Me.DTEDEB.Text = DateAdd(DateInterval.Month, -6, (DateAndTime.Today))
            Me.DTEFIN.Text = DateAndTime.Today
            Me.DateTimePicker1.Text = DateAdd(DateInterval.Month, -6, (DateAndTime.Today))
            Me.DateTimePicker2.Text = CStr(DateAndTime.Today)


            Me.ComboBox1.SelectedValue = CStr(DateAndTime.Year(Today))
            Me.ComboBox1.Text = DateAndTime.Year(Today)
            Global_date_deb = Me.DTEDEB.Text
            Global_date_fin = Me.DTEFIN.Text
            Lance_query()
        End If
    End Sub
    ''' <summary>
    ''' Twelve-month mode, ending today. For example, 10 June 2024 gives 10 June 2023 as the start,
    ''' not 1 January.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If Me.RadioButton4.Checked = True Then
            Me.DTEDEB.Text = DateAdd(DateInterval.Month, -12, (DateAndTime.Today))
            Me.DTEFIN.Text = DateAndTime.Today
            Me.DateTimePicker1.Text = DateAdd(DateInterval.Month, -12, (DateAndTime.Today))
            Me.DateTimePicker2.Text = CStr(DateAndTime.Today)


            Me.ComboBox1.SelectedValue = CStr(DateAndTime.Year(Today))
            Me.ComboBox1.Text = DateAndTime.Year(Today)
            Global_date_deb = Me.DTEDEB.Text
            Global_date_fin = Me.DTEFIN.Text
            Lance_query()
        End If
    End Sub

    ''' <summary>
    ''' Twenty-four-month mode. For example, today 29 February 2024 gives 28 February 2022, since
    ''' 2022 has no 29 February.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If Me.RadioButton5.Checked = True Then
            Me.DTEDEB.Text = DateAdd(DateInterval.Month, -24, (DateAndTime.Today))
            Me.DTEFIN.Text = DateAndTime.Today
            Me.DateTimePicker1.Text = DateAdd(DateInterval.Month, -24, (DateAndTime.Today))
            Me.DateTimePicker2.Text = CStr(DateAndTime.Today)


            Me.ComboBox1.SelectedValue = CStr(DateAndTime.Year(Today))
            Me.ComboBox1.Text = DateAndTime.Year(Today)
            Global_date_deb = Me.DTEDEB.Text
            Global_date_fin = Me.DTEFIN.Text
            Lance_query()
        End If
    End Sub

    ''' <summary>
    ''' Year selection only counts in current-year mode. Picking "2022" sets 01/01/2022 to
    ''' 31/12/2022 in both the masked boxes and the pickers. The second pair of global assignments,
    ''' taken from the pickers, is the one Lance_query uses.
    ''' </summary>
    Private Sub ComboBox1_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedValueChanged
        If Me.RadioButton1.Checked = True Then
            Me.DTEDEB.Text = CDate("01/01/" & Me.ComboBox1.Text)
            ' "31/12/" parses only under a culture that reads the day before the month, because 31
            ' cannot be a month.
            Me.DTEFIN.Text = CDate("31/12/" & Me.ComboBox1.Text)
            Global_date_deb = Me.DTEDEB.Text
            Global_date_fin = Me.DTEFIN.Text
            Me.DateTimePicker1.Text = CDate("01/01/" & Me.ComboBox1.Text)
            Me.DateTimePicker2.Text = CDate("31/12/" & Me.ComboBox1.Text)
            Global_date_deb = Me.DateTimePicker1.Text
            Global_date_fin = Me.DateTimePicker2.Text
            Lance_query()
        End If
    End Sub

    ''' <summary>
    ''' All-flights filter, with no aircraft combo visible. Lance_query sits outside the If, so it
    ''' also runs when this radio is being unchecked. A switch between two filter radios therefore
    ''' runs the query once for each radio's CheckedChanged.
    ''' </summary>
    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        If Me.RadioButton10.Checked = True Then
            Me.CBType.Visible = False
            Me.CBMat.Visible = False
            Me.CBClasse.Visible = False
        End If
        Lance_query()
    End Sub
    ''' <summary>
    ''' Registration filter. Only CBMat is shown, and its text becomes the aircraft parameter of the
    ''' registration queries.
    ''' </summary>
    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        If Me.RadioButton9.Checked = True Then
            Me.CBType.Visible = False
            Me.CBMat.Visible = True
            Me.CBClasse.Visible = False
        End If
        Lance_query()
    End Sub
    ''' <summary>
    ''' Type filter. Only CBType is shown, and its text is passed to the type queries.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        If Me.RadioButton8.Checked = True Then
            Me.CBType.Visible = True
            Me.CBMat.Visible = False
            Me.CBClasse.Visible = False
        End If
        Lance_query()
    End Sub
    ''' <summary>
    ''' Class filter. Only CBClasse is shown, and its text is passed to the class queries.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If Me.RadioButton7.Checked = True Then
            Me.CBType.Visible = False
            Me.CBMat.Visible = False
            Me.CBClasse.Visible = True
        End If
        Lance_query()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    ''' <summary>
    ''' Partial or invalid entry in either masked box stops the handler here, before the globals
    ''' change or any query runs. Both boxes must parse with IsDate, because changing one box alone
    ''' could leave the other holding a non-date.
    ''' </summary>
    Private Sub MaskedTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTEDEB.TextChanged
        If Not (IsDate(Me.DTEDEB.Text) AndAlso IsDate(Me.DTEFIN.Text)) Then Exit Sub
        Global_date_deb = Me.DTEDEB.Text
        Global_date_fin = Me.DTEFIN.Text
        Lance_query()
    End Sub

    ''' <summary>
    ''' Same guard as the start box. Editing the end date also needs a parseable start date before
    ''' the globals are updated.
    ''' </summary>
    Private Sub MaskedTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTEFIN.TextChanged
        If Not (IsDate(Me.DTEDEB.Text) AndAlso IsDate(Me.DTEFIN.Text)) Then Exit Sub
        Global_date_deb = Me.DTEDEB.Text
        Global_date_fin = Me.DTEFIN.Text
        Lance_query()
    End Sub

    ''' <summary>
    ''' Both globals are read from the pickers, never from the masked boxes, so any picker change
    ''' replaces a range the masked boxes wrote earlier. With no IsDate guard here, the picker's own
    ''' text is what reaches CDate.
    ''' </summary>
    Private Sub DateTimePicker1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.TextChanged, DateTimePicker1.ValueChanged
        Global_date_deb = Me.DateTimePicker1.Text
        Global_date_fin = Me.DateTimePicker2.Text
        Lance_query()
    End Sub

    ''' <summary>
    ''' Mirror of the start-picker handler. Either picker rewrites both bounds, so the pair stays
    ''' consistent.
    ''' </summary>
    Private Sub DateTimePicker2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.TextChanged, DateTimePicker2.ValueChanged
        Global_date_deb = Me.DateTimePicker1.Text
        Global_date_fin = Me.DateTimePicker2.Text
        Lance_query()
    End Sub

    Private Sub GroupBox6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox6.Enter
        ' Entering GroupBox6 moves focus straight to GroupBox2.
        Me.GroupBox2.Focus()


    End Sub
    ''' <summary>
    ''' Each of the four filter blocks tests its own radio and refills the same result boxes, so a
    ''' later checked block would overwrite an earlier one. The dual-flight lookup at the end runs
    ''' on every call, whatever filter or range is chosen. Row items are added with late binding on
    ''' Object values, so the sums depend on the column types the adapters return.
    ''' </summary>
    Private Sub Lance_query()

        Dim vol_double As DataRow
        Dim TH As Double
        Dim TM As Double


        ' Class totals for the range and the class typed or chosen in CBClasse. Only the first row
        ' of Temps_par_Classe is read below.
        If Me.RadioButton7.Checked = True Then
            Me.Temps_par_ClasseTableAdapter1.Fill(Me.Carnet_de_volDataSet1.Temps_par_Classe, CDate(Global_date_deb), CDate(Global_date_fin), Me.CBClasse.Text)
            ' No row means no flights, so every time box is reset to "0h 00m" and the IFR and cost
            ' boxes to "0". This also clears values left over from the previous filter or range.
            If Me.Carnet_de_volDataSet1.Temps_par_Classe.Rows.Count = 0 Then
                Me.TBCBJ.Text = "0h 00m"
                Me.TBCBN.Text = "0h 00m"
                Me.TBDCJ.Text = "0h 00m"
                Me.TBDCN.Text = "0h 00m"

                Me.TBMCBJ.Text = "0h 00m"
                Me.TBMCBN.Text = "0h 00m"
                Me.TBMDCJ.Text = "0h 00m"
                Me.TBMDCN.Text = "0h 00m"
                Me.TBMCPJ.Text = "0h 00m"
                Me.TBMCPN.Text = "0h 00m"

                Me.TBEQJ.Text = "0h 00m"
                Me.TBEQN.Text = "0h 00m"
                Me.TBSIMU.Text = "0h 00m"
                Me.TBINSSOLO.Text = "0h 00m"
                Me.TBINSDC.Text = "0h 00m"
                Me.TBINSTRUC.Text = "0h 00m"
                Me.TBATT.Text = "0h 00m"
                Me.TBHTOT.Text = "0h 00m"
                Me.TBIFR.Text = "0"
                Me.TBcout.Text = "0"

            ElseIf IsDBNull(Me.Carnet_de_volDataSet1.Temps_par_Classe.Rows(0).Item("thjsolo")) = True Then

                ' A returned row whose thjsolo is DBNull is handled like no row. Only thjsolo is
                ' tested as the marker before the other columns are used.
                Me.TBCBJ.Text = "0h 00m"
                Me.TBCBN.Text = "0h 00m"
                Me.TBDCJ.Text = "0h 00m"
                Me.TBDCN.Text = "0h 00m"

                Me.TBMCBJ.Text = "0h 00m"
                Me.TBMCBN.Text = "0h 00m"
                Me.TBMDCJ.Text = "0h 00m"
                Me.TBMDCN.Text = "0h 00m"
                Me.TBMCPJ.Text = "0h 00m"
                Me.TBMCPN.Text = "0h 00m"

                Me.TBEQJ.Text = "0h 00m"
                Me.TBEQN.Text = "0h 00m"
                Me.TBSIMU.Text = "0h 00m"
                Me.TBINSSOLO.Text = "0h 00m"
                Me.TBINSDC.Text = "0h 00m"
                Me.TBINSTRUC.Text = "0h 00m"
                Me.TBATT.Text = "0h 00m"
                Me.TBHTOT.Text = "0h 00m"
                Me.TBIFR.Text = "0"
                Me.TBcout.Text = "0"


            Else
                With Me.Carnet_de_volDataSet1.Temps_par_Classe
                    ' Each category is stored as a separate hour column and minute column.
                    ' Calc_temps carries whole hours out of the minutes, so thjsolo 3 with tmjsolo
                    ' 135 shows "5h 15m".
                    Me.TBCBJ.Text = Calc_temps(.Rows(0).Item("thjsolo").ToString, .Rows(0).Item("tmjsolo").ToString)
                    Me.TBCBN.Text = Calc_temps(.Rows(0).Item("thnsolo").ToString, .Rows(0).Item("tmnsolo").ToString)
                    Me.TBDCJ.Text = Calc_temps(.Rows(0).Item("thjdc").ToString, .Rows(0).Item("tmjdc").ToString)
                    Me.TBDCN.Text = Calc_temps(.Rows(0).Item("thndc").ToString, .Rows(0).Item("tmndc").ToString)

                    Me.TBMCBJ.Text = Calc_temps(.Rows(0).Item("thmjcb").ToString, .Rows(0).Item("tmmjcb").ToString)
                    Me.TBMCBN.Text = Calc_temps(.Rows(0).Item("thmncb").ToString, .Rows(0).Item("tmmncb").ToString)
                    Me.TBMDCJ.Text = Calc_temps(.Rows(0).Item("thmjdc").ToString, .Rows(0).Item("tmmjdc").ToString)
                    Me.TBMDCN.Text = Calc_temps(.Rows(0).Item("thmndc").ToString, .Rows(0).Item("tmmndc").ToString)
                    Me.TBMCPJ.Text = Calc_temps(.Rows(0).Item("thmjcp").ToString, .Rows(0).Item("tmmjcp").ToString)
                    Me.TBMCPN.Text = Calc_temps(.Rows(0).Item("thmncp").ToString, .Rows(0).Item("tmmncp").ToString)

                    Me.TBEQJ.Text = Calc_temps(.Rows(0).Item("theqj").ToString, .Rows(0).Item("tmeqj").ToString)
                    Me.TBEQN.Text = Calc_temps(.Rows(0).Item("theqn").ToString, .Rows(0).Item("tmeqn").ToString)
                    Me.TBSIMU.Text = Calc_temps(.Rows(0).Item("thsimu").ToString, .Rows(0).Item("tmsimu").ToString)
                    Me.TBINSSOLO.Text = Calc_temps(.Rows(0).Item("thinssolo").ToString, .Rows(0).Item("tminssolo").ToString)
                    Me.TBINSDC.Text = Calc_temps(.Rows(0).Item("thinsdc").ToString, .Rows(0).Item("tminsdc").ToString)
                    ' The att value is shown as returned, without hour/minute formatting, unlike
                    ' the "0h 00m" used when there are no rows.
                    Me.TBATT.Text = .Rows(0).Item("att").ToString

                    ' The grand total adds the fifteen hour columns and, separately, the fifteen
                    ' minute columns with no carry. Calc_temps then normalises once, so TH 10 and
                    ' TM 250 show "14h 10m".
                    TH = .Rows(0).Item("thjsolo") + .Rows(0).Item("thnsolo") + .Rows(0).Item("thjdc") + _
                    .Rows(0).Item("thndc") + .Rows(0).Item("thmjcb") + .Rows(0).Item("thmncb") + _
                    .Rows(0).Item("thmjdc") + .Rows(0).Item("thmndc") + .Rows(0).Item("thmjcp") + _
                    .Rows(0).Item("thmncp") + .Rows(0).Item("theqj") + .Rows(0).Item("theqn") + _
                    .Rows(0).Item("thsimu") + .Rows(0).Item("thinssolo") + .Rows(0).Item("thinsdc")

                    TM = .Rows(0).Item("tmjsolo") + .Rows(0).Item("tmnsolo") + .Rows(0).Item("tmjdc") + _
                    .Rows(0).Item("tmndc") + .Rows(0).Item("tmmjcb") + .Rows(0).Item("tmmncb") + _
                    .Rows(0).Item("tmmjdc") + .Rows(0).Item("tmmndc") + .Rows(0).Item("tmmjcp") + _
                    .Rows(0).Item("tmmncp") + .Rows(0).Item("tmeqj") + .Rows(0).Item("tmeqn") + _
                    .Rows(0).Item("tmsimu") + .Rows(0).Item("tminssolo") + .Rows(0).Item("tminsdc")

                    Me.TBHTOT.Text = Calc_temps(TH.ToString, TM.ToString)
                    ' IIf evaluates both branches, but ToString on DBNull gives an empty string,
                    ' so a null ifr displays 0 without error.
                    Me.TBIFR.Text = IIf(IsDBNull(.Rows(0).Item("ifr")), 0, .Rows(0).Item("ifr").ToString)

                    ' Hourly cost is cout divided by total minutes, times 60. For example, cout
                    ' 600 with TH 10 and TM 30 gives 600 / 630 × 60 = 57.14 €, and the decimal
                    ' separator follows the current culture.
                    Me.TBcout.Text = (CDbl(.Rows(0).Item("cout") / (TH * 60 + TM) * 60).ToString("0.00")) & " €"
                End With

            End If


            ' Instruction time comes from GetHeureIns and GetMnIns, not from the filled row. A
            ' missing row or an empty nbh shows zero. Each GetHeureIns call runs its query again,
            ' up to three times on this path.
            If Me.Temps_par_ClasseTableAdapter1.GetHeureIns(CDate(Global_date_deb), CDate(Global_date_fin), Me.CBClasse.Text).Count = 0 Then
                Me.TBINSTRUC.Text = "0h 00m"
            ElseIf Me.Temps_par_ClasseTableAdapter1.GetHeureIns(CDate(Global_date_deb), CDate(Global_date_fin), Me.CBClasse.Text).Rows(0).Item("nbh").ToString = "" Then
                Me.TBINSTRUC.Text = "0h 00m"
            Else
                ' nbh and nbm arrive as strings and become Doubles through implicit conversion.
                TH = Me.Temps_par_ClasseTableAdapter1.GetHeureIns(CDate(Global_date_deb), CDate(Global_date_fin), Me.CBClasse.Text).Rows(0).Item("nbh").ToString
                TM = Me.Temps_par_ClasseTableAdapter1.GetMnIns(CDate(Global_date_deb), CDate(Global_date_fin), Me.CBClasse.Text).Rows(0).Item("nbm").ToString
                ' Carry whole hours out of the minutes. With nbh 4 and nbm 95, Fix(95 / 60) adds 1
                ' hour, Mod leaves 35, and the box shows "5h 35m".
                TH = TH + Fix(TM / 60)
                TM = TM Mod 60
                Me.TBINSTRUC.Text = TH.ToString & "h " & TM.ToString("00") & "m"
            End If
        End If

        ' Type totals, structured the same way as the class block but filtered by CBType.Text.
        If Me.RadioButton8.Checked = True Then
            Me.Temps_par_TypeTableAdapter1.Fill(Me.Carnet_de_volDataSet1.Temps_par_Type, CDate(Global_date_deb), CDate(Global_date_fin), Me.CBType.Text)
            ' An empty result resets every box, so totals from an earlier filter never remain
            ' visible.
            If Me.Carnet_de_volDataSet1.Temps_par_Type.Rows.Count = 0 Then
                Me.TBCBJ.Text = "0h 00m"
                Me.TBCBN.Text = "0h 00m"
                Me.TBDCJ.Text = "0h 00m"
                Me.TBDCN.Text = "0h 00m"

                Me.TBMCBJ.Text = "0h 00m"
                Me.TBMCBN.Text = "0h 00m"
                Me.TBMDCJ.Text = "0h 00m"
                Me.TBMDCN.Text = "0h 00m"
                Me.TBMCPJ.Text = "0h 00m"
                Me.TBMCPN.Text = "0h 00m"

                Me.TBEQJ.Text = "0h 00m"
                Me.TBEQN.Text = "0h 00m"
                Me.TBSIMU.Text = "0h 00m"
                Me.TBINSSOLO.Text = "0h 00m"
                Me.TBINSDC.Text = "0h 00m"
                Me.TBINSTRUC.Text = "0h 00m"
                Me.TBATT.Text = "0h 00m"
                Me.TBHTOT.Text = "0h 00m"
                Me.TBIFR.Text = "0"
                Me.TBcout.Text = "0"

            ElseIf IsDBNull(Me.Carnet_de_volDataSet1.Temps_par_Type.Rows(0).Item("thjsolo")) = True Then


                Me.TBCBJ.Text = "0h 00m"
                Me.TBCBN.Text = "0h 00m"
                Me.TBDCN.Text = "0h 00m"
                Me.TBDCJ.Text = "0h 00m"

                Me.TBMCBJ.Text = "0h 00m"
                Me.TBMCBN.Text = "0h 00m"
                Me.TBMDCJ.Text = "0h 00m"
                Me.TBMDCN.Text = "0h 00m"
                Me.TBMCPN.Text = "0h 00m"
                Me.TBMCPJ.Text = "0h 00m"

                Me.TBEQJ.Text = "0h 00m"
                Me.TBEQN.Text = "0h 00m"
                Me.TBSIMU.Text = "0h 00m"
                Me.TBINSSOLO.Text = "0h 00m"
                Me.TBINSDC.Text = "0h 00m"
                Me.TBINSTRUC.Text = "0h 00m"
                Me.TBATT.Text = "0h 00m"
                Me.TBHTOT.Text = "0h 00m"
                Me.TBIFR.Text = "0"
                Me.TBcout.Text = "0"
            Else
                ' Same per-category formatting, total, IFR and cost steps as the class block,
                ' applied to Temps_par_Type.
                With Me.Carnet_de_volDataSet1.Temps_par_Type
                    Me.TBCBJ.Text = Calc_temps(.Rows(0).Item("thjsolo").ToString, .Rows(0).Item("tmjsolo").ToString)
                    Me.TBCBN.Text = Calc_temps(.Rows(0).Item("thnsolo").ToString, .Rows(0).Item("tmnsolo").ToString)
                    Me.TBDCJ.Text = Calc_temps(.Rows(0).Item("thjdc").ToString, .Rows(0).Item("tmjdc").ToString)
                    Me.TBDCN.Text = Calc_temps(.Rows(0).Item("thndc").ToString, .Rows(0).Item("tmndc").ToString)

                    Me.TBMCBJ.Text = Calc_temps(.Rows(0).Item("thmjcb").ToString, .Rows(0).Item("tmmjcb").ToString)
                    Me.TBMCBN.Text = Calc_temps(.Rows(0).Item("thmncb").ToString, .Rows(0).Item("tmmncb").ToString)
                    Me.TBMDCJ.Text = Calc_temps(.Rows(0).Item("thmjdc").ToString, .Rows(0).Item("tmmjdc").ToString)
                    Me.TBMDCN.Text = Calc_temps(.Rows(0).Item("thmndc").ToString, .Rows(0).Item("tmmndc").ToString)
                    Me.TBMCPJ.Text = Calc_temps(.Rows(0).Item("thmjcp").ToString, .Rows(0).Item("tmmjcp").ToString)
                    Me.TBMCPN.Text = Calc_temps(.Rows(0).Item("thmncp").ToString, .Rows(0).Item("tmmncp").ToString)

                    Me.TBEQJ.Text = Calc_temps(.Rows(0).Item("theqj").ToString, .Rows(0).Item("tmeqj").ToString)
                    Me.TBEQN.Text = Calc_temps(.Rows(0).Item("theqn").ToString, .Rows(0).Item("tmeqn").ToString)
                    Me.TBSIMU.Text = Calc_temps(.Rows(0).Item("thsimu").ToString, .Rows(0).Item("tmsimu").ToString)
                    Me.TBINSSOLO.Text = Calc_temps(.Rows(0).Item("thinssolo").ToString, .Rows(0).Item("tminssolo").ToString)
                    Me.TBINSDC.Text = Calc_temps(.Rows(0).Item("thinsdc").ToString, .Rows(0).Item("tminsdc").ToString)

                    Me.TBATT.Text = .Rows(0).Item("att").ToString

                    ' Minutes are summed without carry here, so Calc_temps must receive TH and TM
                    ' together for the total to be correct.
                    TH = .Rows(0).Item("thjsolo") + .Rows(0).Item("thnsolo") + .Rows(0).Item("thjdc") + _
                    .Rows(0).Item("thndc") + .Rows(0).Item("thmjcb") + .Rows(0).Item("thmncb") + _
                    .Rows(0).Item("thmjdc") + .Rows(0).Item("thmndc") + .Rows(0).Item("thmjcp") + _
                    .Rows(0).Item("thmncp") + .Rows(0).Item("theqj") + .Rows(0).Item("theqn") + _
                    .Rows(0).Item("thsimu") + .Rows(0).Item("thinssolo") + .Rows(0).Item("thinsdc")


                    TM = .Rows(0).Item("tmjsolo") + .Rows(0).Item("tmnsolo") + .Rows(0).Item("tmjdc") + _
                    .Rows(0).Item("tmndc") + .Rows(0).Item("tmmjcb") + .Rows(0).Item("tmmncb") + _
                    .Rows(0).Item("tmmjdc") + .Rows(0).Item("tmmndc") + .Rows(0).Item("tmmjcp") + _
                    .Rows(0).Item("tmmncp") + .Rows(0).Item("tmeqj") + .Rows(0).Item("tmeqn") + _
                    .Rows(0).Item("tmsimu") + .Rows(0).Item("tminssolo") + .Rows(0).Item("tminsdc")

                    Me.TBHTOT.Text = Calc_temps(TH.ToString, TM.ToString)
                    Me.TBIFR.Text = IIf(IsDBNull(.Rows(0).Item("ifr")), 0, .Rows(0).Item("ifr").ToString)
                    Me.TBcout.Text = (CDbl(.Rows(0).Item("cout") / (TH * 60 + TM) * 60).ToString("0.00")) & " €"

                End With
            End If


            ' Instruction time for the selected type, filtered by CBType.Text the same way as the
            ' totals.
            If Me.Temps_par_TypeTableAdapter1.GetHeureIns(CDate(Global_date_deb), CDate(Global_date_fin), Me.CBType.Text).Count = 0 Then
                Me.TBINSTRUC.Text = "0h 00m"
            ElseIf Me.Temps_par_TypeTableAdapter1.GetHeureIns(CDate(Global_date_deb), CDate(Global_date_fin), Me.CBType.Text).Rows(0).Item("nbh").ToString = "" Then
                Me.TBINSTRUC.Text = "0h 00m"
            Else
                TH = Me.Temps_par_TypeTableAdapter1.GetHeureIns(CDate(Global_date_deb), CDate(Global_date_fin), Me.CBType.Text).Rows(0).Item("nbh").ToString
                TM = Me.Temps_par_TypeTableAdapter1.GetMnIns(CDate(Global_date_deb), CDate(Global_date_fin), Me.CBType.Text).Rows(0).Item("nbm").ToString
                TH = TH + Fix(TM / 60)
                TM = TM Mod 60
                Me.TBINSTRUC.Text = TH.ToString & "h " & TM.ToString("00") & "m"
            End If
        End If

        ' Registration totals. The parameter order differs between methods: Fill takes the
        ' registration first, GetHeureIns takes it last and GetMnIns takes it first. Each call
        ' must follow its adapter's own signature.
        If Me.RadioButton9.Checked = True Then
            Me.Temps_par_MatriculeTableAdapter1.Fill(Me.Carnet_de_volDataSet1.Temps_par_Matricule, Me.CBMat.Text, CDate(Global_date_deb), CDate(Global_date_fin))
            ' No matching flights for this registration in the range, so all boxes are reset.
            If Me.Carnet_de_volDataSet1.Temps_par_Matricule.Rows.Count = 0 Then
                Me.TBCBJ.Text = "0h 00m"
                Me.TBCBN.Text = "0h 00m"
                Me.TBDCJ.Text = "0h 00m"
                Me.TBDCN.Text = "0h 00m"

                Me.TBMCBJ.Text = "0h 00m"
                Me.TBMCBN.Text = "0h 00m"
                Me.TBMDCJ.Text = "0h 00m"
                Me.TBMDCN.Text = "0h 00m"
                Me.TBMCPJ.Text = "0h 00m"
                Me.TBMCPN.Text = "0h 00m"

                Me.TBEQJ.Text = "0h 00m"
                Me.TBEQN.Text = "0h 00m"
                Me.TBINSSOLO.Text = "0h 00m"
                Me.TBINSDC.Text = "0h 00m"
                Me.TBSIMU.Text = "0h 00m"
                Me.TBINSTRUC.Text = "0h 00m"
                Me.TBATT.Text = "0h 00m"
                Me.TBHTOT.Text = "0h 00m"
                Me.TBIFR.Text = "0"
                Me.TBcout.Text = "0"

            ElseIf IsDBNull(Me.Carnet_de_volDataSet1.Temps_par_Matricule.Rows(0).Item("thjsolo")) = True Then
                ' Null hour sum on the first row, so the same reset is used as for an empty
                ' result.
                Me.TBCBJ.Text = "0h 00m"
                Me.TBCBN.Text = "0h 00m"
                Me.TBDCJ.Text = "0h 00m"
                Me.TBDCN.Text = "0h 00m"

                Me.TBMCBJ.Text = "0h 00m"
                Me.TBMCBN.Text = "0h 00m"
                Me.TBMDCJ.Text = "0h 00m"
                Me.TBMDCN.Text = "0h 00m"
                Me.TBMCPJ.Text = "0h 00m"
                Me.TBMCPN.Text = "0h 00m"

                Me.TBEQJ.Text = "0h 00m"
                Me.TBEQN.Text = "0h 00m"
                Me.TBSIMU.Text = "0h 00m"
                Me.TBINSSOLO.Text = "0h 00m"
                Me.TBINSDC.Text = "0h 00m"
                Me.TBINSTRUC.Text = "0h 00m"
                Me.TBATT.Text = "0h 00m"
                Me.TBHTOT.Text = "0h 00m"

                Me.TBIFR.Text = "0"
                Me.TBcout.Text = "0"

            Else
                ' Same formatting and totalling as the other filters, read from
                ' Temps_par_Matricule.
                With Me.Carnet_de_volDataSet1.Temps_par_Matricule

                    Me.TBCBJ.Text = Calc_temps(.Rows(0).Item("thjsolo").ToString, .Rows(0).Item("tmjsolo").ToString)
                    Me.TBCBN.Text = Calc_temps(.Rows(0).Item("thnsolo").ToString, .Rows(0).Item("tmnsolo").ToString)
                    Me.TBDCJ.Text = Calc_temps(.Rows(0).Item("thjdc").ToString, .Rows(0).Item("tmjdc").ToString)
                    Me.TBDCN.Text = Calc_temps(.Rows(0).Item("thndc").ToString, .Rows(0).Item("tmndc").ToString)

                    Me.TBMCBJ.Text = Calc_temps(.Rows(0).Item("thmjcb").ToString, .Rows(0).Item("tmmjcb").ToString)
                    Me.TBMCBN.Text = Calc_temps(.Rows(0).Item("thmncb").ToString, .Rows(0).Item("tmmncb").ToString)
                    Me.TBMDCJ.Text = Calc_temps(.Rows(0).Item("thmjdc").ToString, .Rows(0).Item("tmmjdc").ToString)
                    Me.TBMDCN.Text = Calc_temps(.Rows(0).Item("thmndc").ToString, .Rows(0).Item("tmmndc").ToString)
                    Me.TBMCPJ.Text = Calc_temps(.Rows(0).Item("thmjcp").ToString, .Rows(0).Item("tmmjcp").ToString)
                    Me.TBMCPN.Text = Calc_temps(.Rows(0).Item("thmncp").ToString, .Rows(0).Item("tmmncp").ToString)

                    Me.TBEQJ.Text = Calc_temps(.Rows(0).Item("theqj").ToString, .Rows(0).Item("tmeqj").ToString)
                    Me.TBEQN.Text = Calc_temps(.Rows(0).Item("theqn").ToString, .Rows(0).Item("tmeqn").ToString)
                    Me.TBSIMU.Text = Calc_temps(.Rows(0).Item("thsimu").ToString, .Rows(0).Item("tmsimu").ToString)
                    Me.TBINSSOLO.Text = Calc_temps(.Rows(0).Item("thinssolo").ToString, .Rows(0).Item("tminssolo").ToString)
                    Me.TBINSDC.Text = Calc_temps(.Rows(0).Item("thinsdc").ToString, .Rows(0).Item("tminsdc").ToString)

                    Me.TBATT.Text = .Rows(0).Item("att").ToString

                    TH = .Rows(0).Item("thjsolo") + .Rows(0).Item("thnsolo") + .Rows(0).Item("thjdc") + _
                    .Rows(0).Item("thndc") + .Rows(0).Item("thmjcb") + .Rows(0).Item("thmncb") + _
                    .Rows(0).Item("thmjdc") + .Rows(0).Item("thmndc") + .Rows(0).Item("thmjcp") + _
                    .Rows(0).Item("thmncp") + .Rows(0).Item("theqj") + .Rows(0).Item("theqn") + _
                    .Rows(0).Item("thsimu") + .Rows(0).Item("thinssolo") + .Rows(0).Item("thinsdc")


                    TM = .Rows(0).Item("tmjsolo") + .Rows(0).Item("tmnsolo") + .Rows(0).Item("tmjdc") + _
                    .Rows(0).Item("tmndc") + .Rows(0).Item("tmmjcb") + .Rows(0).Item("tmmncb") + _
                    .Rows(0).Item("tmmjdc") + .Rows(0).Item("tmmndc") + .Rows(0).Item("tmmjcp") + _
                    .Rows(0).Item("tmmncp") + .Rows(0).Item("tmeqj") + .Rows(0).Item("tmeqn") + _
                    .Rows(0).Item("tmsimu") + .Rows(0).Item("tminssolo") + .Rows(0).Item("tminsdc")

                    Me.TBHTOT.Text = Calc_temps(TH.ToString, TM.ToString)
                    Me.TBIFR.Text = IIf(IsDBNull(.Rows(0).Item("ifr")), 0, .Rows(0).Item("ifr").ToString)
                    ' Cost per hour again: cout over total minutes times 60, shown with two
                    ' decimals and a euro sign.
                    Me.TBcout.Text = (CDbl(.Rows(0).Item("cout") / (TH * 60 + TM) * 60).ToString("0.00")) & " €"
                End With
            End If



            ' Instruction time for the selected registration.
            If Me.Temps_par_MatriculeTableAdapter1.GetHeureIns(CDate(Global_date_deb), CDate(Global_date_fin), Me.CBMat.Text).Count = 0 Then
                Me.TBINSTRUC.Text = "0h 00m"
            ElseIf Me.Temps_par_MatriculeTableAdapter1.GetHeureIns(CDate(Global_date_deb), CDate(Global_date_fin), Me.CBMat.Text).Rows(0).Item("nbh").ToString = "" Then
                Me.TBINSTRUC.Text = "0h 00m"
            Else
                TH = Me.Temps_par_MatriculeTableAdapter1.GetHeureIns(CDate(Global_date_deb), CDate(Global_date_fin), Me.CBMat.Text).Rows(0).Item("nbh").ToString
                ' GetMnIns on this adapter takes the registration before the dates, unlike
                ' GetHeureIns just above.
                TM = Me.Temps_par_MatriculeTableAdapter1.GetMnIns(Me.CBMat.Text, CDate(Global_date_deb), CDate(Global_date_fin)).Rows(0).Item("nbm").ToString
                TH = TH + Fix(TM / 60)
                TM = TM Mod 60
                Me.TBINSTRUC.Text = TH.ToString & "h " & TM.ToString("00") & "m"
            End If
        End If

        ' All-flights totals for the range, with no aircraft parameter.
        If Me.RadioButton10.Checked = True Then

            ' Temps_par_Date receives only the two converted bounds.
            Me.Temps_par_DateTableAdapter1.Fill(Me.Carnet_de_volDataSet1.Temps_par_Date, CDate(Global_date_deb), CDate(Global_date_fin))
            If Me.Carnet_de_volDataSet1.Temps_par_Date.Rows.Count = 0 Then
                Me.TBCBJ.Text = "0h 00m"
                Me.TBCBN.Text = "0h 00m"
                Me.TBDCJ.Text = "0h 00m"
                Me.TBDCN.Text = "0h 00m"

                Me.TBMCBJ.Text = "0h 00m"
                Me.TBMCBN.Text = "0h 00m"
                Me.TBMDCJ.Text = "0h 00m"
                Me.TBMDCN.Text = "0h 00m"
                Me.TBMCPJ.Text = "0h 00m"
                Me.TBMCPN.Text = "0h 00m"

                Me.TBEQJ.Text = "0h 00m"
                Me.TBEQN.Text = "0h 00m"
                Me.TBSIMU.Text = "0h 00m"
                Me.TBINSSOLO.Text = "0h 00m"
                Me.TBINSDC.Text = "0h 00m"
                Me.TBINSTRUC.Text = "0h 00m"
                Me.TBATT.Text = "0h 00m"
                Me.TBHTOT.Text = "0h 00m"
                Me.TBIFR.Text = "0"
                Me.TBcout.Text = "0"

            ElseIf IsDBNull(Me.Carnet_de_volDataSet1.Temps_par_Date.Rows(0).Item("thjsolo")) = True Then

                ' Null first-row sums are treated as no flights, matching the empty-table reset.
                Me.TBCBJ.Text = "0h 00m"
                Me.TBCBN.Text = "0h 00m"
                Me.TBDCN.Text = "0h 00m"
                Me.TBDCJ.Text = "0h 00m"


                Me.TBMCBJ.Text = "0h 00m"
                Me.TBMCBN.Text = "0h 00m"
                Me.TBMDCN.Text = "0h 00m"
                Me.TBMDCJ.Text = "0h 00m"
                Me.TBMCPN.Text = "0h 00m"
                Me.TBMCPJ.Text = "0h 00m"

                Me.TBEQJ.Text = "0h 00m"
                Me.TBEQN.Text = "0h 00m"
                Me.TBSIMU.Text = "0h 00m"
                Me.TBINSSOLO.Text = "0h 00m"
                Me.TBINSDC.Text = "0h 00m"
                Me.TBINSTRUC.Text = "0h 00m"
                Me.TBATT.Text = "0h 00m"
                Me.TBHTOT.Text = "0h 00m"
                Me.TBIFR.Text = "0"
                Me.TBcout.Text = "0"
            Else

                ' Same formatting, totals, IFR and cost as the filtered blocks, so the result
                ' boxes mean the same thing in every filter mode.
                With Me.Carnet_de_volDataSet1.Temps_par_Date

                    Me.TBCBJ.Text = Calc_temps(.Rows(0).Item("thjsolo").ToString, .Rows(0).Item("tmjsolo").ToString)
                    Me.TBCBN.Text = Calc_temps(.Rows(0).Item("thnsolo").ToString, .Rows(0).Item("tmnsolo").ToString)
                    Me.TBDCJ.Text = Calc_temps(.Rows(0).Item("thjdc").ToString, .Rows(0).Item("tmjdc").ToString)
                    Me.TBDCN.Text = Calc_temps(.Rows(0).Item("thndc").ToString, .Rows(0).Item("tmndc").ToString)


                    Me.TBMCBJ.Text = Calc_temps(.Rows(0).Item("thmjcb").ToString, .Rows(0).Item("tmmjcb").ToString)
                    Me.TBMCBN.Text = Calc_temps(.Rows(0).Item("thmncb").ToString, .Rows(0).Item("tmmncb").ToString)
                    Me.TBMDCN.Text = Calc_temps(.Rows(0).Item("thmndc").ToString, .Rows(0).Item("tmmndc").ToString)
                    Me.TBMDCJ.Text = Calc_temps(.Rows(0).Item("thmjdc").ToString, .Rows(0).Item("tmmjdc").ToString)
                    Me.TBMCPN.Text = Calc_temps(.Rows(0).Item("thmncp").ToString, .Rows(0).Item("tmmncp").ToString)
                    Me.TBMCPJ.Text = Calc_temps(.Rows(0).Item("thmjcp").ToString, .Rows(0).Item("tmmjcp").ToString)


                    Me.TBEQJ.Text = Calc_temps(.Rows(0).Item("theqj").ToString, .Rows(0).Item("tmeqj").ToString)
                    Me.TBEQN.Text = Calc_temps(.Rows(0).Item("theqn").ToString, .Rows(0).Item("tmeqn").ToString)
                    Me.TBSIMU.Text = Calc_temps(.Rows(0).Item("thsimu").ToString, .Rows(0).Item("tmsimu").ToString)
                    Me.TBINSSOLO.Text = Calc_temps(.Rows(0).Item("thinssolo").ToString, .Rows(0).Item("tminssolo").ToString)
                    Me.TBINSDC.Text = Calc_temps(.Rows(0).Item("thinsdc").ToString, .Rows(0).Item("tminsdc").ToString)

                    Me.TBATT.Text = .Rows(0).Item("att").ToString

                    TH = .Rows(0).Item("thjsolo") + .Rows(0).Item("thnsolo") + .Rows(0).Item("thjdc") + _
                    .Rows(0).Item("thndc") + .Rows(0).Item("thmjcb") + .Rows(0).Item("thmncb") + _
                    .Rows(0).Item("thmjdc") + .Rows(0).Item("thmndc") + .Rows(0).Item("thmjcp") + _
                    .Rows(0).Item("thmncp") + .Rows(0).Item("theqj") + .Rows(0).Item("theqn") + _
                    .Rows(0).Item("thsimu") + .Rows(0).Item("thinssolo") + .Rows(0).Item("thinsdc")


                    TM = .Rows(0).Item("tmjsolo") + .Rows(0).Item("tmnsolo") + .Rows(0).Item("tmjdc") + _
                    .Rows(0).Item("tmndc") + .Rows(0).Item("tmmjcb") + .Rows(0).Item("tmmncb") + _
                    .Rows(0).Item("tmmjdc") + .Rows(0).Item("tmmndc") + .Rows(0).Item("tmmjcp") + _
                    .Rows(0).Item("tmmncp") + .Rows(0).Item("tmeqj") + .Rows(0).Item("tmeqn") + _
                    .Rows(0).Item("tmsimu") + .Rows(0).Item("tminssolo") + .Rows(0).Item("tminsdc")

                    Me.TBHTOT.Text = Calc_temps(TH.ToString, TM.ToString)
                    Me.TBIFR.Text = IIf(IsDBNull(.Rows(0).Item("ifr")), 0, .Rows(0).Item("ifr").ToString)
                    Me.TBcout.Text = (CDbl(.Rows(0).Item("cout") / (TH * 60 + TM) * 60).ToString("0.00")) & " €"
                End With
            End If


            ' Instruction time across all aircraft; GetHeureIns and GetMnIns here take only the
            ' dates.
            If Me.Temps_par_DateTableAdapter1.GetHeureIns(CDate(Global_date_deb), CDate(Global_date_fin)).Count = 0 Then
                Me.TBINSTRUC.Text = "0h 00m"
            ElseIf Me.Temps_par_DateTableAdapter1.GetHeureIns(CDate(Global_date_deb), CDate(Global_date_fin)).Rows(0).Item("nbh").ToString = "" Then
                Me.TBINSTRUC.Text = "0h 00m"
            Else
                TH = Me.Temps_par_DateTableAdapter1.GetHeureIns(CDate(Global_date_deb), CDate(Global_date_fin)).Rows(0).Item("nbh").ToString
                TM = Me.Temps_par_DateTableAdapter1.GetMnIns(CDate(Global_date_deb), CDate(Global_date_fin)).Rows(0).Item("nbm").ToString
                TH = TH + Fix(TM / 60)
                TM = TM Mod 60
                Me.TBINSTRUC.Text = TH.ToString & "h " & TM.ToString("00") & "m"
            End If

        End If
        ' The dual-flight check uses a cutoff twelve months before today, independent of the
        ' chosen range and filter. The query runs twice, once to count the rows and once to read
        ' the first row.
        If Me.PagecdvTableAdapter.GetVolDC1H(DateAdd(DateInterval.Month, -12, (DateAndTime.Today))).Count > 0 Then
            vol_double = Me.PagecdvTableAdapter.GetVolDC1H(DateAdd(DateInterval.Month, -12, (DateAndTime.Today))).Rows(0)
            ' The text is built from the first row's NATURE, INSTRUCTEUR and D_ATE, with the date
            ' formatted as dd/MM/yyyy. The duration is appended below.
            Me.VolDouble.Text = vol_double.Item("NATURE").ToString & " avec " & vol_double.Item("INSTRUCTEUR").ToString & " le " & Format(vol_double.Item("D_ATE"), "dd/MM/yyyy") & " pendant "
            ' Day text JDCtxt takes priority over night text NDCtxt. If both are null, the
            ' sentence ends at "pendant ".
            If Not IsDBNull(vol_double.Item("JDCtxt")) Then
                Me.VolDouble.Text = VolDouble.Text + vol_double.Item("JDCtxt").ToString
            ElseIf Not IsDBNull(vol_double.Item("NDCtxt")) Then
                Me.VolDouble.Text = VolDouble.Text + vol_double.Item("NDCtxt").ToString
            End If
        Else
            ' No qualifying dual flight in the last twelve months, so a red reminder replaces the
            ' description.
            Me.VolDouble.ForeColor = Color.Red
            Me.VolDouble.Text = "Vol d'une heure en double a effectuer !"
        End If

    End Sub

    ''' <summary>
    ''' Turns an hours value and a minutes value into "Hh MMm", carrying each full 60 minutes into
    ''' the hours. For example, "2" and "135" give th = 2 + Fix(2.25) = 4 and tm = 15, so "4h 15m".
    ''' With no declared return type, the result is an Object holding that string. Callers pass
    ''' values converted with ToString, which CDbl and late-bound division parse back.
    ''' </summary>
    Private Function Calc_temps(ByVal tpsh As Object, ByVal tpsm As Object)
        Dim th, tm As Double
        th = CDbl(tpsh) + Fix(tpsm / 60)
        tm = CDbl(tpsm) Mod 60
        Calc_temps = th.ToString & "h " & tm.ToString("00") & "m"
    End Function

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Closing the form ends this summary; no state is kept, since the next Load recomputes
        ' everything.
        Me.Close()
    End Sub


    ''' <summary>
    ''' Choosing another registration reruns the query, which reads CBMat.Text directly. The
    ''' registration block only runs while RadioButton9 is checked.
    ''' </summary>
    Private Sub CBMat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBMat.SelectedIndexChanged
        Lance_query()

    End Sub

    ''' <summary>
    ''' Reruns the totals for the newly selected type; CBType.Text is read inside Lance_query.
    ''' </summary>
    Private Sub CBType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBType.SelectedIndexChanged
        Lance_query()
    End Sub

    ''' <summary>
    ''' Reruns the totals for the newly selected class; the class block uses CBClasse.Text as its
    ''' filter.
    ''' </summary>
    Private Sub CBClasse_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBClasse.SelectedIndexChanged
        Lance_query()
    End Sub
End Class
