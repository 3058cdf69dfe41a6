Partial Public Class SaisieVol
    Inherits System.Windows.Forms.Form

    Private Sub ListeTypeVol()
        Dim drTypeDoc As DataRow
        Dim dtTypeDoc As New DataTable
        'on vide la Combo Vol
        CBNature.Items.Clear()
        'on charge la table
        Me.TypeVolTableAdapter.Fill(Me.Carnet_de_volDataSet.TypeVol)
        dtTypeDoc = Carnet_de_volDataSet.Tables("TypeVol")
        'boucle de remplissage de la CB Nature
        If Me.CBNature.Items.Count = 0 Then
            ' Rows are added in TypeVol table order, and selectnature's index depends on that
            ' order.
            For Each drTypeDoc In dtTypeDoc.Rows
                CBNature.Items.Add(drTypeDoc("Libelle"))
            Next
        End If
    End Sub

    Private Sub SaisieVol_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub SaisieVol_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Immat_LOVTableAdapter.Fill(Me.Carnet_de_volDataSet.Immat_LOV)
        Me.TypeVolTableAdapter.Fill(Me.Carnet_de_volDataSet.TypeVol)
        Me.Airport4TableAdapter.Fill(Me.Carnet_de_volDataSet.Airport4)
        Me.Airport3TableAdapter.Fill(Me.Carnet_de_volDataSet.Airport3)
        Me.ELEVETableAdapter.Fill(Me.Carnet_de_volDataSet.ELEVE)
        ' Reads the logbook line after the current one (monid + 1), on the current page of the
        ' current logbook. No row, or a row with no date, means the flight is new (recnew = 1).
        ' That decides whether MajLivre inserts or updates.
        Me.PagecdvTableAdapter.FillByPageLigne(Me.Carnet_de_volDataSet.Pagecdv, cdv.pagenum, cdv.monid + 1, cdv.nocarnet)
        If Me.Carnet_de_volDataSet.Pagecdv.Count = 0 Then
            recnew = 1
        Else
            If Me.Carnet_de_volDataSet.Pagecdv.Rows(0)("D_ATE") Is DBNull.Value Then
                recnew = 1
            Else
                recnew = 0
            End If
        End If
        Me.InstructeursTableAdapter.Fill(Me.Carnet_de_volDataSet.Instructeurs)
        Me.AvionTableAdapter.Fill(Me.Carnet_de_volDataSet.avion)
        Me.Airport2TableAdapter.Fill(Me.Carnet_de_volDataSet.Airport2)
        Me.Airport1TableAdapter.Fill(Me.Carnet_de_volDataSet.Airport1)
        Me.AvionTableAdapter.Fill(Me.Carnet_de_volDataSet.avion)
        ' mise en place des libellés dans la combo vol de la saisie de vol
        ListeTypeVol()
        'mise en place des libéllés dans le radio buttons
        mepimmat()
        'selection de l'immatriculation
        selectimmat()
        'selection des Airports
        selectadxcb()
        ' selection nature
        selectnature()
        'on cache et on initialise l'affichage des temps
        aff_time_false()
        'on répartit les temps 
        selecttemps()
        'on s'interesse à l'atterro
        selectatterro()
        'on charge les données de la table TempsVolTemp.
        load_temps()

        'on gére l'affichage lors du bouton arriere page
        ' si c'est le bouton arriere on vient ici avec 2 infos de la page précédente
        ' un lprec 14 
        '   un pprec 1 de plus que la page du cdv car on arrive à mon ID +2 (tenir pas compte du 1 de num rec) 
        If cdv.monid = 0 Then
            lprec = 14 'on se positionne sur la dernière ligne de la page arrière
            pprec = cdv.pagenum - 2 ' on se positionne sur la page d'avant
            ' Page 6 of a later logbook follows page 156 of the one before (complete_total).
            If pprec = 4 And cdv.nocarnet > 1 Then pprec = 156
        End If
        charge_tooltips()
        If DataGridView1.CurrentRow.Cells("OBSERVATIONSDataGridViewTextBoxColumn").Value IsNot DBNull.Value Then
            Dim chpobserv, nmleleve As String
            Dim pntelv As Int16
            chpobserv = DataGridView1.CurrentRow.Cells("OBSERVATIONSDataGridViewTextBoxColumn").Value
            ' InStr is 1-based and returns 0 when the marker is absent. The marker "Eleve : " is 8
            ' characters long, so the name starts at pntelv + 8. Example: for "Nav Eleve : X",
            ' pntelv is 5 and Mid from 13 gives "X". Everything up to the end of the text is taken
            ' as the name.
            pntelv = InStr(chpobserv, "Eleve : ")
            If pntelv Then
                nmleleve = Mid(chpobserv, pntelv + 8) 'on recupere le nom de l'élève
                CBEleve.Text = nmleleve
            End If
        End If
        razdatagv()
        ' When no landing count is set, the default is 0 landings for an instructor (I) and 1
        ' landing for any other role.
        If Mtatterro.Text = "" Then
            If TBFONCTION.Text = "I" Then
                Mtatterro.Text = 0
            Else
                Mtatterro.Text = 1
            End If
        End If
        'mise en mémoire de la date pour la création du LIVRE
        'dans la table LIVRE on prend la derniére date rentrée pour reporter les soldes
        'le réglement se faisant chronologiquement pas de risque d'erreur sur les soldes
        'la date entrée en mémoire sera celle créée pour le nouvel enregistrement dans la LIVRE
        'si le pilote rentre un vol qui n'est pas dans le livre en modifiant la date de sa propre initiative
        'qardé en mémoire dans la table LivreTemp la dernière date de vol pour chaque pagecdv de chaque carnet
        dte_vol = Datevol.Value
        Datevol.Select()
    End Sub

    Private Sub charge_tooltips()
        ' chargement des tooltips 
        ToolTip1.SetToolTip(cbinstructeur, "Nom de l'instructeur")
    End Sub

    ''' <summary>
    ''' Writes the flight's debit into the Livre ledger at line monid + 1, using the balance of the
    ''' ledger line before the flight's (GetSolde). Example: a previous balance of 1500.00 and a
    ''' cost of 120.50 give a new SOLDE of 1379.50. Format rounds the result to two decimals before
    ''' it is converted back to Double. An empty or non-numeric MTCout.Text throws when it is
    ''' converted. When an edited flight's balance changes, the later lines move by as much.
    ''' </summary>
    Private Sub MajLivre()
        Dim ligliv As Carnet_de_volDataSet.LivreRow
        Dim solden, montant, nwsolde As Double
        Dim rslt As Int16
        Dim ch_rslt As String
        If recnew = 1 Then
            ' c'est un vol nouveau on l'insert
            ch_rslt = LivreTableAdapter1.GetSolde(cdv.pagenum, cdv.monid, cdv.nocarnet)
            solden = ch_rslt
            nwsolde = Format(solden - MTCout.Text, "0000000.00")
            rslt = Me.LivreTableAdapter1.Insert(CInt(cdv.pagenum), CInt(cdv.monid + 1), Datevol.Text, TextBox2.Text, MTCout.Text, "", nwsolde, "", False, DataGridView1.CurrentRow.Cells("NMRCARNETDataGridViewTextBoxColumn").Value)
        Else
            ' le monid du vol modifié est anterieur à la fin du livre
            ' solden donne le solde encore avant le vol
            ' montant est le débit du vol
            ' nwsolde donne la somme à faire en solde pour le vol CREDIT - DEBIT
            ch_rslt = LivreTableAdapter1.GetSolde(cdv.pagenum, cdv.monid, cdv.nocarnet)
            solden = ch_rslt
            nwsolde = Format(solden - MTCout.Text, "0000000.00") 'on soustrait le montant du vol 
            ' on met lma table livre à jour à partir du monid de la ligne actuelle du cdv
            ' il faut modifier le solde de la ligne du débit du vol
            ligliv = LivreTableAdapter1.GetDataByPagLigne(cdv.pagenum, cdv.monid + 1, cdv.nocarnet).Rows(0)
            Dim ecart As Double = nwsolde - ligliv.SOLDE
            ligliv.DEBIT = MTCout.Text
            ligliv.D_ATE = Datevol.Text
            ligliv.SOLDE = nwsolde
            rslt = Me.LivreTableAdapter1.Update(ligliv)
            ' The balances of the later lines move by as much as this one.
            LivreTableAdapter1.Fill(Me.Carnet_de_volDataSet.Livre)
            For Each suivante As Carnet_de_volDataSet.LivreRow In Me.Carnet_de_volDataSet.Livre.Select("ID > " & ligliv.ID)
                If Not suivante.IsSOLDENull Then suivante.SOLDE += ecart
            Next
            LivreTableAdapter1.Update(Me.Carnet_de_volDataSet.Livre)
        End If
    End Sub

    ''' <summary>
    ''' The first nine Immat_LOV rows fill RBImmat1 to RBImmat9 in row order, and any extra rows go
    ''' into CBImmat. Example: with 12 rows, the buttons get rows 0 to 8 and the combo gets rows 9
    ''' to 11. With nine rows or fewer, the combo and its label stay hidden.
    ''' </summary>
    Private Sub mepimmat()
        'mise en place des 9 immats des avions en radio button
        Dim limit, i As Integer
        limit = Carnet_de_volDataSet.Immat_LOV.Rows.Count
        i = 0
        If i < limit Then
            RBImmat1.Text = Carnet_de_volDataSet.Immat_LOV.Rows(i).Item("MATRICULE").ToString
            RBImmat1.Visible = True
            i = i + 1
        End If
        If i < limit Then
            RBImmat2.Text = Carnet_de_volDataSet.Immat_LOV.Rows(i).Item("MATRICULE").ToString
            RBImmat2.Visible = True
            i = i + 1
        End If
        If i < limit Then
            RBImmat3.Text = Carnet_de_volDataSet.Immat_LOV.Rows(i).Item("MATRICULE").ToString
            RBImmat3.Visible = True
            i = i + 1
        End If
        If i < limit Then
            RBImmat4.Text = Carnet_de_volDataSet.Immat_LOV.Rows(i).Item("MATRICULE").ToString
            RBImmat4.Visible = True
            i = i + 1
        End If
        If i < limit Then
            RBImmat5.Text = Carnet_de_volDataSet.Immat_LOV.Rows(i).Item("MATRICULE").ToString
            RBImmat5.Visible = True
            i = i + 1
        End If
        If i < limit Then
            RBImmat6.Text = Carnet_de_volDataSet.Immat_LOV.Rows(i).Item("MATRICULE").ToString
            RBImmat6.Visible = True
            i = i + 1
        End If
        If i < limit Then
            RBImmat7.Text = Carnet_de_volDataSet.Immat_LOV.Rows(i).Item("MATRICULE").ToString
            RBImmat7.Visible = True
            i = i + 1
        End If
        If i < limit Then
            RBImmat8.Text = Carnet_de_volDataSet.Immat_LOV.Rows(i).Item("MATRICULE").ToString
            RBImmat8.Visible = True
            i = i + 1
        End If
        If i < limit Then
            RBImmat9.Text = Carnet_de_volDataSet.Immat_LOV.Rows(i).Item("MATRICULE").ToString
            RBImmat9.Visible = True
            i = i + 1
        End If
        If i >= limit Then
            Lb_autreimmat.Visible = False
            CBImmat.Visible = False
        Else
            Lb_autreimmat.Visible = True
            CBImmat.Visible = True
            Dim j As Integer = i
            While j <= (limit - 1)
                CBImmat.Items.Add(Carnet_de_volDataSet.Immat_LOV.Rows(j).Item("MATRICULE").ToString)
                j = j + 1
            End While
        End If
    End Sub

    Private Sub selectimmat()
        'on positionne la radio button sur l'immat du vol présent
        If lbimmat.Text IsNot Nothing Then
            ' Each case is tried in order and the first button whose text equals the registration
            ' is checked. A registration that matches no button is written into the combo's text,
            ' whether or not it is one of the combo's items.
            Select Case lbimmat.Text
                Case RBImmat1.Text
                    RBImmat1.Checked = True
                Case RBImmat2.Text
                    RBImmat2.Checked = True
                Case RBImmat3.Text
                    RBImmat3.Checked = True
                Case RBImmat4.Text
                    RBImmat4.Checked = True
                Case RBImmat5.Text
                    RBImmat5.Checked = True
                Case RBImmat6.Text
                    RBImmat6.Checked = True
                Case RBImmat7.Text
                    RBImmat7.Checked = True
                Case RBImmat8.Text
                    RBImmat8.Checked = True
                Case RBImmat9.Text
                    RBImmat9.Checked = True
                Case Else
                    CBImmat.Text = lbimmat.Text
            End Select
        End If

    End Sub

    Private Sub selectnature()
        'on sélectionne la nature de l'opération
        Dim drnature As DataRow
        Dim noper As String
        If DataGridView1.CurrentRow.Cells("TYPEATTDataGridViewTextBoxColumn").Value IsNot DBNull.Value AndAlso DataGridView1.CurrentRow.Cells("TYPEATTDataGridViewTextBoxColumn").Value <> "" Then
            'on contrôle si la nature a un K à la fin que l'on retire
            If Len(DataGridView1.CurrentRow.Cells("TYPEATTDataGridViewTextBoxColumn").Value) > 3 Then
                noper = Mid(DataGridView1.CurrentRow.Cells("TYPEATTDataGridViewTextBoxColumn").Value.ToString, 1, Len(DataGridView1.CurrentRow.Cells("TYPEATTDataGridViewTextBoxColumn").Value.ToString) - 3)
            Else
                noper = DataGridView1.CurrentRow.Cells("TYPEATTDataGridViewTextBoxColumn").Value
            End If
            ' Rows(0) throws if TypeVol has no row for this code.
            drnature = TypeVolTableAdapter.GetDataByCode(noper).Rows(0)
            lbnature.Text = drnature("Nature").ToString
            ' The remaining code must be numeric and 1-based, and it must follow TypeVol's row
            ' order, because ListeTypeVol adds the items in that order. Code 1 selects item 0.
            CBNature.SelectedIndex = (CInt(noper) - 1)
            champnature = lbnature.Text
        End If
    End Sub

    Private Sub selecttemps()
        ' on sélectionne les temps dans le datagridview lui-meme et non pas dans la tempstemp
        Dim solo As Boolean = True
        CoutDC.Visible = False
        Coutsolo.Visible = True
        ' An empty role is treated as CB.
        If TBFONCTION.Text = "" Then TBFONCTION.Text = "CB"
        Select Case RadioButton1.Checked
            Case True
                Select Case TBFONCTION.Text
                    Case "PE"
                        RadioButton4.Checked = True
                        TimeJourDC.Visible = True
                        TimeNuitDC.Visible = True
                        CoutDC.Visible = True
                        Coutsolo.Visible = False
                    Case "CB"
                        RadioButton3.Checked = True
                        TimeJourCB.Visible = True
                        TimeNuitCB.Visible = True
                        CoutDC.Visible = False
                        Coutsolo.Visible = True
                    Case "I"
                        RadioButton6.Checked = True
                End Select
            Case False
                Select Case TBFONCTION.Text
                    Case "CB"
                        RadioButton3.Checked = True
                        TimeJourMCB.Visible = True
                        TimeNuitMCB.Visible = True
                    Case "EQ"
                        RadioButton7.Checked = True
                        TimeJourEQ.Visible = True
                        TimeNuitEQ.Visible = True
                    Case "CP"
                        RadioButton5.Checked = True
                        TimeJourCP.Visible = True
                        TimeNuitCP.Visible = True
                    Case "PE"
                        RadioButton4.Checked = True
                        TimeJourMDC.Visible = True
                        TimeNuitMDC.Visible = True
                    Case "I"
                        RadioButton6.Checked = True
                End Select
        End Select
    End Sub
End Class
