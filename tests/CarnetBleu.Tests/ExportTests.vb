' cdv's toolbar jobs on the whole logbook: export (ToolStripButton8 and ChoixImpression), backup
' and restore (ToolStripButton3/4), reset (ToolStripButton9) and help.
Imports System.IO
Imports Carnet_Bleu

Public Class ExportTests

    ' The program's folder (the tests' output folder) and its export file.
    Private Shared ReadOnly Dossier As String = Global.Carnet_Bleu.My.MyProject.Application.Info.DirectoryPath
    Private Shared ReadOnly Fichier As String = Path.Combine(Dossier, "Edition", "MaPage.txt")

    ' A flight of logbook 1 (Db.Flight).
    Private Shared Sub Vol(ByVal page As Integer, ByVal ligne As Integer, ByVal jour As Date, ByVal jdc As Double, ByVal tjdc As Double, ByVal n As Integer)
        Db.Flight(1, page, ligne, jour, jdc, tjdc, n)
    End Sub

    ' Exports through the dialog: choisir sets it up and presses its button. Returns the file
    ' written and what the Excel stand-in wrote to the standard output.
    Private Shared Function Exporter(ByVal f As cdv, ByVal choisir As Action(Of ChoixImpression), ByRef sortie As String, ByRef p As Prompts) As String
        Microsoft.Win32.Registry.ClassesRoot.CreateSubKey("Excel.Application")
        File.Delete(Fichier)
        Dim out As New StringWriter, stdout = Console.Out
        Console.SetOut(out)
        Try
            p = New Prompts(New Action(Of Form)(Sub(d) choisir(CType(d, ChoixImpression))))
            f.ToolStripButton8.PerformClick()
            p.Dispose()
        Finally
            Console.SetOut(stdout)
        End Try
        sortie = out.ToString()
        Return If(File.Exists(Fichier), File.ReadAllText(Fichier), Nothing)
    End Function

    ' The spread on show (page 6 and its facing page), opened in Excel; OpenOffice, not
    ' registered here, is not offered.
    <Fact>
    Public Sub Export_de_la_page()
        Db.Fresh()
        Vol(6, 1, #1/5/2024#, 1.3, 1.3, 1)
        Dim f = App.ShowCdv()
        Dim sortie As String = Nothing, p As Prompts = Nothing, openoffice As Boolean = True
        Dim texte = Exporter(f, Sub(d)
                                    openoffice = d.B_OpenOffice.Enabled
                                    d.B_Excel.PerformClick()
                                End Sub, sortie, p)
        f.Dispose()
        Assert.Empty(p.Shown)
        Assert.False(openoffice)
        Assert.Contains("LIGNE;05/01/2024;6;1;05/01/2024;DR400;FGABC;", texte)
        Assert.Contains(vbLf & "TOTAL;;;;;;;;;0h 00;0h 00;1h 30;", texte)
        Assert.Equal(Path.Combine(Dossier, "Edition", "CarnetBleu.xls"), sortie.Trim().Replace("\", "/"))
    End Sub

    ' Logbook 1 from page 6, closed by "Clore la page", to page 6 while it goes on to page 8: page 8
    ' stays out, and the final total is page 6's.
    <Fact>
    Public Sub Export_d_une_plage()
        Db.Fresh()
        Vol(6, 1, #1/5/2024#, 1.3, 1.3, 1)
        Vol(8, 1, #1/6/2024#, 0.45, 2.15, 2)
        Dim f = App.ShowCdv()
        f.Button1.PerformClick()
        Using New Prompts(DialogResult.OK)
            f.ToolStripButton11.PerformClick()
        End Using
        Dim sortie As String = Nothing, p As Prompts = Nothing
        Dim texte = Exporter(f, Sub(d)
                                    d.RadioButton2.Checked = True
                                    d.Cb_P_a.SelectedValue = 6.0
                                    d.B_Excel.PerformClick()
                                End Sub, sortie, p)
        f.Dispose()
        Assert.Empty(p.Shown)
        Assert.Contains("LIGNE;05/01/2024;6;1;05/01/2024;DR400;FGABC;", texte)
        Assert.DoesNotContain("06/01/2024", texte)
        Assert.Contains(vbLf & "TOTAL;;;;;;;;;0h 00;0h 00;1h 30;", texte)
        Assert.Contains("CarnetBleu.xls", sortie)
    End Sub

    ' No flight on the page: refused with its message. A reversed range: its message, and Excel
    ' can no longer be chosen. A range over two logbooks is not held to page order.
    <Fact>
    Public Sub Export_refuse()
        Db.Fresh()
        Dim f = App.ShowCdv()
        Dim sortie As String = Nothing, p As Prompts = Nothing
        Assert.Null(Exporter(f, Sub(d) d.B_Excel.PerformClick(), sortie, p))
        Assert.Equal({"Fonctionnalité indisponible, aucun vol saisi sur la page"}, p.Shown)
        f.Dispose()

        Vol(6, 1, #1/5/2024#, 1.3, 1.3, 1)
        Vol(8, 1, #1/6/2024#, 0.45, 2.15, 2)
        f = App.ShowCdv()
        Db.Exec("INSERT INTO Pagecdv (NMRCARNET, P_AGE, LIGNE) VALUES (2, 6, 1)")
        Dim excel As Boolean = True
        ' The range is set from the dialog's own loop, where its message can be answered.
        Exporter(f, Sub(d) d.BeginInvoke(Sub()
                                             d.RadioButton2.Checked = True
                                             d.Cb_P_a.SelectedValue = 6.0
                                             d.Cb_P_de.SelectedValue = 8.0
                                             excel = d.B_Excel.Enabled
                                             d.Cb_C_a.SelectedValue = 2
                                             d.Cb_P_de.SelectedValue = 10.0
                                             d.Cb_C_a.SelectedValue = 1
                                             d.Cancel_Button.PerformClick()
                                         End Sub), sortie, p)
        f.Dispose()
        Assert.Equal({"Le 'champ Page De' ne peut pas être supérieur au champ 'Page à'"}, p.Shown)
        Assert.False(excel)
        Assert.Equal("", sortie)
    End Sub

    ' Accepts a file dialog (Mono shows it as a form), with its preset file name or with nom
    ' typed in its name box.
    Private Shared Function Accepter(ByVal dialogue As FileDialog, Optional ByVal nom As String = Nothing) As Action(Of Form)
        Return Sub(d)
                   If nom IsNot Nothing Then CType(GetType(FileDialog).GetField("fileNameComboBox", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialogue), ComboBox).Text = nom
                   d.AcceptButton.PerformClick()
               End Sub
    End Function

    ' A backup of the data file, then a restore of that backup after the flight was deleted.
    <Fact>
    Public Sub Sauvegarde_et_restauration()
        Dim dossierDonnees = Db.Fresh(), courant = Environment.CurrentDirectory
        Environment.CurrentDirectory = dossierDonnees
        Try
            Vol(6, 1, #1/5/2024#, 1.3, 1.3, 1)
            Dim f = App.ShowCdv()
            Using p As New Prompts(Accepter(f.SaveFileDialog1))
                f.ToolStripButton3.PerformClick()
                Assert.Equal({"Sauvegarde Réussie !"}, p.Shown)
            End Using
            Dim copie = f.SaveFileDialog1.FileName
            Assert.Equal(Path.Combine(dossierDonnees, "Backup"), Path.GetDirectoryName(copie))
            Assert.True(File.Exists(copie))

            Db.Exec("UPDATE Pagecdv SET D_ATE = NULL WHERE NMRCARNET = 1 AND P_AGE = 6 AND LIGNE = 1")
            Using p As New Prompts(Accepter(f.OpenFileDialog1, copie), DialogResult.Yes)
                f.ToolStripButton4.PerformClick()
                Assert.Equal(2, p.Shown.Count)
                Assert.Equal("Restauration Réussie !", p.Shown(1))
            End Using
            Assert.Equal(CObj(#1/5/2024#), Db.Exec("SELECT D_ATE FROM Pagecdv WHERE NMRCARNET = 1 AND P_AGE = 6 AND LIGNE = 1"))
            Assert.Equal(CObj(#1/5/2024#), f.DataGridView15.Rows(0).Cells("D_ATE").Value)
            f.Dispose()
        Finally
            Environment.CurrentDirectory = courant
        End Try
    End Sub

    ' After its two confirmations, the reset empties every line and every ledger line, closes its
    ' wait window by itself, and shows page 6.
    <Fact>
    Public Sub Reinitialisation()
        Db.Fresh()
        Vol(6, 1, #1/5/2024#, 1.3, 1.3, 1)
        Vol(8, 1, #1/6/2024#, 0.45, 2.15, 2)
        Db.Exec("INSERT INTO Livre (P_AGE, LIGNE, D_ATE, NATURE, DEBIT, SOLDE, NMRCARNET) VALUES (6, 1, '05/01/2024', 'Vol Local', 150, -150, '1')")
        Db.Exec("INSERT INTO Livre (P_AGE, LIGNE, D_ATE, NATURE, DEBIT, SOLDE, NMRCARNET) VALUES (8, 1, '06/01/2024', 'Vol Local', 60, -210, '1')")
        Db.Exec("INSERT INTO Livre (D_ATE, NATURE, CREDIT, SOLDE) VALUES ('07/01/2024', 'Versement', 300, 90)")
        Dim f = App.ShowCdv()
        Assert.Equal(8, f.pagenum)
        ' The wait dialog runs on the worker; the worker ends when it closes.
        Dim fin As System.ComponentModel.RunWorkerCompletedEventArgs = Nothing
        AddHandler f.BackgroundWorker1.RunWorkerCompleted, Sub(o, e) fin = e
        Using p As New Prompts(DialogResult.Yes, DialogResult.Yes)
            f.ToolStripButton9.PerformClick()
            Assert.Equal(2, p.Shown.Count)
        End Using
        Dim t0 = Now
        While fin Is Nothing AndAlso (Now - t0).TotalSeconds < 20
            Application.DoEvents()
        End While
        Assert.Null(fin.Error)
        Assert.Equal(0, CInt(Db.Exec("SELECT COUNT(*) FROM Pagecdv WHERE D_ATE IS NOT NULL OR JDC IS NOT NULL OR T_ATT IS NOT NULL")))
        Assert.Equal(1064, CInt(Db.Exec("SELECT COUNT(*) FROM Pagecdv")))
        Assert.Equal(0, CInt(Db.Exec("SELECT COUNT(*) FROM Livre")))
        Assert.Equal(6, f.pagenum)
        Assert.Equal(CObj(6.0), f.DataGridView15.Rows(0).Cells("P_AGE").Value)
        f.Dispose()
    End Sub

    ' With no Help folder beside the program, the help button says so.
    <Fact>
    Public Sub Aide_introuvable()
        Db.Fresh()
        Dim f = App.ShowCdv()
        Using p As New Prompts()
            f.ToolStripButtonHelp.PerformClick()
            Assert.Equal({"Répertoire Help Introuvable", "Répertoire Help Introuvable"}, p.Shown.Take(2))
        End Using
        f.Dispose()
    End Sub

End Class
