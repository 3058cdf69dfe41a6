' The main window cdv: the spread and its totals, the page and logbook navigation, the tabs,
' closing a page, closing the window.
Imports Carnet_Bleu

Public Class CdvTests

    ' One flight on the day ligne of January 2024 (Db.Flight).
    Private Shared Sub Vol(ByVal carnet As Integer, ByVal page As Integer, ByVal ligne As Integer, ByVal jdc As Double, ByVal tjdc As Double, ByVal tatt As Integer)
        Db.Flight(carnet, page, ligne, New Date(2024, 1, ligne), jdc, tjdc, tatt)
    End Sub

    ' Lines from ligne on closed as ToolStripButton11 leaves them: times 0, running totals carried.
    Private Shared Sub Clos(ByVal carnet As Integer, ByVal page As Integer, ByVal ligne As Integer, ByVal tjdc As Double, ByVal tatt As Integer)
        Db.Exec("UPDATE Pagecdv SET CLOTURE=1, TJ_DC=?, T_ATT=?, T_VOL=?, " &
                "EQJ=0, EQN=0, JDC=0, JSOLO=0, NDC=0, NSOLO=0, MJDC=0, MJCB=0, MJCP=0, MNDC=0, MNCB=0, MNCP=0, INSDC=0, INSSOLO=0, SIMU=0, ITT=0, IFR=0, COUT=0, ATTERRO=0, " &
                "TEQJ=0, TEQN=0, TJ_SOLO=0, TN_DC=0, TN_SOLO=0, TMJ_DC=0, TMJ_CB=0, TMJ_CP=0, TMN_DC=0, TMN_CB=0, TMN_CP=0, TINSDC=0, TINSSOLO=0, TSIMU=0, TITT=0, TIFR=0, T_COUT=0 " &
                "WHERE NMRCARNET=? AND P_AGE=? AND LIGNE>=?", tjdc, tatt, tatt, carnet, page, ligne)
    End Sub

    ' A second logbook, laid out as InsertNewCarnet does.
    Private Shared Sub Carnet2()
        Db.Exec("INSERT INTO Pagecdv (P_AGE, LIGNE, CLOTURE, NMRCARNET) SELECT P_AGE, LIGNE, 0, 2 FROM Pagecdv WHERE NMRCARNET = 1")
    End Sub

    Private Shared Sub Fermer(ByVal f As cdv)
        Using New Prompts(DialogResult.Yes)
            f.Close()
        End Using
    End Sub

    Private Shared Function Cellule(ByVal sql As String, ByVal carnet As Integer, ByVal page As Integer, ByVal ligne As Integer) As Object
        Return Db.Exec("SELECT " & sql & " FROM Pagecdv WHERE NMRCARNET=? AND P_AGE=? AND LIGNE=?", carnet, page, ligne)
    End Function

    ' Opens on the last page used of the last logbook, with its totals, the totals carried forward
    ' from the page before (line 14, closed) and the pilot's grand total.
    <Fact>
    Public Sub Ouverture()
        Dim f = OpenCdv()
        Assert.Equal({"1", "6"}, {f.CBCarnet.Text, f.CBPage.Text})
        Assert.Contains("0 heures 00 minutes", f.Label38.Text)
        Fermer(f)

        Db.Fresh()
        Vol(1, 6, 1, 1.3, 1.3, 1)
        Vol(1, 6, 2, 0.45, 2.15, 2)
        Clos(1, 6, 3, 2.15, 2)
        Vol(1, 8, 1, 1.0, 3.15, 3)
        f = App.ShowCdv()
        Assert.Equal({8, 1}, {f.pagenum, CInt(f.nocarnet)})
        Assert.Equal({"1", "8"}, {f.CBCarnet.Text, f.CBPage.Text})
        Assert.Equal("3h 15", f.DataGridView50.Rows(0).Cells(3).Value)
        Assert.Equal({"3h 15", "3"}, {f.Carnet_de_volDataSet.Totalcdv(0).SJDCtxt, f.Carnet_de_volDataSet.Totalcdv(0).SATTERROtxt})
        Assert.Equal({"2h 15", "2"}, {f.Carnet_de_volDataSet.Totalreport(0).SJDCtxt, f.Carnet_de_volDataSet.Totalreport(0).SATTERROtxt})
        Assert.Contains("3 heures 15 minutes", f.Label38.Text)
        Fermer(f)
    End Sub

    ' Previous and next spread, the page combo and the logbook combo, over two logbooks; the first
    ' spread of logbook 2 carries forward the totals of page 156 (line 14) of logbook 1.
    <Fact>
    Public Sub Navigation()
        Db.Fresh()
        Carnet2()
        Vol(1, 6, 1, 1.3, 1.3, 1)
        Vol(1, 156, 14, 0.3, 7.0, 9)
        Vol(2, 6, 1, 1.0, 1.0, 1)
        Vol(2, 8, 1, 0.2, 1.2, 2)
        Dim f = App.ShowCdv()
        Assert.Equal({2, 8}, {CInt(f.nocarnet), f.pagenum})
        f.Button1.PerformClick()
        Assert.Equal({2, 6}, {CInt(f.nocarnet), f.pagenum})
        Assert.Equal({"7h 00", "9"}, {f.Carnet_de_volDataSet.Totalreport(0).SJDCtxt, f.Carnet_de_volDataSet.Totalreport(0).SATTERROtxt})
        f.TabControl1.SelectedIndex = 1
        f.Button4.PerformClick()
        Assert.Equal({1, 156}, {CInt(f.nocarnet), f.pagenum})
        Assert.Equal({"1", "156"}, {f.CBCarnet.Text, f.CBPage.Text})
        Assert.Equal(#1/14/2024#, f.DataGridView15.Rows(13).Cells("D_ATE").Value)
        f.Button3.PerformClick()
        Assert.Equal({2, 6}, {CInt(f.nocarnet), f.pagenum})
        f.TabControl1.SelectedIndex = 0
        f.Button2.PerformClick()
        Assert.Equal({2, 8}, {CInt(f.nocarnet), f.pagenum})
        f.Button2.PerformClick()
        Assert.Equal({2, 8}, {CInt(f.nocarnet), f.pagenum})
        Assert.Equal({"2", "8"}, {f.CBCarnet.Text, f.CBPage.Text})

        f.CBPage.SelectedIndex = 0
        Assert.Equal(6, f.pagenum)
        Assert.Equal(#1/1/2024#, f.DataGridView15.Rows(0).Cells("D_ATE").Value)
        f.CBCarnet.SelectedIndex = 0
        Assert.Equal({1, 6}, {CInt(f.nocarnet), f.pagenum})
        Assert.Equal({"1", "6"}, {f.CBCarnet.Text, f.CBPage.Text})
        Assert.Equal(1.3, f.DataGridView15.Rows(0).Cells("JDCDataGridViewTextBoxColumn6").Value)
        ' Page 156 of the last logbook, not full: the next spread leaves the page as it is.
        f.CBCarnet.SelectedIndex = 1
        f.CBPage.SelectedIndex = f.CBPage.Items.Count - 1
        f.Button2.PerformClick()
        Assert.Equal({2, 156}, {CInt(f.nocarnet), f.pagenum})
        Assert.Equal({"2", "156"}, {f.CBCarnet.Text, f.CBPage.Text})
        Fermer(f)
    End Sub

    ' At page 156 of the last logbook, the next spread offers a new logbook: No leaves things as
    ' they are, Yes creates logbook 2 and opens it on page 6, now the last page in use.
    <Fact>
    Public Sub Nouveau_carnet()
        Db.Fresh()
        Vol(1, 156, 14, 0.3, 7.0, 9)
        Dim f = App.ShowCdv()
        Assert.Equal(156, f.pagenum)
        Using New Prompts(DialogResult.No)
            f.Button2.PerformClick()
        End Using
        Assert.Equal(0L, CLng(Db.Exec("SELECT COUNT(*) FROM Pagecdv WHERE NMRCARNET = 2")))
        Assert.Equal({1, 156}, {CInt(f.nocarnet), f.pagenum})
        Using p As New Prompts(DialogResult.Yes, DialogResult.OK)
            f.Button2.PerformClick()
            Assert.Equal("Carnet 2 créé", p.Shown(1))
        End Using
        Assert.Equal(76L * 14, CLng(Db.Exec("SELECT COUNT(*) FROM Pagecdv WHERE NMRCARNET = 2 AND D_ATE IS NULL AND CLOTURE = 0")))
        Assert.Equal({2, 6}, {CInt(f.nocarnet), f.pagenum})
        Assert.Equal({"2", "6"}, {f.CBCarnet.Text, f.CBPage.Text})
        f.Button2.PerformClick()
        Assert.Equal(6, f.pagenum)
        Fermer(f)
    End Sub

    ' The second tab: landings carried forward (earlier pages) and the total with this page's;
    ' the third: hours per aircraft type.
    <Fact>
    Public Sub Onglets()
        Db.Fresh()
        Vol(1, 6, 1, 1.3, 1.3, 1)
        Vol(1, 6, 2, 0.45, 2.15, 2)
        Clos(1, 6, 3, 2.15, 2)
        Vol(1, 8, 1, 1.0, 3.15, 3)
        Vol(1, 8, 2, 0.3, 3.45, 4)
        ' A night line whose other night column holds nothing.
        Db.Exec("UPDATE Pagecdv SET EQN=0.3, NDC=NULL WHERE NMRCARNET=1 AND P_AGE=8 AND LIGNE=2")
        Dim f = App.ShowCdv()
        Dim clic = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        f.TabControl1.SelectedIndex = 1
        Application.DoEvents()
        clic.Invoke(f.TabControl1, {EventArgs.Empty})
        Assert.Equal({"2", "3", "1"}, {f.repattjour.Text, f.totjour.Text, f.totnuit.Text})
        f.TabControl1.SelectedIndex = 2
        clic.Invoke(f.TabControl1, {EventArgs.Empty})
        Application.DoEvents()
        Assert.Equal("DR400", f.DataGridView60.Rows(0).Cells("TYPEDataGridViewTextBoxColumn11").Value)
        Assert.Equal("4h 15m", f.DataGridView60.Rows(0).Cells("Tot_H").FormattedValue)
        Fermer(f)
    End Sub

    ' Closing a page closes the lines after the last flight and carries its running totals down
    ' to line 14; the flights themselves stay as they are.
    <Fact>
    Public Sub Cloture_de_page()
        Db.Fresh()
        Vol(1, 6, 1, 1.3, 1.3, 1)
        Vol(1, 6, 2, 0.45, 2.15, 2)
        Dim f = App.ShowCdv()
        Using New Prompts(DialogResult.OK)
            f.ToolStripButton11.PerformClick()
        End Using
        Assert.Equal({0.45, 2.15}, {CDbl(Cellule("JDC", 1, 6, 2)), CDbl(Cellule("TJ_DC", 1, 6, 2))})
        Assert.False(CBool(Cellule("CLOTURE", 1, 6, 2)))
        Assert.Equal(0L, CLng(Db.Exec("SELECT COUNT(*) FROM Pagecdv WHERE NMRCARNET=1 AND P_AGE=6 AND LIGNE>2 AND NOT (CLOTURE=1 AND JDC=0 AND TJ_DC=2.15 AND T_ATT=2)")))
        Assert.Equal(True, f.DataGridView15.Rows(13).Cells("CLOTUREDataGridViewCheckBoxColumn").Value)
        Fermer(f)
    End Sub

    ' Refusals: Cancel abandons (nothing written); a page whose last line is used has nothing to close.
    <Fact>
    Public Sub Cloture_refusee()
        Db.Fresh()
        Vol(1, 6, 1, 1.3, 1.3, 1)
        Dim f = App.ShowCdv()
        Using p As New Prompts(DialogResult.Cancel)
            f.ToolStripButton11.PerformClick()
            Assert.Equal("abandon...", p.Shown(1))
        End Using
        Assert.Equal(0L, CLng(Db.Exec("SELECT COUNT(*) FROM Pagecdv WHERE CLOTURE=1")))
        Vol(1, 6, 14, 0.3, 1.6, 2)
        Using p As New Prompts()
            f.ToolStripButton11.PerformClick()
            Assert.Equal({"Pas de page à cloturer..."}, p.Shown)
        End Using
        Assert.Equal(0L, CLng(Db.Exec("SELECT COUNT(*) FROM Pagecdv WHERE CLOTURE=1")))
        Fermer(f)
    End Sub

    ' The window closes only once its confirmation is answered Yes.
    <Fact>
    Public Sub Fermeture()
        Dim f = OpenCdv()
        Using p As New Prompts(DialogResult.No)
            f.ToolStripButton2.PerformClick()
            Assert.StartsWith("Etes Vous Sûr", p.Shown(0))
        End Using
        Assert.True(f.Visible)
        Using New Prompts(DialogResult.Yes)
            f.Close()
        End Using
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub A_propos()
        Dim f = OpenCdv()
        Using p As New Prompts()
            f.ToolStripButtonAPropos.PerformClick()
            Assert.StartsWith("Carnet Bleu", p.Shown(0))
            Assert.Contains("Version " & My.Application.Info.Version.Major, p.Shown(0))
        End Using
        Fermer(f)
    End Sub
End Class
