' Drives the logbook window: it moves between pages identified by a logbook number (nocarnet) and
' an even page number (pagenum) running from 6 to 156, reloads that page's grid and totals, and
' adds up flight times held as text. Every navigation handler follows the same order: it sets
' nocarnet and pagenum, calls Maj_Page, then writes both values back into CBCarnet and CBPage.
' Maj_Page fills Totalcdv and Totalreport, rewrites their decimal values as "Hh MM" text, and sums
' the pilot columns through calcul_temps_total_pilote, which chains calls to calcul_tps_carsep.
' The flag vpremierefois is True while a list is being refilled, so that CBPage does not treat the
' refill as a page choice.
Partial Public Class cdv
    Inherits System.Windows.Forms.Form

    Private Sub FormMain_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim retval As MsgBoxResult
        retval = MessageBox.Show("Etes Vous Sûr de Vouloir Fermer le Carnet de Vol ?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2, MessageBoxOptions.DefaultDesktopOnly, False)
        If retval = MsgBoxResult.Yes Then
        Else
            ' Any answer other than Yes cancels the close, so the window stays open.
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Splits both times on carsep into hours and minutes, adds or subtracts each part separately,
    ''' then normalises the minutes and writes the text back into total; a result in the "h" format
    ''' ends with "m".
    ''' </summary>
    Private Sub calcul_tps_carsep(ByRef total As String, ByVal valtps1 As String, ByVal valtps2 As String, ByVal carsep As String, Optional ByVal Signe As Char = "+"c)
        ' Routine commune de calcul de temps sous le format d'affichage hh.mm ou hhhmm
        ' Retourne le résultat total
        ' valtps1 et valtps2 sont des chaines de caractères qui représentent les temps avec un séparateur  
        ' carsep est le caractère de séparation : "." ou "h"
        ' Le signe "+" permet d'additionner . "-" permet la soustraction de valtps2 par valtps1

        Dim valeur() As String
        Dim valeur2() As String
        Dim valh As Integer
        Dim valm As Integer
        Dim valhr As Integer
        Dim valmr As Integer
        Dim mystr1 As String = ""
        Dim mystr2 As String

        ' A bare "0" has no separator, and Split would then return only one part, so it is
        ' replaced by a zero time in the matching format.
        If valtps2 = "0" And carsep = "." Then valtps2 = "0.00"
        If valtps2 = "0" And carsep = "h" Then valtps2 = "0h 00m"
        If valtps1 = "0" And carsep = "." Then valtps1 = "0.00"
        If valtps1 = "0" And carsep = "h" Then valtps1 = "0h 00m"
        If carsep = "." Then
            ' "Fixed" always gives two decimals, so "1.5" becomes "1.50" and is read as 50
            ' minutes, not 5.
            mystr2 = Format(CDbl(valtps2), "Fixed")
        Else
            mystr2 = valtps2
        End If
        If valtps1 <> "" Then
            If carsep = "." Then
                mystr1 = Format(CDbl(valtps1), "Fixed")
            Else
                mystr1 = valtps1
            End If
        End If
        If carsep = "h" Then
            ' Removing "m" lets an earlier result such as "4h 15m" be passed back in; Split on "h"
            ' then gives " 15", which Val reads as 15.
            mystr2 = Replace(mystr2, "m", "")
            If mystr1 <> "" Then mystr1 = Replace(mystr1, "m", "")
        End If

        '  Calculs
        If CStr(Signe) = "+" Then
            valeur = Split(mystr2, carsep)
            valh = valh + Val(valeur(0))
            ' A one-digit minute part is read as tens, so "1h5" counts as 50 minutes.
            If valeur(1).Length = 1 Then
                valm = valm + (Val(valeur(1)) * 10)
            Else
                valm = valm + Val(valeur(1))
            End If

            If mystr1 <> "" Then
                valeur2 = Split(mystr1, carsep)
                valh = valh + Val(valeur2(0))
                If valeur2(1).Length = 1 Then
                    valm = valm + (valeur2(1) * 10)
                Else
                    valm = valm + valeur2(1)
                End If
            End If
            ' Example: "1h 45" + "2h 30" gives valh=3 and valm=75, hence 4 hours and 15 minutes.
            If valm > 59 Then
                valhr = valh + (valm \ 60)
                valmr = valm Mod 60
            Else
                valhr = valh
                valmr = valm
            End If
        Else ' Soustraction d'où signe =  "-"
            ' When valtps1 is exactly "0.00" or "0h00", nothing is computed and the total comes
            ' out as zero.
            If valtps1 <> "0.00" And valtps1 <> "0h00" Then
                valeur = Split(mystr2, carsep)
                valh = valh + Val(valeur(0))
                If valeur(1).Length = 1 Then
                    valm = valm + (Val(valeur(1)) * 10)
                Else
                    valm = valm + Val(valeur(1))
                End If

                If mystr1 <> "" Then
                    valeur2 = Split(mystr1, carsep)
                    valh = valh - Val(valeur2(0))
                    If valeur2(1).Length = 1 Then
                        valm = valm - (valeur2(1) * 10)
                    Else
                        valm = valm - valeur2(1)
                    End If
                End If
                ' Each minute part is 0 to 59, so one borrowed hour is enough: "3h 10" - "1h 40"
                ' gives valh=2, valm=-30, hence 1h 30.
                If valm < 0 Then
                    valhr = valh - 1
                    valmr = 60 + valm
                Else
                    valhr = valh
                    valmr = valm
                End If
            End If
        End If

        If carsep = "h" Then
            ' Minutes are padded to two digits, so 4 hours 5 minutes becomes "4h 05m", or "4.05"
            ' in the "." format.
            If valmr < 10 Then total = valhr & "h 0" & valmr & "m" Else total = valhr & "h " & valmr & "m"
        Else
            If valmr < 10 Then total = valhr & ".0" & valmr Else total = valhr & "." & valmr
        End If
    End Sub

    ''' <summary>
    ''' Starts at zero and adds each pilot-time column of the row in turn. Total is passed ByVal as
    ''' the first time before it is overwritten ByRef, so each step adds one column to the running
    ''' sum. Each column must be "0" or contain "h", so that Split yields a minute part.
    ''' </summary>
    Private Function calcul_temps_total_pilote(dtr As DataRow) As String
        ' Routine de calcul du total pilote à partir d'une DataRow
        ' Fonctionne avec la structure de la table Total
        ' Retourne le résultat sous une chaine de caractères
        Dim Total As String
        Total = ""

        ' total pilote
        calcul_tps_carsep(Total, "0h 00", dtr("SEQJtxt").ToString, "h")
        calcul_tps_carsep(Total, Total, dtr("SEQNtxt").ToString, "h")
        calcul_tps_carsep(Total, Total, dtr("SJDCtxt").ToString, "h")
        calcul_tps_carsep(Total, Total, dtr("SJSOLOtxt").ToString, "h")
        calcul_tps_carsep(Total, Total, dtr("SNDCtxt").ToString, "h")
        calcul_tps_carsep(Total, Total, dtr("SNSOLOtxt").ToString, "h")
        calcul_tps_carsep(Total, Total, dtr("SMJDCtxt").ToString, "h")
        calcul_tps_carsep(Total, Total, dtr("SMJCBtxt").ToString, "h")
        calcul_tps_carsep(Total, Total, dtr("SMJCPtxt").ToString, "h")
        calcul_tps_carsep(Total, Total, dtr("SMNDCtxt").ToString, "h")
        calcul_tps_carsep(Total, Total, dtr("SMNCBtxt").ToString, "h")
        calcul_tps_carsep(Total, Total, dtr("SMNCPtxt").ToString, "h")
        calcul_tps_carsep(Total, Total, dtr("SINSDCtxt").ToString, "h")
        calcul_tps_carsep(Total, Total, dtr("SINSSOLOtxt").ToString, "h")
        calcul_tps_carsep(Total, Total, dtr("SSIMUtxt").ToString, "h")

        Return Total
    End Function

    ''' <summary>
    ''' Reloads the current page and its totals, then shows the grand total of pilot hours in
    ''' Label38.
    ''' </summary>
    Private Sub Maj_Page()

        Dim nbrow As Integer
        Dim totalcdv As String

        ' The window is kept on top while the refresh runs and released at the end.
        TopMost = True
        PagecdvTableAdapter.FillBypage(Me.Carnet_de_volDataSet.Pagecdv, pagenum, nocarnet)

        ' The highest line number of the page sets how far fperf sums within it.
        nbrow = PagecdvTableAdapter.GetMaxLigne(nocarnet, pagenum, nocarnet, pagenum)
        ' A page whose current row has no date gets empty totals from FillByRien.
        If Not (DataGridView15.CurrentRow.Cells("D_ATE").Value.Equals(DBNull.Value)) Then
            TotalcdvTableAdapter.fperf(Me.Carnet_de_volDataSet.Totalcdv, nocarnet, pagenum, nbrow)
            Dim i As Integer
            Dim Val_Cell As String
            For i = 0 To Me.Carnet_de_volDataSet.Totalcdv.Columns.Count - 1
                Val_Cell = Carnet_de_volDataSet.Totalcdv.Rows(0).Item(i).ToString
                ' The last two characters are taken as minutes and everything before the separator
                ' as hours: "12.30" has length 5 and becomes "12" & "h " & "30" = "12h 30".
                If InStr(Val_Cell, ".") <> 0 Or InStr(Val_Cell, ",") <> 0 Then   'Conversion ENT.DEC3Dig en ENThDEC3Dig
                    Carnet_de_volDataSet.Totalcdv.Rows(0).Item(i) = Mid(Val_Cell, 1, Val_Cell.Length - 3) & "h " & Mid(Val_Cell, Val_Cell.Length - 1, 100)
                End If
            Next
        Else
            TotalcdvTableAdapter.FillByRien(Me.Carnet_de_volDataSet.Totalcdv, pagenum, nocarnet, nocarnet)
        End If

        ' Past the first page, the amounts carried forward are the totals up to the previous page,
        ' two numbers back.
        If pagenum > 6 Then
            TotalreportTableAdapter.fperf(Me.Carnet_de_volDataSet.Totalreport, nocarnet, pagenum - 2)
            Dim i As Integer
            Dim Val_Cell As String
            For i = 0 To Me.Carnet_de_volDataSet.Totalreport.Columns.Count - 1
                Val_Cell = Carnet_de_volDataSet.Totalreport.Rows(0).Item(i).ToString
                If InStr(Val_Cell, ".") <> 0 Or InStr(Val_Cell, ",") <> 0 Then   'Conversion ENT.DEC3Dig en ENThDEC3Dig
                    Carnet_de_volDataSet.Totalreport.Rows(0).Item(i) = Mid(Val_Cell, 1, Val_Cell.Length - 3) & "h " & Mid(Val_Cell, Val_Cell.Length - 1, 100)
                End If
            Next
        Else
            ' On page 6, Totalreport is refilled only when the first line holds a date; otherwise
            ' it keeps its previous contents.
            If Not (DataGridView15.Rows(0).Cells("D_ATE").Value.Equals(DBNull.Value)) Then
                ' On the first spread of logbook 1 there is nothing to carry forward: blank totals,
                ' taken from the lines before page 8 as ExporterCarnet does (none lie before page 6).
                If nocarnet = 1 Then
                    TotalreportTableAdapter.FillByRien(Me.Carnet_de_volDataSet.Totalreport, pagenum + 2, nocarnet, nocarnet)
                Else
                    ' Later logbooks carry forward the totals up to page 156, the last page of the
                    ' previous logbook.
                    TotalreportTableAdapter.fperf(Me.Carnet_de_volDataSet.Totalreport, nocarnet - 1, 156)
                    Dim i As Integer
                    Dim Val_Cell As String
                    For i = 0 To Me.Carnet_de_volDataSet.Totalreport.Columns.Count - 1
                        Val_Cell = Carnet_de_volDataSet.Totalreport.Rows(0).Item(i).ToString
                        If InStr(Val_Cell, ".") <> 0 Or InStr(Val_Cell, ",") <> 0 Then   'Conversion ENT.DEC3Dig en ENThDEC3Dig
                            Carnet_de_volDataSet.Totalreport.Rows(0).Item(i) = Mid(Val_Cell, 1, Val_Cell.Length - 3) & "h " & Mid(Val_Cell, Val_Cell.Length - 1, 100)
                        End If
                    Next
                End If
            End If
        End If

        If Not (DataGridView15.Rows(0).Cells("D_ATE").Value.Equals(DBNull.Value)) Then
            totalcdv = calcul_temps_total_pilote(Me.Carnet_de_volDataSet.Totalcdv.Rows(0))
        Else
            ' With no dated line the total is zero, written in a form that the parsing below still
            ' accepts.
            totalcdv = "0h 00"
        End If

        ' Hours are the digits before "h" and minutes the two characters before the last one: "12h
        ' 30m" gives 12 and "30", while "0h 00" gives 0 and " 0".
        TotalHeures = CInt(Mid(totalcdv, 1, InStr(totalcdv, "h") - 1))
        TotalMinutes = CInt(Mid(totalcdv, totalcdv.Length - 2, 2))
        Me.Label38.Text = "Total général des heures de vol comme pilote :" & vbCr & Me.TotalHeures & " heures " & CInt(TotalMinutes.ToString).ToString("00") & " minutes "

        TopMost = False
    End Sub

    Private Sub cdv_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' The flag is cleared before the refresh, so the activation caused by Show and Focus does
        ' not run it again.
        If vcallback = 1 Then
            vcallback = 0
            Maj_Page()
            Me.Show()
            Me.Focus()
        End If
    End Sub

    Private Sub cdv_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The title shows Major, MajorRevision, Minor and MinorRevision, in that order.
        Me.Text = "CARNET BLEU - Version " & My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.MajorRevision.ToString & "." & My.Application.Info.Version.Minor.ToString & "." & My.Application.Info.Version.MinorRevision.ToString

        Me.CarnetListeTableAdapter.Fill(Me.Carnet_de_volDataSet.CarnetListe)
        Me.AvionTableAdapter.Fill(Me.Carnet_de_volDataSet.avion)
        ' Opens on the last page of the newest logbook; an empty store falls back to page 6 of
        ' logbook 1.
        carnetmax = PagecdvTableAdapter.GetMaxCarnet()
        pagemax = PagecdvTableAdapter.getmaxpage(carnetmax)
        If pagemax.Equals(DBNull.Value) Or pagemax = 0 Then pagemax = 6
        pagenum = pagemax
        If carnetmax.Equals(DBNull.Value) Or carnetmax = 0 Then carnetmax = 1
        nocarnet = carnetmax
        ' nocarnet must be set before the page list and the page are loaded, because both are
        ' queried by it.
        Me.PageListeTableAdapter.Fill(Me.Carnet_de_volDataSet.PageListe, nocarnet)
        Maj_Page()
        CBCarnet.Text = nocarnet
        CBPage.Text = pagenum
        vpremierefois = False
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Going back from page 6 moves to page 156 of the previous logbook; on page 6 of logbook 1
        ' nothing changes.
        If nocarnet > 1 And pagenum = 6 Then
            pagenum = 156
            nocarnet = nocarnet - 1
            Maj_Page()
        Else
            If pagenum > 6 Then
                pagenum = pagenum - 2
                Maj_Page()
            End If
        End If
        CBCarnet.Text = nocarnet
        CBPage.Text = pagenum
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim plus As Boolean
        Dim maxcarnet As Short = PagecdvTableAdapter.GetMaxCarnet()
        If (DataGridView15.Rows(13).Cells("D_ATE").Value Is DBNull.Value) And DataGridView15.Rows(13).Cells("CLOTUREDataGridViewCheckBoxColumn").Value = False Then
            plus = 0
        Else
            plus = 1
        End If
        If plus Then
            ' Reaching page 156 of the newest logbook is the only case that offers to create a new
            ' logbook.
            If pagenum = 156 And DataGridView15.Rows(13).Cells("NMRCARNETDataGridViewTextBoxColumn6").Value = maxcarnet Then
                Dim retval As MsgBoxResult = MessageBox.Show("Fin de Carnet" & vbLf & "Voulez-vous Ouvrir un Nouveau Carnet ?", "Fin de Carnet", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2)
                If retval = MsgBoxResult.Yes Then
                    Dim vcarnet As Short
                    vcarnet = nocarnet + 1
                    PagecdvTableAdapter.InsertNewCarnet()
                    PagecdvTableAdapter.UpdateNewcarnetQuery(vcarnet)
                    ' Pending grid edits are committed and saved before the view moves to the new
                    ' logbook.
                    Me.Validate()
                    PagecdvBindingSource.EndEdit()
                    PagecdvTableAdapter.Update(Carnet_de_volDataSet.Pagecdv)
                    MsgBox("Carnet " & vcarnet.ToString & " créé", vbInformation)
                    nocarnet = vcarnet
                    carnetmax = vcarnet
                    pagenum = 6
                    Maj_Page()
                    ' Refilling CarnetListe runs with vpremierefois True, so the refill is not
                    ' taken as a user choice.
                    vpremierefois = True
                    Me.CarnetListeTableAdapter.Fill(Me.Carnet_de_volDataSet.CarnetListe)
                    vpremierefois = False
                    CBCarnet.Text = nocarnet
                End If
            Else
                If pagenum = 156 Then
                    nocarnet = nocarnet + 1
                    pagenum = 6
                Else
                    pagenum = pagenum + 2
                End If
                Maj_Page()
            End If
        Else
            ' Page 156 continues on page 6 of the next logbook, where there is one.
            If pagenum = 156 And nocarnet < maxcarnet Then
                nocarnet = nocarnet + 1
                pagenum = 6
            Else
                ' On an unfinished page, moving forward stops at the highest page stored for the
                ' newest logbook.
                If pagenum < PagecdvTableAdapter.getmaxpage(carnetmax) Then pagenum = pagenum + 2
            End If
            Maj_Page()
        End If
        ' The page list is refilled for the logbook now shown, under the same guard.
        vpremierefois = True
        Me.PageListeTableAdapter.Fill(Me.Carnet_de_volDataSet.PageListe, nocarnet)
        vpremierefois = False
        CBCarnet.Text = nocarnet
        CBPage.Text = pagenum
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Button4 does the same as Button1, stepping back.
        Button1_Click(sender, e)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Button3 does the same as Button2, stepping forward.
        Button2_Click(sender, e)
    End Sub

    Private Sub CBPage_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBPage.SelectedIndexChanged
        ' Refilling the page list reselects its first page: while vpremierefois is True the
        ' selection is not taken as the page to show.
        If Len(CBPage.Text) <> 0 And vpremierefois = False Then
            ' The selected text is converted to the page number that Maj_Page loads.
            pagenum = CBPage.Text
            If vpremierefois = False Then
                Maj_Page()
            End If
        End If
    End Sub

End Class
