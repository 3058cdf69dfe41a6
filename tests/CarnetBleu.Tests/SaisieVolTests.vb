' Flight entry (SaisieVol), opened from cdv's toolbar, its grid and its context menu, and filled
' through its controls as a user would.
Imports Carnet_Bleu

Public Class SaisieVolTests

    ' A fresh logbook with two aircraft and two aerodromes, its main window shown.
    Private Shared Function OpenWithAircraft() As cdv
        Db.Fresh()
        Db.Exec("INSERT INTO avion (MATRICUL, T_YPE, CLASSE, CLUB, HEURE_DC, HEURE_SOLO, VISIBLE) VALUES ('FGABC', 'DR400', '1', 'ACB', 150, 120, 1)")
        Db.Exec("INSERT INTO avion (MATRICUL, T_YPE, CLASSE, CLUB, HEURE_DC, HEURE_SOLO, VISIBLE) VALUES ('FHXYZ', 'C172', '1', 'ACB', 180, 140, 1)")
        Db.Exec("INSERT INTO Airport (Code_Pays, OACI, Libelle) VALUES ('FR', 'LFPN', 'TOUSSUS'), ('FR', 'LFOB', 'BEAUVAIS')")
        Dim c = App.Forms.cdv
        c.Show()
        Application.DoEvents()
        Return c
    End Function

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
        s.Activate()
        Application.DoEvents()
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

    Private Shared Sub Done(ByVal c As cdv)
        Application.DoEvents()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            If TypeOf f Is SaisieVol Then f.Dispose()
        Next
        c.Dispose()
    End Sub

    <Fact>
    Public Sub New_flight_refused_without_aircraft()
        Dim c = App.OpenCdv()
        Using p As New Prompts()
            c.NouveauVol.PerformClick()
            Application.DoEvents()
            Assert.Equal({"Aucun avion n'a été paramétré, Saisie de vol impossible"}, p.Shown)
        End Using
        Assert.False(Application.OpenForms.OfType(Of SaisieVol)().Any())
        Done(c)
    End Sub

    ' Two new flights: each goes on the next free line, with its running totals from the line
    ' before and its ledger line.
    <Fact>
    Public Sub New_flights_lines_totals_and_ledger()
        Dim c = OpenWithAircraft()
        Dim p As New Prompts()
        c.NouveauVol.PerformClick()
        Dim s = Entry()
        Fill(s, #3/1/2024#, "1.30")
        Assert.Equal({"DR400", "ACB", "180", "TOUSSUS Vol Local"}, {s.Typeavion.Text, s.Proprietaire.Text, s.MTCout.Text, s.lbnature.Text})
        Save(c, s)
        Assert.Equal("FGABC 1.3 1h 30m 1.3 LFPN 1 180.0 180.0", Line("MATRICULE || ' ' || JSOLO || ' ' || JSOLOtxt || ' ' || TJ_SOLO || ' ' || ADDCB || ' ' || T_ATT || ' ' || COUT || ' ' || T_COUT", 6, 1))

        c.NouveauVol.PerformClick()
        s = Entry()
        Fill(s, #3/2/2024#, "0.45")
        Save(c, s)
        Assert.Equal("0.45 2.15 2 270.0", Line("JSOLO || ' ' || TJ_SOLO || ' ' || T_ATT || ' ' || T_COUT", 6, 2))
        Assert.Equal("6 1 180.0 -180.0|6 2 90.0 -270.0", Db.Exec("SELECT group_concat(P_AGE || ' ' || LIGNE || ' ' || DEBIT || ' ' || SOLDE, '|') FROM Livre"))
        Done(c)
    End Sub
End Class
