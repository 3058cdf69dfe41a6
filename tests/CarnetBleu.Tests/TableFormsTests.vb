' The table forms behind cdv's toolbar, each opened as the program opens it and run through its
' own grid, buttons and closing: aircraft, airports, flight types, ledger, pilot; and the
' CompletionComboBox control.
Imports System.Reflection
Imports Carnet_Bleu

Public Class TableFormsTests

    ' Sends one window message to a control, as the system delivers a key to it.
    Private Shared Sub Send(ByVal c As Control, ByVal msg As Integer, ByVal wParam As Integer)
        Dim args() As Object = {Message.Create(c.Handle, msg, New IntPtr(wParam), IntPtr.Zero)}
        GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, args)
    End Sub

    ' Types text into a grid cell through its editor, key by key as the user does, and leaves the cell
    ' (or, with leave False, stays in it, the edit still open).
    Private Shared Sub Type(ByVal g As DataGridView, ByVal row As Integer, ByVal col As String, ByVal text As String, Optional ByVal leave As Boolean = True)
        g.CurrentCell = g.Rows(row).Cells(col)
        g.BeginEdit(True)
        For Each c In text
            Send(g.EditingControl, &H102, AscW(c))
        Next
        If leave Then g.EndEdit()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub Aircraft_list_add_edit_delete_save()
        Dim main = App.OpenCdv()
        main.ToolStripButton1.PerformClick()
        Dim f = App.Forms.Saisie_avion
        Dim g = f.DataGridView1

        ' Ajouter marks the new row, on the empty list too, and what is typed goes into it.
        For Each m In {"f-aaaa", "f-bbbb", "f-cccc", "f-gabc"}
            f.BindingNavigatorAddNewItem.PerformClick()
            Type(g, g.CurrentRow.Index, "MATRICULDataGridViewTextBoxColumn", m)
        Next
        Assert.Equal("4", f.BindingNavigatorPositionItem.Text)
        ' Typed in lower case, saved by Enregistrer with the last value still being typed.
        Type(g, 3, "TYPEDataGridViewTextBoxColumn", "dr400")
        Type(g, 3, "HEURE_DC", "90", False)
        f.EnregistrerToolStripButton.PerformClick()
        Assert.Equal("F-AAAA F-BBBB F-CCCC F-GABC", Db.Exec("SELECT group_concat(MATRICUL, ' ') FROM avion"))
        Assert.Equal("DR400", Db.Exec("SELECT T_YPE FROM avion WHERE MATRICUL = 'F-GABC'"))
        Assert.Equal(90.0, Db.Exec("SELECT HEURE_DC FROM avion WHERE MATRICUL = 'F-GABC'"))
        ' The grid shows the list's rows, no more.
        Assert.Equal(4, g.Rows.Count)

        ' A delete refused then confirmed, the row's name still being typed (it goes with the row),
        ' then the row marked after it deleted, then the last row (the row before it is marked), and
        ' an edit still being typed, saved on closing.
        Type(g, 0, "CLAIRDataGridViewTextBoxColumn", "XXX", False)
        Using p As New Prompts(DialogResult.No, DialogResult.Yes, DialogResult.Yes, DialogResult.Yes)
            f.BindingNavigatorDeleteItem.PerformClick()
            Assert.Equal(4, f.AvionBindingSource.Count)
            f.BindingNavigatorDeleteItem.PerformClick()
            Assert.Equal(DBNull.Value, g.Rows(0).Cells("CLAIRDataGridViewTextBoxColumn").Value)
            f.BindingNavigatorDeleteItem.PerformClick()
            g.CurrentCell = g.Rows(1).Cells(0)
            f.BindingNavigatorDeleteItem.PerformClick()
            Assert.Equal(0, g.CurrentRow.Index)
            Assert.Equal(4, p.Shown.Count)
        End Using
        Type(g, 0, "CLUBDataGridViewTextBoxColumn", "aeroclub", False)
        f.Close()
        Assert.Equal("AEROCLUB", Db.Exec("SELECT CLUB FROM avion WHERE MATRICUL = 'F-CCCC'"))
        Assert.Equal(1L, Db.Exec("SELECT COUNT(*) FROM avion"))
        main.Dispose()
    End Sub

    <Fact>
    Public Sub Airports_filter_add_edit_delete_save_on_closing()
        Dim main = App.OpenCdv()
        Db.Exec("INSERT INTO Pays (Code, lb_FR) VALUES ('FR', 'France')")
        For Each a In {"LFPA", "LFPG", "LFPO", "EGLL"}
            Db.Exec("INSERT INTO Airport (Code_Pays, OACI, Libelle) VALUES ('FR', ?, ?)", a, a & " ville")
        Next
        main.ToolStripButton6.PerformClick()
        Dim f = App.Forms.SaisieAirport
        Dim g = f.DataGridView1
        Assert.Equal(1, f.PaysBindingSource.Count)
        Assert.Equal(4, f.AirportBindingSource.Count)

        ' The OACI filter, as it is typed; Ajouter marks the new row on a list filtered empty too.
        f.ToolStripTBOACI.Text = "X"
        f.BindingNavigatorAddNewItem.PerformClick()
        Assert.Equal(0, g.CurrentRow.Index)
        f.ToolStripTBOACI.Text = "L"
        f.ToolStripTBOACI.Text = "LFP"
        Assert.Equal(3, g.Rows.Count)

        ' Ajouter marks the new row; once it is committed the grid shows the list's rows, no more.
        f.BindingNavigatorAddNewItem.PerformClick()
        Assert.Equal(3, g.CurrentRow.Index)
        Type(g, 3, "CodePaysDataGridViewTextBoxColumn", "FR")
        Type(g, 3, "OACIDataGridViewTextBoxColumn", "LFPB")
        Type(g, 3, "LibelleDataGridViewTextBoxColumn", "Le Bourget")
        ' The first row deleted with its name still being typed, then the row marked after it.
        Type(g, 0, "LibelleDataGridViewTextBoxColumn", "XXX", False)
        Assert.Equal(4, g.Rows.Count)
        Using p As New Prompts(DialogResult.No, DialogResult.Yes, DialogResult.Yes)
            f.BindingNavigatorDeleteItem.PerformClick()
            Assert.Equal(4, f.AirportBindingSource.Count)
            f.BindingNavigatorDeleteItem.PerformClick()
            Assert.Equal("LFPG ville", g.Rows(0).Cells("LibelleDataGridViewTextBoxColumn").Value)
            f.BindingNavigatorDeleteItem.PerformClick()
            Assert.Equal(3, p.Shown.Count)
        End Using
        ' A name still being typed is saved on closing.
        Type(g, 0, "LibelleDataGridViewTextBoxColumn", "Orly", False)
        f.Close()
        Assert.Equal("Le Bourget", Db.Exec("SELECT Libelle FROM Airport WHERE OACI = 'LFPB'"))
        Assert.Equal("Orly", Db.Exec("SELECT Libelle FROM Airport WHERE OACI = 'LFPO'"))
        Assert.Equal("EGLL LFPB LFPO", Db.Exec("SELECT group_concat(OACI, ' ') FROM (SELECT OACI FROM Airport ORDER BY OACI)"))

        ' A code still being typed in a new row is saved before the filter reloads the list.
        main.ToolStripButton6.PerformClick()
        f = App.Forms.SaisieAirport
        g = f.DataGridView1
        f.BindingNavigatorAddNewItem.PerformClick()
        Type(g, 3, "OACIDataGridViewTextBoxColumn", "LFPN", False)
        f.ToolStripTBOACI.Text = "E"
        Assert.Equal(1L, Db.Exec("SELECT COUNT(*) FROM Airport WHERE OACI = 'LFPN'"))
        f.Close()
        main.Dispose()
    End Sub

    <Fact>
    Public Sub Flight_types_add_edit_delete_save_and_ask_before_leaving()
        Db.Fresh()
        ' Opened and closed with nothing changed, it does not ask.
        Using p As New Prompts()
            App.Forms.TypeVol.Show()
            Application.DoEvents()
            App.Forms.TypeVol.Close()
            Assert.Empty(p.Shown)
        End Using
        Dim f = App.Forms.TypeVol
        f.Show()
        Application.DoEvents()
        Dim g = f.DataGridView1
        Assert.Equal(6, f.TypeVolBindingSource.Count)

        f.BindingNavigatorAddNewItem.PerformClick()
        Assert.Equal(6, g.CurrentRow.Index)
        Type(g, 6, "Libelle", "Remorquage")
        Type(g, 6, "NbAtterroDataGridViewTextBoxColumn", "1")
        For Each t In {"Voltige", "Largage"}
            f.BindingNavigatorAddNewItem.PerformClick()
            Type(g, g.Rows.Count - 1, "Libelle", t)
        Next
        Type(g, 0, "NbAtterroDataGridViewTextBoxColumn", "2")
        ' Leaving with unsaved changes asks: Cancel stays.
        Using p As New Prompts(DialogResult.Cancel)
            f.Close()
            Assert.Equal(1, p.Shown.Count)
        End Using
        Assert.False(f.IsDisposed)
        f.EnregistrerToolStripButton.PerformClick()
        Assert.Equal(9L, Db.Exec("SELECT COUNT(*) FROM TypeVol"))
        Assert.Equal(2L, Db.Exec("SELECT Nb_Atterro FROM TypeVol WHERE Libelle = 'Vol Local'"))

        ' The six built-in types cannot be deleted; the others can, each the one marked, also after
        ' a delete, the first with its label still being typed (the edit goes with it).
        Assert.Equal(9, g.Rows.Count)
        g.CurrentCell = g.Rows(3).Cells(0)
        Assert.False(f.BindingNavigatorDeleteItem.Available)
        g.Focus()
        Type(g, 6, "Libelle", "XXX", False)
        Assert.True(f.BindingNavigatorDeleteItem.Available)
        f.BindingNavigatorDeleteItem.PerformClick()
        Assert.Equal("Voltige", g.Rows(6).Cells("Libelle").Value)
        Assert.True(g.Focused)
        f.BindingNavigatorDeleteItem.PerformClick()
        f.EnregistrerToolStripButton.PerformClick()
        Assert.Equal("Largage", Db.Exec("SELECT group_concat(Libelle) FROM TypeVol WHERE Code > 6"))
        ' Once the last row is deleted, the built-in type marked before it stays protected.
        g.CurrentCell = g.Rows(6).Cells(0)
        f.BindingNavigatorDeleteItem.PerformClick()
        Assert.False(f.BindingNavigatorDeleteItem.Available)

        ' A value still being typed: Enregistrer saves it, and leaving with one asks first.
        Type(g, 0, "NbAtterroDataGridViewTextBoxColumn", "3", False)
        f.EnregistrerToolStripButton.PerformClick()
        Assert.Equal(3L, Db.Exec("SELECT Nb_Atterro FROM TypeVol WHERE Libelle = 'Vol Local'"))
        Type(g, 0, "NbAtterroDataGridViewTextBoxColumn", "1", False)
        Using p As New Prompts(DialogResult.Cancel)
            f.Close()
            Assert.Equal(1, p.Shown.Count)
        End Using
        f.EnregistrerToolStripButton.PerformClick()
        Using p As New Prompts()
            f.Close()
            Assert.Empty(p.Shown)
        End Using
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub Ledger_balance_delete_and_save_on_closing()
        Dim main = App.OpenCdv()
        ' On the empty ledger, Ajouter marks the new line, saved on closing.
        main.ToolStripButton7.PerformClick()
        Dim f = App.Forms.Livre
        Dim g = f.DataGridView1
        ' Supprimer with no line does nothing.
        Using p As New Prompts()
            f.BindingNavigatorDeleteItem.PerformClick()
            Assert.Empty(p.Shown)
        End Using
        f.BindingNavigatorAddNewItem.PerformClick()
        Type(g, g.CurrentRow.Index, "NATUREDataGridViewTextBoxColumn", "Frais")
        Type(g, 0, "DEBITDataGridViewTextBoxColumn", "10")
        f.Close()
        ' Then an adjustment line and a flight's line (its page and line).
        Db.Exec("INSERT INTO Livre (NATURE, CREDIT, SOLDE) VALUES ('Versement', '40', -30)")
        Db.Exec("INSERT INTO Livre (P_AGE, LIGNE, NATURE, DEBIT, SOLDE) VALUES (6, 1, 'Vol Local', 100, 70)")
        main.ToolStripButton7.PerformClick()
        f = App.Forms.Livre
        g = f.DataGridView1
        Assert.Equal(2, f.LivreBindingSource.Position)

        ' A new line: its balance follows the line before.
        f.BindingNavigatorAddNewItem.PerformClick()
        Assert.Equal(3, g.CurrentRow.Index)
        Type(g, 3, "DEBITDataGridViewTextBoxColumn", "30")
        Assert.Equal(100.0, g.Rows(3).Cells("SOLDEDataGridViewTextBoxColumn").Value)
        Type(g, 1, "CREDITDataGridViewTextBoxColumn", "50")
        Assert.Equal(-40.0, g.Rows(1).Cells("SOLDEDataGridViewTextBoxColumn").Value)
        Assert.Equal(4, g.Rows.Count)

        ' A flight's line is refused; an adjustment line goes after its confirmation only, with
        ' its nature still being typed; then the line marked after it goes, not the flight's.
        Using p As New Prompts(DialogResult.OK, DialogResult.No, DialogResult.Yes, DialogResult.Yes)
            g.CurrentCell = g.Rows(2).Cells(3)
            f.BindingNavigatorDeleteItem.PerformClick()
            Assert.Equal(4, f.LivreBindingSource.Count)
            Type(g, 0, "NATUREDataGridViewTextBoxColumn", "XXX", False)
            f.BindingNavigatorDeleteItem.PerformClick()
            Assert.Equal(4, f.LivreBindingSource.Count)
            f.BindingNavigatorDeleteItem.PerformClick()
            Assert.Equal("Versement", g.Rows(0).Cells("NATUREDataGridViewTextBoxColumn").Value)
            f.BindingNavigatorDeleteItem.PerformClick()
            Assert.Equal(2, f.LivreBindingSource.Count)
            Assert.Equal(4, p.Shown.Count)
            Assert.StartsWith("Ce n'est pas un mouvement", p.Shown(0))
        End Using
        ' A line's nature still being typed is saved on closing.
        Type(g, 1, "NATUREDataGridViewTextBoxColumn", "Cotisation", False)
        f.Close()
        Assert.Equal("60.0 90.0", Db.Exec("SELECT group_concat(SOLDE, ' ') FROM (SELECT SOLDE FROM Livre ORDER BY ID)"))
        Assert.Equal("Cotisation", Db.Exec("SELECT NATURE FROM Livre WHERE SOLDE = 90"))

        ' After a line with no balance, a new line starts from zero and counts both its amounts.
        Db.Exec("INSERT INTO Livre (NATURE) VALUES ('Note')")
        main.ToolStripButton7.PerformClick()
        f = App.Forms.Livre
        g = f.DataGridView1
        f.BindingNavigatorAddNewItem.PerformClick()
        Type(g, 3, "DEBITDataGridViewTextBoxColumn", "20")
        Type(g, 3, "CREDITDataGridViewTextBoxColumn", "5")
        Assert.Equal(15.0, g.Rows(3).Cells("SOLDEDataGridViewTextBoxColumn").Value)
        f.Close()
        main.Dispose()
    End Sub

    <Fact>
    Public Sub Pilot_first_use_edit_save_and_ask_on_closing()
        Dim main = App.OpenCdv()
        main.ToolStripButton10.PerformClick()
        Dim f = App.Forms.InfoPilote
        Assert.Equal(1L, Db.Exec("SELECT COUNT(*) FROM Pilote"))

        ' Typed into the boxes, leaving each as the user does (the binding takes the text on leaving).
        f.Nompilote.Focus()
        f.Nompilote.Text = "DUPONT"
        f.LBPrenom.Focus()
        f.LBPrenom.Text = "Jean"
        f.DateNaissance.Focus()
        f.DateNaissance.Value = New Date(1980, 3, 15)
        f.CBTypeLicence.Focus()
        f.CBTypeLicence.SelectedItem = "CPL"
        f.TextBox1.Focus()
        ' The field that still has the focus is saved too.
        f.TextBox1.Text = "FI ULM"
        f.EnregistrerToolStripButton.PerformClick()
        Assert.Equal("DUPONT Jean 1980-03-15 CPL FI ULM", Db.Exec("SELECT Nom || ' ' || Prenom || ' ' || date(DateNaissance) || ' ' || TypeLicence || ' ' || AutresQualifs FROM Pilote"))
        f.DateTimePicker5.Focus()
        f.DateTimePicker5.Value = New Date(2025, 6, 30)
        f.EnregistrerToolStripButton.PerformClick()
        Assert.Equal("2025-06-30", Db.Exec("SELECT date(QualifIFR) FROM Pilote"))

        ' Closing asks first: No stays, Yes closes.
        Using p As New Prompts(DialogResult.No, DialogResult.Yes)
            f.ToolStripButton1.PerformClick()
            Assert.False(f.IsDisposed)
            f.ToolStripButton1.PerformClick()
            Assert.True(f.IsDisposed)
        End Using
        Assert.Equal(1L, Db.Exec("SELECT COUNT(*) FROM Pilote"))

        ' Opened again, it shows the saved details.
        main.ToolStripButton10.PerformClick()
        f = App.Forms.InfoPilote
        Assert.Equal(New Date(1980, 3, 15), f.DateNaissance.Value)
        Assert.Equal("CPL", f.CBTypeLicence.Text)
        Using p As New Prompts(DialogResult.Yes)
            f.Close()
        End Using
        main.Dispose()
    End Sub

    <Fact>
    Public Sub CompletionComboBox_completes_typed_text()
        Using form As New Form(), c As New CompletionComboBox()
            c.Items.AddRange({"LFPG Roissy", "LFPO Orly"})
            form.Controls.Add(c)
            form.Show()
            c.Text = "lfpo"
            Assert.Equal("LFPO Orly", c.Text)
            Assert.Equal(" Orly", c.SelectedText)
            ' After Back, the text stays as typed.
            Send(c, &H100, Keys.Back)
            c.Text = "LFP"
            Assert.Equal("LFP", c.Text)
        End Using
    End Sub

End Class
