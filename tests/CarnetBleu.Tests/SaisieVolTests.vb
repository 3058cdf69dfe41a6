' Flight entry (SaisieVol), opened from cdv's toolbar, its grid and its context menu, and filled
' through its controls as a user would.
Imports Carnet_Bleu

Public Class SaisieVolTests
    Implements IDisposable

    ' The forms a test leaves open (even a failed one) are disposed before the next.
    Public Sub Dispose() Implements IDisposable.Dispose
        Application.DoEvents()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    ' A fresh logbook with two aircraft and two aerodromes.
    Private Shared Sub Logbook()
        Db.Fresh()
        Db.Exec("INSERT INTO avion (MATRICUL, T_YPE, CLASSE, CLUB, HEURE_DC, HEURE_SOLO, VISIBLE) VALUES ('FGABC', 'DR400', '1', 'ACB', 150, 120, 1)")
        Db.Exec("INSERT INTO avion (MATRICUL, T_YPE, CLASSE, CLUB, HEURE_DC, HEURE_SOLO, VISIBLE) VALUES ('FHXYZ', 'C172', '1', 'ACB', 180, 140, 1)")
        Db.Exec("INSERT INTO Airport (Code_Pays, OACI, Libelle) VALUES ('FR', 'LFPN', 'TOUSSUS'), ('FR', 'LFOB', 'BEAUVAIS')")
    End Sub

    Private Shared Function OpenWithAircraft() As cdv
        Logbook()
        Return App.ShowCdv()
    End Function

    ' A new flight through the toolbar, filled and saved.
    Private Shared Sub NewFlight(ByVal c As cdv, ByVal day As Date, ByVal time As String)
        c.NouveauVol.PerformClick()
        Dim s = Entry()
        Fill(s, day, time)
        Save(c, s)
    End Sub

    ' A double-click on a line of the left page.
    Private Shared Sub DoubleClick(ByVal c As cdv, ByVal row As Integer)
        c.DataGridView15.CurrentCell = c.DataGridView15(3, row)
        GetType(DataGridView).GetMethod("OnCellDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c.DataGridView15, {New DataGridViewCellEventArgs(3, row)})
        Application.DoEvents()
    End Sub

    ' The user moves to a control (the one left runs its Leave handlers), then types into it.
    Private Shared Sub Go(ByVal ctl As Control, Optional ByVal text As String = Nothing)
        ctl.Focus()
        Application.DoEvents()
        If text IsNot Nothing Then ctl.Text = text
    End Sub

    ' The entry form cdv has just opened.
    Private Shared Function Entry() As SaisieVol
        Application.DoEvents()
        Dim s = App.Forms.SaisieVol
        Assert.True(s.Visible)
        Return s
    End Function

    ' A local flight as captain (CB) in day time, on the aircraft of RBImmat1, from LFPN.
    Private Shared Sub Fill(ByVal s As SaisieVol, ByVal day As Date, ByVal time As String)
        Go(s.Datevol) : s.Datevol.Value = day
        Go(s.RBImmat1) : s.RBImmat1.PerformClick()
        Go(s.CBNature) : s.CBNature.SelectedIndex = 0
        Go(s.tbaddcb, "LFPN")
        Go(s.RadioButton3) : s.RadioButton3.PerformClick()
        Go(s.TimeJourCB, time)
        Go(s.Mtatterro)
    End Sub

    ' Button2, then back on the main window, which refreshes its page when activated.
    Private Shared Sub Save(ByVal c As cdv, ByVal s As SaisieVol)
        s.Button2.PerformClick()
        Application.DoEvents()
        Reactivate(c)
    End Sub

    ' The window system activates cdv again once the entry form is gone (cdv then refreshes its
    ' page); Xvfb has no window manager to do it, so its Activated event is raised here.
    Private Shared Sub Reactivate(ByVal c As cdv)
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Private Shared Function Line(ByVal cols As String, ByVal page As Integer, ByVal ligne As Integer) As Object
        Return Db.Exec("SELECT " & cols & " FROM Pagecdv WHERE NMRCARNET = 1 AND P_AGE = ? AND LIGNE = ?", page, ligne)
    End Function

    <Fact>
    Public Sub New_flight_refused_without_aircraft()
        Dim c = App.OpenCdv()
        Using p As New Prompts()
            c.NouveauVol.PerformClick()
            Application.DoEvents()
            Assert.Equal({"Aucun avion n'a été paramétré, Saisie de vol impossible"}, p.Shown)
        End Using
        Assert.False(Application.OpenForms.OfType(Of SaisieVol)().Any())
    End Sub

    ' Two new flights: each goes on the next free line, with its running totals from the line
    ' before and its ledger line. A third, on line 1 of the next page after a movement typed in
    ' Comptes, follows that movement's balance.
    <Fact>
    Public Sub New_flights_lines_totals_and_ledger()
        Dim c = OpenWithAircraft()
        c.NouveauVol.PerformClick()
        Dim s = Entry()
        Fill(s, #3/1/2024#, "1.30")
        Assert.Equal({"DR400", "ACB", "180", "TOUSSUS Vol Local"}, {s.Typeavion.Text, s.Proprietaire.Text, s.MTCout.Text, s.lbnature.Text})
        Save(c, s)
        Assert.Equal("FGABC CB TOUSSUS Vol Local 1.3 1h 30m 1.3 LFPN 1 180.0 180.0", Line("MATRICULE || ' ' || FONCTION || ' ' || NATURE || ' ' || JSOLO || ' ' || JSOLOtxt || ' ' || TJ_SOLO || ' ' || ADDCB || ' ' || T_ATT || ' ' || COUT || ' ' || T_COUT", 6, 1))

        c.NouveauVol.PerformClick()
        s = Entry()
        Fill(s, #3/2/2024#, "0.45")
        Save(c, s)
        Assert.Equal("0.45 2.15 2 270.0", Line("JSOLO || ' ' || TJ_SOLO || ' ' || T_ATT || ' ' || T_COUT", 6, 2))
        Assert.Equal("6 1 180.0 -180.0|6 2 90.0 -270.0", Db.Exec("SELECT group_concat(P_AGE || ' ' || LIGNE || ' ' || DEBIT || ' ' || SOLDE, '|') FROM Livre"))

        Db.Exec("INSERT INTO Livre (D_ATE, NATURE, CREDIT, SOLDE, REGUL) VALUES ('03/03/2024', 'Versement', '500', 230, 'True')")
        Closed(6, 3)
        NewFlight(c, #3/4/2024#, "0.30")
        Assert.Equal("8 1 60.0 170.0", Db.Exec("SELECT P_AGE || ' ' || LIGNE || ' ' || DEBIT || ' ' || SOLDE FROM Livre WHERE P_AGE = 8"))
    End Sub

    ' Line 1 edited by a double-click: its new time carries into the totals of line 2 and its
    ' ledger line; line 2 opened by EditVol and left by Button1 stays as it was; saved with only
    ' its remark changed, it keeps its time, its aircraft, its cost and its ledger debit.
    <Fact>
    Public Sub Edit_flight_and_back()
        Dim c = OpenWithAircraft()
        NewFlight(c, #3/1/2024#, "1.30")
        NewFlight(c, #3/2/2024#, "0.45")

        DoubleClick(c, 0)
        Dim s = Entry()
        Assert.Equal({"FGABC", "1.30", "Vol Local"}, {s.lbimmat.Text, s.TimeJourCB.Text, s.lbnature.Text})
        Go(s.TimeJourCB, "2.00") : s.TimeJourCB.Modified = True
        Go(s.Mtatterro)
        Save(c, s)
        Assert.Equal("2.0 2.0 240.0", Line("JSOLO || ' ' || TJ_SOLO || ' ' || COUT", 6, 1))
        Assert.Equal("0.45 2.45 2", Line("JSOLO || ' ' || TJ_SOLO || ' ' || T_ATT", 6, 2))
        Assert.Equal("240.0 -240.0|90.0 -330.0", Db.Exec("SELECT group_concat(DEBIT || ' ' || SOLDE, '|') FROM Livre"))

        c.DataGridView15.CurrentCell = c.DataGridView15(3, 1)
        c.EditVol.PerformClick()
        s = Entry()
        Assert.Equal("0.45", s.TimeJourCB.Text)
        Go(s.TimeJourCB, "3.00")
        Go(s.Button1) : s.Button1.PerformClick()
        Application.DoEvents()
        Assert.True(s.IsDisposed)
        Assert.Equal("0.45 2.45", Line("JSOLO || ' ' || TJ_SOLO", 6, 2))

        c.EditVol.PerformClick()
        s = Entry()
        Go(s.TextBox2, "Retour")
        Save(c, s)
        Assert.Equal("Retour 90.0 0.45 FGABC", Line("OBS || ' ' || COUT || ' ' || JSOLO || ' ' || MATRICULE", 6, 2))
        Assert.Equal("90.0 -330.0", Db.Exec("SELECT DEBIT || ' ' || SOLDE FROM Livre WHERE LIGNE = 2"))

        ' Line 1's time moved from day to night: line 2's day total no longer counts it.
        DoubleClick(c, 0)
        s = Entry()
        Go(s.TimeJourCB, "0") : s.TimeJourCB.Modified = True
        Go(s.TimeNuitCB, "2.00")
        Go(s.Mtatterro)
        Save(c, s)
        Assert.Equal("0.45 0.45", Line("JSOLO || ' ' || TJ_SOLO", 6, 2))
    End Sub

    ' Lines from ligne to 14 of a page closed as ToolStripButton11 leaves them (nothing flown).
    Private Shared Sub Closed(ByVal page As Integer, ByVal ligne As Integer)
        Db.Exec("UPDATE Pagecdv SET CLOTURE=1, EQJ=0, EQN=0, JDC=0, JSOLO=0, NDC=0, NSOLO=0, MJDC=0, MJCB=0, MJCP=0, MNDC=0, MNCB=0, MNCP=0, INSDC=0, INSSOLO=0, SIMU=0, ITT=0, IFR=0, COUT=0, ATTERRO=0, " &
                "TEQJ=0, TEQN=0, TJ_DC=0, TJ_SOLO=0, TN_DC=0, TN_SOLO=0, TMJ_DC=0, TMJ_CB=0, TMJ_CP=0, TMN_DC=0, TMN_CB=0, TMN_CP=0, TINSDC=0, TINSSOLO=0, TSIMU=0, TITT=0, TIFR=0, T_ATT=0, T_VOL=0, T_COUT=0 " &
                "WHERE NMRCARNET=1 AND P_AGE=? AND LIGNE>=?", page, ligne)
    End Sub

    ' A closed line is refused; with the page full, the new flight goes on line 1 of the next
    ' page; on the last page of the last logbook, a new logbook is offered and the flight goes
    ' there, its totals and its ledger balance carried from the logbook before.
    <Fact>
    Public Sub Closed_line_and_full_page()
        Logbook()
        Closed(6, 1)
        Dim c = App.ShowCdv()
        Using p As New Prompts()
            DoubleClick(c, 13)
            Assert.Equal({"La ligne est clôturée, Saisie Interdite"}, p.Shown)
        End Using
        Assert.False(Application.OpenForms.OfType(Of SaisieVol)().Any())
        NewFlight(c, #3/1/2024#, "1.30")
        Assert.Equal("FGABC 1.3", Db.Exec("SELECT MATRICULE || ' ' || TJ_SOLO FROM Pagecdv WHERE NMRCARNET = 1 AND P_AGE = 8 AND LIGNE = 1"))
        Dispose()

        Logbook()
        Closed(156, 1)
        Db.Exec("UPDATE Pagecdv SET D_ATE = '2024-01-01 00:00:00' WHERE P_AGE = 156")
        Db.Exec("UPDATE Pagecdv SET TJ_SOLO = 8.1 WHERE P_AGE = 156 AND LIGNE = 14")
        Db.Exec("INSERT INTO Livre (P_AGE, LIGNE, DEBIT, SOLDE, NMRCARNET) VALUES (6, 1, 100, -100, '1'), (8, 1, 50, -150, '1')")
        c = App.ShowCdv()
        Using p As New Prompts(DialogResult.Yes)
            c.NouveauVol.PerformClick()
            Dim s = Entry()
            Assert.Equal({"Fin de Carnet" & vbLf & "Voulez-vous Ouvrir un Nouveau Carnet ?", "Carnet 2 créé"}, p.Shown)
            Assert.Equal({"2", "6", "2"}, {c.CBCarnet.Text, c.CBPage.Text, CStr(c.CBCarnet.Items.Count)})
            Fill(s, #3/1/2024#, "1.30")
            Save(c, s)
        End Using
        Assert.Equal("FGABC 9.4", Db.Exec("SELECT MATRICULE || ' ' || TJ_SOLO FROM Pagecdv WHERE NMRCARNET = 2 AND P_AGE = 6 AND LIGNE = 1"))
        Assert.Equal(-330.0, Db.Exec("SELECT SOLDE FROM Livre WHERE NMRCARNET = '2'"))
        ' Page 6 of logbook 2 is the last page in use: the next spread stays there.
        c.Button2.PerformClick()
        Assert.Equal({2, 6}, {CInt(c.nocarnet), c.pagenum})
        ' From the full page 156 of logbook 1, now a lower logbook, the entry goes on to logbook 2.
        c.Button1.PerformClick()
        Assert.Equal({1, 156}, {CInt(c.nocarnet), c.pagenum})
        Using p As New Prompts()
            c.NouveauVol.PerformClick()
            Dim s2 = Entry()
            Assert.Empty(p.Shown)
            Assert.Equal({"2", "6"}, {c.CBCarnet.Text, c.CBPage.Text})
            Go(s2.Button1) : s2.Button1.PerformClick()
        End Using
    End Sub

    ' "Clore la page" on page 156 of the last logbook opens logbook 2, shown in both combos; its
    ' first flight carries the totals of page 156. A flight of logbook 1 edited afterwards updates
    ' its own ledger line, not logbook 2's line of the same page and line, whose balance follows.
    <Fact>
    Public Sub Flight_after_closing_the_last_page()
        Logbook()
        NewFlight(App.ShowCdv(), #1/2/2024#, "1.30")
        Dispose()
        Db.Flight(1, 156, 1, #3/1/2024#, 1.3, 5.3, 3)
        Dim c = App.ShowCdv()
        Using New Prompts(DialogResult.OK, DialogResult.Yes)
            c.ToolStripButton11.PerformClick()
        End Using
        Assert.Equal({"2", "6", "2"}, {c.CBCarnet.Text, c.CBPage.Text, CStr(c.CBCarnet.Items.Count)})
        NewFlight(c, #3/2/2024#, "1.00")
        Assert.Equal("5.3 1.0 4", Db.Exec("SELECT TJ_DC || ' ' || TJ_SOLO || ' ' || T_ATT FROM Pagecdv WHERE NMRCARNET = 2 AND P_AGE = 6 AND LIGNE = 1"))
        c.Button2.PerformClick()
        Assert.Equal(6, c.pagenum)

        c.CBCarnet.Text = "1"
        Application.DoEvents()
        DoubleClick(c, 0)
        Dim s = Entry()
        Go(s.TimeJourCB, "2.00") : s.TimeJourCB.Modified = True
        Go(s.Mtatterro)
        Save(c, s)
        Assert.Equal("1 240.0 -240.0|2 120.0 -360.0", Db.Exec("SELECT group_concat(NMRCARNET || ' ' || DEBIT || ' ' || SOLDE, '|') FROM Livre"))
    End Sub

    ' A flight on line 2 of page 156 follows line 1 of its own logbook.
    <Fact>
    Public Sub Flight_on_page_156()
        Logbook()
        Db.Flight(1, 156, 1, #3/1/2024#, 1.3, 5.3, 3)
        NewFlight(App.ShowCdv(), #3/2/2024#, "1.00")
        Assert.Equal("5.3 1.0 4", Line("TJ_DC || ' ' || TJ_SOLO || ' ' || T_ATT", 156, 2))
    End Sub

    ' SuppVol asks first: No keeps the line, Yes clears it; the context menu's Supp clears too.
    <Fact>
    Public Sub Delete_flight()
        Dim c = OpenWithAircraft()
        NewFlight(c, #3/1/2024#, "1.30")
        NewFlight(c, #3/2/2024#, "0.45")
        c.DataGridView15.CurrentCell = c.DataGridView15(3, 0)
        Using p As New Prompts(DialogResult.No)
            c.SuppVol.PerformClick()
            Application.DoEvents()
            Assert.StartsWith("Etes Vous Sûr de Vouloir Supprimer la Ligne 1 du ", p.Shown.Single())
        End Using
        Assert.Equal("FGABC", Line("MATRICULE", 6, 1))
        Using p As New Prompts(DialogResult.Yes)
            c.SuppVol.PerformClick()
            Application.DoEvents()
        End Using
        Assert.Equal(0L, Db.Exec("SELECT count(*) FROM Pagecdv WHERE P_AGE = 6 AND LIGNE = 1 AND (D_ATE IS NOT NULL OR MATRICULE IS NOT NULL OR JSOLO IS NOT NULL)"))
        c.DataGridView15.CurrentCell = c.DataGridView15(3, 1)
        Using p As New Prompts(DialogResult.Yes)
            c.Supp.PerformClick()
            Application.DoEvents()
        End Using
        Assert.Equal(0L, Db.Exec("SELECT count(*) FROM Pagecdv WHERE D_ATE IS NOT NULL OR MATRICULE IS NOT NULL"))
    End Sub

    ' Saving with the required fields left empty is refused with their message; nothing is written
    ' and the form stays open.
    <Fact>
    Public Sub Empty_required_fields_refused()
        Dim c = OpenWithAircraft()
        c.NouveauVol.PerformClick()
        Dim s = Entry()
        Using p As New Prompts()
            Go(s.Button2) : s.Button2.PerformClick()
            Application.DoEvents()
            Assert.Equal({"Immatriculation de l'appareil non renseignée" & vbLf & "Nature du Vol non renseignée" & vbLf & "Aérodrome Départ non renseignée" & vbLf & "Saisir un Temps de vol Jour ou Nuit" & vbLf}, p.Shown)
        End Using
        Assert.True(s.Visible)
        Assert.Equal(0L, Db.Exec("SELECT count(*) FROM Pagecdv WHERE D_ATE IS NOT NULL OR MATRICULE IS NOT NULL"))
        Assert.Equal(0L, Db.Exec("SELECT count(*) FROM Livre"))
    End Sub

    ' A Navigation flown in dual (PE) on the second aircraft: both aerodromes, the instructor, the
    ' dual time and its cost at the aircraft's dual rate; Button3 opens the flight types. Opened
    ' again, the line shows its instructor.
    <Fact>
    Public Sub Navigation_in_dual()
        Dim c = OpenWithAircraft()
        c.NouveauVol.PerformClick()
        Dim s = Entry()
        Go(s.Datevol) : s.Datevol.Value = #3/1/2024#
        Go(s.RBImmat2) : s.RBImmat2.PerformClick()
        s.Button3.PerformClick()
        Application.DoEvents()
        Assert.True(App.Forms.TypeVol.Visible)
        Using New Prompts(DialogResult.Yes)
            App.Forms.TypeVol.Close()
        End Using
        Go(s.CBNature) : s.CBNature.SelectedIndex = 3
        Go(s.tbaddcb, "LFPN")
        Go(s.tbadacb, "LFOB")
        Go(s.RadioButton4) : s.RadioButton4.PerformClick()
        Assert.True(s.cbinstructeur.Visible)
        Go(s.cbinstructeur, "DUPONT")
        Go(s.TimeJourDC, "1.15")
        Go(s.Mtatterro, "2")
        Go(s.Button2)
        Assert.Equal({"C172", "225"}, {s.Typeavion.Text, s.MTCout.Text})
        Save(c, s)
        Assert.Equal("FHXYZ PE DUPONT LFPN LFOB Instructeur : DUPONT 1.15 1h 15m 1.15 2.0 2 225.0", Line("MATRICULE || ' ' || FONCTION || ' ' || INSTRUCTEUR || ' ' || ADDCB || ' ' || ADACB || ' ' || OBSERVATIONS || ' ' || JDC || ' ' || JDCtxt || ' ' || TJ_DC || ' ' || ATTERRO || ' ' || T_ATT || ' ' || COUT", 6, 1))
        DoubleClick(c, 0)
        Assert.Equal("DUPONT", Entry().cbinstructeur.Text)
    End Sub

    ' A flight type with a mountain landing on wheels, as Types lists it: the flight keeps that
    ' landing type (its code ends in " Mr") and opens again with it.
    <Fact>
    Public Sub Mountain_landing()
        Logbook()
        Dim roues = App.Forms.TypeVol.TypeAtterroDataGridViewTextBoxColumn.Items(3)
        Db.Exec("INSERT INTO TypeVol (Libelle, Nature, Nb_Atterro, Type_Atterro) VALUES ('Vol Montagne', 'Vol Local', 2, ?)", roues)
        Dim c = App.ShowCdv()
        c.NouveauVol.PerformClick()
        Dim s = Entry()
        Fill(s, #3/1/2024#, "1.00")
        Go(s.CBNature) : s.CBNature.Text = "Vol Montagne"
        Go(s.Mtatterro)
        Save(c, s)
        Assert.Equal("7 Mr 2.0", Line("TYPEATT || ' ' || ATTERRO", 6, 1))
        DoubleClick(c, 0)
        Assert.Equal("Montagne roues", Entry().ComboBox1.Text)
    End Sub

    ' A flight given as instructor (I), which has no rate: saved at cost 0 with the student's name,
    ' its instruction and simulator times in their running totals, and as ITT the total of its
    ' time boxes, which the form shows as they are typed and changed.
    <Fact>
    Public Sub Flight_as_instructor()
        Dim c = OpenWithAircraft()
        c.NouveauVol.PerformClick()
        Dim s = Entry()
        Go(s.Datevol) : s.Datevol.Value = #3/1/2024#
        Go(s.RBImmat1) : s.RBImmat1.PerformClick()
        Go(s.CBNature) : s.CBNature.SelectedIndex = 0
        Go(s.tbaddcb, "LFPN")
        Go(s.RadioButton6) : s.RadioButton6.PerformClick()
        Go(s.CBEleve, "MARTIN")
        Go(s.TimeINSDC, "1.00")
        Go(s.TimeSIMU, "0.30")
        Go(s.TimeINSDC, "1.10")
        Go(s.TimeSIMU, "0")
        Go(s.Mtatterro)
        Assert.Equal("1.10", s.MaskedTextBox2.Text)
        Go(s.TimeSIMU, "0.30")
        Go(s.Mtatterro)
        Assert.Equal("1.40", s.MaskedTextBox2.Text)
        ' A time of 60 minutes or more is refused: the box goes back to no time, out of the total.
        Using p As New Prompts()
            Go(s.TimeINSDC, "1.75")
            Go(s.Mtatterro)
            Assert.Equal({"Le temps doit être saisi au format heure.minutes"}, p.Shown)
        End Using
        Assert.Equal({"0.00", "0.30"}, {s.TimeINSDC.Text, s.MaskedTextBox2.Text})
        Go(s.TimeINSDC, "1.10")
        Go(s.Mtatterro)
        Save(c, s)
        Assert.Equal("I MARTIN 0.0 1.1 1.1 0.3 0.3 1.4 1h 40m", Line("FONCTION || ' ' || ELEVE || ' ' || COUT || ' ' || INSDC || ' ' || TINSDC || ' ' || SIMU || ' ' || TSIMU || ' ' || ITT || ' ' || ITTtxt", 6, 1))
    End Sub
End Class
