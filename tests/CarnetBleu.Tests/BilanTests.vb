' bilan: hours over a period, by class, type or registration, opened from cdv's toolbar (Bilan).
Imports Carnet_Bleu

Public Class BilanTests
    Implements IDisposable

    Private ReadOnly old As Date = Today.AddMonths(-18)

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
    End Sub

    ' One flight on line n of page 6, its running totals at zero (cdv reads them to show the page).
    Private Shared Sub Flight(ByVal n As Integer, ByVal d As Date, ByVal mat As String, ByVal typ As String, ByVal cls As String, ByVal jdc As Double, ByVal jsolo As Double, ByVal att As Integer, ByVal ifr As Integer, ByVal cout As Double, ByVal itt As Double)
        Db.Exec("UPDATE Pagecdv SET D_ATE = ?, MATRICULE = ?, T_YPE = ?, CLASSE = ?, JDC = ?, JSOLO = ?, ATTERRO = ?, IFR = ?, COUT = ?, ITT = ?, FONCTION = ?, NATURE = 'Local', INSTRUCTEUR = 'DUPONT', " & _
                "TEQJ = 0, TEQN = 0, TJ_DC = 0, TJ_SOLO = 0, TN_DC = 0, TN_SOLO = 0, TMJ_DC = 0, TMJ_CB = 0, TMJ_CP = 0, TMN_DC = 0, TMN_CB = 0, TMN_CP = 0, TINSDC = 0, TINSSOLO = 0, TSIMU = 0, TITT = 0, TIFR = 0, T_ATT = 0, T_COUT = 0, T_VOL = 0 " & _
                "WHERE NMRCARNET = 1 AND P_AGE = 6 AND LIGNE = ?", d, mat, typ, cls, jdc, jsolo, att, ifr, cout, itt, If(itt > 0, "I", "CB"), n)
    End Sub

    ' Two aircraft flown 18 months ago and today, then bilan opened as cdv opens it, on the dated
    ' first line. (No DoEvents: cdv's grids repaint without end once a line is dated.)
    Private Function OpenBilan() As bilan
        Db.Fresh()
        Db.Exec("INSERT INTO avion (MATRICUL, T_YPE, CLASSE) VALUES ('FGABC', 'DR400', 'A')")
        Db.Exec("INSERT INTO avion (MATRICUL, T_YPE, CLASSE) VALUES ('FHXYZ', 'C172', 'B')")
        Flight(1, old, "FGABC", "DR400", "A", 1.3, 0, 1, 0, 100, 0)
        Flight(2, old, "FHXYZ", "C172", "B", 0, 2.45, 2, 1, 200, 0)
        Flight(3, Today, "FGABC", "DR400", "A", 0, 0.5, 3, 0, 50, 0.5)
        Flight(4, Today, "FHXYZ", "C172", "B", 0.45, 1.2, 4, 2, 150, 1.2)
        Forms.cdv.Show()
        Forms.cdv.ToolStripButton5.PerformClick()
        Return Forms.bilan
    End Function

    ' Total hours and landings shown.
    Private Shared Function Shown(ByVal b As bilan) As String
        Return b.TBHTOT.Text & " " & b.TBATT.Text
    End Function

    <Fact>
    Public Sub Refused_while_the_page_has_no_flight()
        Dim c = App.OpenCdv()
        Using p As New Prompts()
            c.ToolStripButton5.PerformClick()
            Assert.Equal({"Fonctionnalité indisponible, aucun vol saisi"}, p.Shown)
        End Using
        Assert.False(Application.OpenForms.OfType(Of bilan)().Any())
    End Sub

    <Fact>
    Public Sub Periods()
        Dim b = OpenBilan()
        ' Opens on the current year, over all aircraft; the years run from the first flight's.
        Assert.Equal(Enumerable.Range(old.Year, Today.Year - old.Year + 1).Select(Function(y) CStr(y)), b.ComboBox1.Items.Cast(Of String)())
        Assert.Equal("2h 55m 7", Shown(b))
        For Each preset In {(b.RadioButton2, 1), (b.RadioButton6, 3), (b.RadioButton3, 6), (b.RadioButton4, 12), (b.RadioButton5, 24)}
            preset.Item1.Checked = True
            Assert.Equal({Today.AddMonths(-preset.Item2).ToString("dd/MM/yyyy"), Today.ToString("dd/MM/yyyy")}, {b.DateTimePicker1.Text, b.DateTimePicker2.Text})
            Assert.Equal(If(preset.Item2 = 24, "7h 10m 10", "2h 55m 7"), Shown(b))
        Next
        ' Manual: the year of the old flights, then dates around them.
        b.RadioButton1.Checked = True
        b.ComboBox1.SelectedItem = CStr(old.Year)
        Assert.Equal({"01/01/" & old.Year, "31/12/" & old.Year, "4h 15m 3"}, {b.DateTimePicker1.Text, b.DateTimePicker2.Text, Shown(b)})
        b.DateTimePicker1.Value = old.AddDays(1)
        Assert.Equal("0h 00m", b.TBHTOT.Text)
        b.DateTimePicker1.Value = old
        b.DateTimePicker2.Value = old
        Assert.Equal("4h 15m 3", Shown(b))
    End Sub

    ' All the figures of the 24 months, then one class, one type, one registration from its combo.
    <Fact>
    Public Sub Filters_and_figures()
        Dim b = OpenBilan()
        b.RadioButton5.Checked = True
        Dim figures = Function() {b.TBCBJ.Text, b.TBDCJ.Text, b.TBHTOT.Text, b.TBATT.Text, b.TBIFR.Text, b.TBcout.Text, b.TBINSTRUC.Text}
        Assert.Equal({"4h 55m", "2h 15m", "7h 10m", "10", "3", "69.77 €", "2h 10m"}, figures())
        ' FGABC: 1h30 dual and 0h50 solo, 150 € over 2h20.
        Dim fgabc = {"0h 50m", "1h 30m", "2h 20m", "4", "0", "64.29 €", "0h 50m"}
        b.RadioButton7.Checked = True
        Assert.Equal("A", b.CBClasse.Text)
        Assert.Equal(fgabc, figures())
        b.CBClasse.SelectedIndex = 1
        Assert.Equal({"4h 05m", "0h 45m", "4h 50m", "6", "3", "72.41 €", "1h 20m"}, figures())
        b.RadioButton8.Checked = True
        b.CBType.SelectedIndex = 1
        Assert.Equal("DR400", b.CBType.Text)
        Assert.Equal(fgabc, figures())
        b.RadioButton9.Checked = True
        b.CBMat.SelectedIndex = 1
        Assert.Equal("FHXYZ", b.CBMat.Text)
        Assert.Equal("4h 50m 6", Shown(b))
        b.RadioButton10.Checked = True
        Assert.Equal("7h 10m 10", Shown(b))
    End Sub

    ' The one-hour dual flight asked for within 12 months: the 1h30 of 18 months ago is too old.
    <Fact>
    Public Sub Dual_flight_of_one_hour()
        Dim b = OpenBilan()
        Assert.Equal("Vol d'une heure en double a effectuer !", b.VolDouble.Text)
        Db.Exec("UPDATE Pagecdv SET JDC = 1, JDCtxt = '1h 00' WHERE NMRCARNET = 1 AND P_AGE = 6 AND LIGNE = 3")
        b.RadioButton4.Checked = True
        Assert.Equal("Local avec DUPONT le " & Today.ToString("dd/MM/yyyy") & " pendant 1h 00", b.VolDouble.Text)
    End Sub
End Class
