' Checks and stores hours.minutes times typed into ten text boxes, each tied to a pair of columns
' in the current row of DataGridView1: one holds the raw value, such as "1.30", and one holds
' display text, such as "1h 30m". Each Leave handler tidies the typed text, hands it to ctrl_temps
' to validate it and build the display text, and then writes the cells. All handlers share the
' temps_total field: each passes the cell's previous value to calcul_tps_carsep with "-" and the
' new value with "+", then shows temps_total in MaskedTextBox2. A value that ends as "0.00"
' empties both cells instead of storing a zero.
Partial Public Class SaisieVol
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks a hours.minutes string and builds its "Xh YYm" text in chtxt. A value that fails a
    ''' check is shown in a message box and replaced by "0.00", which the callers take as no time.
    ''' An empty chaine leaves chtxt as it was.
    ''' </summary>
    Private Sub ctrl_temps(ByRef chaine As String, ByRef chtxt As String) 'Contrôle de formatage des cellules
        Dim valeur As String
        Dim Pos As Integer

        ' The checks run only on non-empty text, and each failure writes "0.00" back through the
        ' ByRef chaine, so the caller sees the reset value.
        If chaine <> "" Then
            ' Text that is not numeric at all, such as "1h30", falls to the Else branch and is
            ' reset.
            If IsNumeric(chaine) Then
                ' A negative value is reported and becomes "0.00".
                If CDec(chaine) < 0 Then MsgBox("Valeur négative interdite", MsgBoxStyle.Critical) : chaine = "0.00"
                ' InStr is 1-based and returns 0 when there is no dot; after a negative reset it
                ' finds the dot of "0.00".
                Pos = InStr(chaine, ".")
                ' Strings shorter than three characters, such as "12" or "1.", skip the minute
                ' checks.
                If chaine.Length >= 3 Then
                    ' With no dot, Pos is 0 and Mid from position 1 returns the whole string, so
                    ' an undotted "123" counts as three minute digits and is rejected.
                    valeur = Mid(chaine, Pos + 1)
                    ' More than two minute digits are refused, for example "1.234".
                    If valeur.Length > 2 Then
                        MsgBox("Le temps doit être saisi au format heure.minutes", MsgBoxStyle.Critical)
                        chaine = "0.00"
                    ElseIf valeur.Length > 0 Then
                        ' Two digits are read as a minute count, so "1.75" gives 75 and is
                        ' rejected while "1.45" passes.
                        If CInt(valeur) >= 60 Then MsgBox("Le temps doit être saisi au format heure.minutes", MsgBoxStyle.Critical) : chaine = "0.00"
                    End If
                End If
            Else
                MsgBox("Le temps doit être saisi au format heure.minutes", MsgBoxStyle.Critical)
                chaine = "0.00"
            End If
        End If

        ' After a failed check this builds the text of "0.00".
        If chaine <> "" Then
            'Création champ texte
            Pos = InStr(chaine, ".")
            valeur = Mid(chaine, Pos + 1)
            ' Replace turns the dot into the hour marker, so "1.30" becomes "1h 30".
            chtxt = Replace(chaine, ".", "h ")
            ' A single minute digit is read as tens: "2.5" becomes "2h 5" and then "2h 50", while
            ' "00" and other two-digit minutes are left alone.
            If valeur <> "00" And (valeur.Length Mod 2) <> 0 Then chtxt = chtxt + "0"

            ' The suffix is added to every non-empty value, giving for example "1h 30m".
            chtxt = chtxt + "m"

        End If

    End Sub
    ''' <summary>
    ''' Runs when focus leaves TimeJourCB and follows the shared sequence: read the old value,
    ''' normalise the text, validate it, write the two JSOLO cells, then update the running total.
    ''' </summary>
    Private Sub TimeJourCB_Leave(sender As Object, e As EventArgs) Handles TimeJourCB.Leave 'Contrôle des valeurs saisies
        Dim value1 As String 'Pour récupérer la valeur en minutes contenue dans le dataGridView
        Dim value3 As String 'Pour recupérer les minutes
        Dim Pos As Integer 'Indique la position du marqueur "."
        Dim Ch_txt_TPS As String = ""

        ' The old raw value is read before anything is written so it can be passed with "-" below;
        ' a DBNull cell gives "" here, which becomes "0.00".
        value1 = DataGridView1.CurrentRow.Cells("JSOLODataGridViewTextBoxColumn").Value.ToString
        If value1 = "" Then value1 = "0.00"

        ' A lone "0" or an empty box counts as no time, and turning it into "0.00" sends it down
        ' the clearing branch below.
        If TimeJourCB.Text = "0" Or TimeJourCB.Text = "" Then TimeJourCB.Text = "0.00"

        Pos = InStr(TimeJourCB.Text, ".")
        ' One leading zero is dropped when at least two digits precede the dot, so "05.30" becomes
        ' "5.30" and Pos moves from 3 to 2; "0.30" keeps its zero because its dot is at position
        ' 2, and "00.00" ends as "0.00".
        If Pos > 2 And Mid(TimeJourCB.Text, 1, 1) = "0" Then
            TimeJourCB.Text = Mid(TimeJourCB.Text, 2)
            Pos = Pos - 1
        End If

        ' Whole hours get ".00" appended, so "7" becomes "7.00" and the dot is found again at
        ' position 2.
        If Pos = 0 Then
            TimeJourCB.Text += ".00" 'Si aucune valeur en minutes, on les inscrite automatiquement
            Pos = InStr(TimeJourCB.Text, ".")
        End If

        value3 = Mid(TimeJourCB.Text, Pos + 1)
        ' One minute digit is padded as tens before validation, so "1.5" becomes "1.50" and "1.7"
        ' becomes "1.70", which ctrl_temps then rejects as 70 minutes; "0.0" becomes "0.00".
        If value3 <> "00" And (value3.Length Mod 2) <> 0 Then TimeJourCB.Text += "0"

        ' Text is a property passed ByRef, so VB copies the value back after the call and a
        ' rejected entry leaves the box showing "0.00".
        ctrl_temps(TimeJourCB.Text, Ch_txt_TPS)
        ' Any value that ends as "0.00", whether typed, built from "0" or "", or reset by a failed
        ' check, takes the Else branch.
        If TimeJourCB.Text <> "0.00" Then
            DataGridView1.CurrentRow.Cells("JSOLOtxtDataGridViewTextBoxColumn").Value = Ch_txt_TPS
            DataGridView1.CurrentRow.Cells("JSOLODataGridViewTextBoxColumn").Value = TimeJourCB.Text

            ' The old value goes to calcul_tps_carsep with "-" before the new one goes with "+",
            ' both on temps_total; leaving the box unchanged passes the same value with both
            ' signs.
            calcul_tps_carsep(temps_total, temps_total, value1, ".", "-"c)
            calcul_tps_carsep(temps_total, temps_total, TimeJourCB.Text, ".", "+"c)
            MaskedTextBox2.Text = temps_total
        Else
            ' Both cells are cleared, the raw one to DBNull rather than "0.00", and only the old
            ' value is passed with "-".
            DataGridView1.CurrentRow.Cells("JSOLOtxtDataGridViewTextBoxColumn").Value = ""
            DataGridView1.CurrentRow.Cells("JSOLODataGridViewTextBoxColumn").Value = DBNull.Value
            calcul_tps_carsep(temps_total, temps_total, value1, ".", "-"c)
            MaskedTextBox2.Text = temps_total

        End If


    End Sub
    ''' <summary>
    ''' Same sequence as TimeJourCB_Leave, applied to TimeNuitCB and the NSOLO columns.
    ''' </summary>
    Private Sub TimeNuitCB_Leave(sender As Object, e As EventArgs) Handles TimeNuitCB.Leave 'Contrôle des valeurs saisies
        Dim value1 As String 'Pour récupérer la valeur en minutes contenue dans le dataGridView
        Dim value3 As String 'Pour recupérer les minutes
        Dim Pos As Integer 'Indique la position du marqueur "."
        Dim Ch_txt_TPS As String = ""

        ' A value already stored in NSOLO, say "2.15", is what gets passed with "-" below when the
        ' box is left.
        value1 = DataGridView1.CurrentRow.Cells("NSOLODataGridViewTextBoxColumn").Value.ToString
        If value1 = "" Then value1 = "0.00"

        If TimeNuitCB.Text = "0" Or TimeNuitCB.Text = "" Then TimeNuitCB.Text = "0.00"

        Pos = InStr(TimeNuitCB.Text, ".")
        If Pos > 2 And Mid(TimeNuitCB.Text, 1, 1) = "0" Then
            TimeNuitCB.Text = Mid(TimeNuitCB.Text, 2)
            Pos = Pos - 1
        End If

        If Pos = 0 Then
            TimeNuitCB.Text += ".00" 'Si aucune valeur en minutes, on les inscrite automatiquement
            Pos = InStr(TimeNuitCB.Text, ".")
        End If

        value3 = Mid(TimeNuitCB.Text, Pos + 1)
        If value3 <> "00" And (value3.Length Mod 2) <> 0 Then TimeNuitCB.Text += "0"

        ctrl_temps(TimeNuitCB.Text, Ch_txt_TPS)
        ' A night entry of "0" arrives here as "0.00" and empties the NSOLO pair.
        If TimeNuitCB.Text <> "0.00" Then
            DataGridView1.CurrentRow.Cells("NSOLOtxtDataGridViewTextBoxColumn").Value = Ch_txt_TPS
            DataGridView1.CurrentRow.Cells("NSOLODataGridViewTextBoxColumn").Value = TimeNuitCB.Text


            calcul_tps_carsep(temps_total, temps_total, value1, ".", "-"c)
            calcul_tps_carsep(temps_total, temps_total, TimeNuitCB.Text, ".", "+"c)
            MaskedTextBox2.Text = temps_total
        Else
            DataGridView1.CurrentRow.Cells("NSOLOtxtDataGridViewTextBoxColumn").Value = ""
            DataGridView1.CurrentRow.Cells("NSOLODataGridViewTextBoxColumn").Value = DBNull.Value
            calcul_tps_carsep(temps_total, temps_total, value1, ".", "-"c)
            MaskedTextBox2.Text = temps_total

        End If


    End Sub
    ''' <summary>
    ''' Same sequence, applied to TimeJourCP and the MJCP columns.
    ''' </summary>
    Private Sub TimeJourCP_Leave(sender As Object, e As EventArgs) Handles TimeJourCP.Leave 'Contrôle des valeurs saisies
        Dim value1 As String 'Pour récupérer la valeur en minutes contenue dans le dataGridView
        Dim value3 As String 'Pour recupérer les minutes
        Dim Pos As Integer 'Indique la position du marqueur "."
        Dim Ch_txt_TPS As String = ""

        value1 = DataGridView1.CurrentRow.Cells("MJCPDataGridViewTextBoxColumn").Value.ToString
        If value1 = "" Then value1 = "0.00"

        If TimeJourCP.Text = "0" Or TimeJourCP.Text = "" Then TimeJourCP.Text = "0.00"

        Pos = InStr(TimeJourCP.Text, ".")
        ' For example, "03.45" loses its leading zero to become "3.45", passes validation and is
        ' stored with display text "3h 45m".
        If Pos > 2 And Mid(TimeJourCP.Text, 1, 1) = "0" Then
            TimeJourCP.Text = Mid(TimeJourCP.Text, 2)
            Pos = Pos - 1
        End If

        If Pos = 0 Then
            TimeJourCP.Text += ".00" 'Si aucune valeur en minutes, on les inscrite automatiquement
            Pos = InStr(TimeJourCP.Text, ".")
        End If

        value3 = Mid(TimeJourCP.Text, Pos + 1)
        If value3 <> "00" And (value3.Length Mod 2) <> 0 Then TimeJourCP.Text += "0"

        ctrl_temps(TimeJourCP.Text, Ch_txt_TPS)
        If TimeJourCP.Text <> "0.00" Then
            DataGridView1.CurrentRow.Cells("MJCPtxtDataGridViewTextBoxColumn").Value = Ch_txt_TPS
            DataGridView1.CurrentRow.Cells("MJCPDataGridViewTextBoxColumn").Value = TimeJourCP.Text

            calcul_tps_carsep(temps_total, temps_total, value1, ".", "-"c)
            calcul_tps_carsep(temps_total, temps_total, TimeJourCP.Text, ".", "+"c)
            MaskedTextBox2.Text = temps_total
        Else
            DataGridView1.CurrentRow.Cells("MJCPtxtDataGridViewTextBoxColumn").Value = ""
            DataGridView1.CurrentRow.Cells("MJCPDataGridViewTextBoxColumn").Value = DBNull.Value
            calcul_tps_carsep(temps_total, temps_total, value1, ".", "-"c)
            MaskedTextBox2.Text = temps_total

        End If
    End Sub
    ''' <summary>
    ''' Same sequence, applied to TimeNuitCP and the MNCP columns.
    ''' </summary>
    Private Sub TimeNuitCP_Leave(sender As Object, e As EventArgs) Handles TimeNuitCP.Leave 'Contrôle des valeurs saisies
        Dim value1 As String 'Pour récupérer la valeur en minutes contenue dans le dataGridView
        Dim value3 As String 'Pour recupérer les minutes
        Dim Pos As Integer 'Indique la position du marqueur "."
        Dim Ch_txt_TPS As String = ""

        value1 = DataGridView1.CurrentRow.Cells("MNCPDataGridViewTextBoxColumn").Value.ToString
        If value1 = "" Then value1 = "0.00"

        If TimeNuitCP.Text = "0" Or TimeNuitCP.Text = "" Then TimeNuitCP.Text = "0.00"

        Pos = InStr(TimeNuitCP.Text, ".")
        If Pos > 2 And Mid(TimeNuitCP.Text, 1, 1) = "0" Then
            TimeNuitCP.Text = Mid(TimeNuitCP.Text, 2)
            Pos = Pos - 1
        End If

        If Pos = 0 Then
            TimeNuitCP.Text += ".00" 'Si aucune valeur en minutes, on les inscrite automatiquement
            Pos = InStr(TimeNuitCP.Text, ".")
        End If

        value3 = Mid(TimeNuitCP.Text, Pos + 1)
        ' For example, "2.3" is padded to "2.30" here, so it is stored as thirty minutes and shown
        ' as "2h 30m".
        If value3 <> "00" And (value3.Length Mod 2) <> 0 Then TimeNuitCP.Text += "0"

        ctrl_temps(TimeNuitCP.Text, Ch_txt_TPS)
        If TimeNuitCP.Text <> "0.00" Then
            DataGridView1.CurrentRow.Cells("MNCPtxtDataGridViewTextBoxColumn").Value = Ch_txt_TPS
            DataGridView1.CurrentRow.Cells("MNCPDataGridViewTextBoxColumn").Value = TimeNuitCP.Text

            calcul_tps_carsep(temps_total, temps_total, value1, ".", "-"c)
            calcul_tps_carsep(temps_total, temps_total, TimeNuitCP.Text, ".", "+"c)
            MaskedTextBox2.Text = temps_total

        Else
            ' When ctrl_temps rejected the entry, the stored MNCP value is dropped and only the
            ' old value is passed with "-".
            DataGridView1.CurrentRow.Cells("MNCPtxtDataGridViewTextBoxColumn").Value = ""
            DataGridView1.CurrentRow.Cells("MNCPDataGridViewTextBoxColumn").Value = DBNull.Value
            calcul_tps_carsep(temps_total, temps_total, value1, ".", "-"c)
            MaskedTextBox2.Text = temps_total

        End If
    End Sub
    ''' <summary>
    ''' Same sequence, applied to TimeJourDC and the JDC columns.
    ''' </summary>
    Private Sub TimeJourDC_Leave(sender As Object, e As EventArgs) Handles TimeJourDC.Leave 'Contrôle des valeurs saisies
        Dim value1 As String 'Pour récupérer la valeur en minutes contenue dans le dataGridView
        Dim value3 As String 'Pour recupérer les minutes
        Dim Pos As Integer 'Indique la position du marqueur "."
        Dim Ch_txt_TPS As String = ""

        value1 = DataGridView1.CurrentRow.Cells("JDCDataGridViewTextBoxColumn").Value.ToString
        If value1 = "" Then value1 = "0.00"

        If TimeJourDC.Text = "0" Or TimeJourDC.Text = "" Then TimeJourDC.Text = "0.00"

        Pos = InStr(TimeJourDC.Text, ".")
        If Pos > 2 And Mid(TimeJourDC.Text, 1, 1) = "0" Then
            TimeJourDC.Text = Mid(TimeJourDC.Text, 2)
            Pos = Pos - 1
        End If

        If Pos = 0 Then
            TimeJourDC.Text += ".00" 'Si aucune valeur en minutes, on les inscrite automatiquement
            Pos = InStr(TimeJourDC.Text, ".")
        End If

        value3 = Mid(TimeJourDC.Text, Pos + 1)
        ' For example, "-1" reaches this point as "-1.00"; ctrl_temps then reports it as negative
        ' and the box becomes "0.00".
        If value3 <> "00" And (value3.Length Mod 2) <> 0 Then TimeJourDC.Text += "0"

        ctrl_temps(TimeJourDC.Text, Ch_txt_TPS)
        If TimeJourDC.Text <> "0.00" Then
            DataGridView1.CurrentRow.Cells("JDCtxtDataGridViewTextBoxColumn").Value = Ch_txt_TPS
            DataGridView1.CurrentRow.Cells("JDCDataGridViewTextBoxColumn").Value = TimeJourDC.Text

            calcul_tps_carsep(temps_total, temps_total, value1, ".", "-"c)
            calcul_tps_carsep(temps_total, temps_total, TimeJourDC.Text, ".", "+"c)
            MaskedTextBox2.Text = temps_total

        Else
            DataGridView1.CurrentRow.Cells("JDCtxtDataGridViewTextBoxColumn").Value = ""
            DataGridView1.CurrentRow.Cells("JDCDataGridViewTextBoxColumn").Value = DBNull.Value
            calcul_tps_carsep(temps_total, temps_total, value1, ".", "-"c)
            MaskedTextBox2.Text = temps_total

        End If
    End Sub
    ''' <summary>
    ''' Same sequence, applied to TimeNuitDC and the NDC columns.
    ''' </summary>
    Private Sub TimeNuitDC_Leave(sender As Object, e As EventArgs) Handles TimeNuitDC.Leave 'Contrôle des valeurs saisies
        Dim value1 As String 'Pour récupérer la valeur en minutes contenue dans le dataGridView
        Dim value3 As String 'Pour recupérer les minutes
        Dim Pos As Integer 'Indique la position du marqueur "."
        Dim Ch_txt_TPS As String = ""

        value1 = DataGridView1.CurrentRow.Cells("NDCDataGridViewTextBoxColumn").Value.ToString
        If value1 = "" Then value1 = "0.00"

        If TimeNuitDC.Text = "0" Or TimeNuitDC.Text = "" Then TimeNuitDC.Text = "0.00"

        Pos = InStr(TimeNuitDC.Text, ".")
        If Pos > 2 And Mid(TimeNuitDC.Text, 1, 1) = "0" Then
            TimeNuitDC.Text = Mid(TimeNuitDC.Text, 2)
            Pos = Pos - 1
        End If

        If Pos = 0 Then
            TimeNuitDC.Text += ".00" 'Si aucune valeur en minutes, on les inscrite automatiquement
            Pos = InStr(TimeNuitDC.Text, ".")
        End If

        value3 = Mid(TimeNuitDC.Text, Pos + 1)
        ' For example, "4" became "4.00" above, stays "4.00" here and is shown as "4h 00m".
        If value3 <> "00" And (value3.Length Mod 2) <> 0 Then TimeNuitDC.Text += "0"

        ctrl_temps(TimeNuitDC.Text, Ch_txt_TPS)
        If TimeNuitDC.Text <> "0.00" Then
            DataGridView1.CurrentRow.Cells("NDCtxtDataGridViewTextBoxColumn").Value = Ch_txt_TPS
            DataGridView1.CurrentRow.Cells("NDCDataGridViewTextBoxColumn").Value = TimeNuitDC.Text

            calcul_tps_carsep(temps_total, temps_total, value1, ".", "-"c)
            calcul_tps_carsep(temps_total, temps_total, TimeNuitDC.Text, ".", "+"c)
            MaskedTextBox2.Text = temps_total

        Else
            DataGridView1.CurrentRow.Cells("NDCtxtDataGridViewTextBoxColumn").Value = ""
            DataGridView1.CurrentRow.Cells("NDCDataGridViewTextBoxColumn").Value = DBNull.Value
            calcul_tps_carsep(temps_total, temps_total, value1, ".", "-"c)
            MaskedTextBox2.Text = temps_total

        End If
    End Sub
    ''' <summary>
    ''' Same sequence, applied to TimeJourEQ and the EQJ columns.
    ''' </summary>
    Private Sub TimeJourEQ_Leave(sender As Object, e As EventArgs) Handles TimeJourEQ.Leave 'Contrôle des valeurs saisies
        Dim value1 As String 'Pour récupérer la valeur en minutes contenue dans le dataGridView
        Dim value3 As String 'Pour recupérer les minutes
        Dim Pos As Integer 'Indique la position du marqueur "."
        Dim Ch_txt_TPS As String = ""

        value1 = DataGridView1.CurrentRow.Cells("EQJDataGridViewTextBoxColumn").Value.ToString
        If value1 = "" Then value1 = "0.00"

        If TimeJourEQ.Text = "0" Or TimeJourEQ.Text = "" Then TimeJourEQ.Text = "0.00"

        Pos = InStr(TimeJourEQ.Text, ".")
        If Pos > 2 And Mid(TimeJourEQ.Text, 1, 1) = "0" Then
            TimeJourEQ.Text = Mid(TimeJourEQ.Text, 2)
            Pos = Pos - 1
        End If

        If Pos = 0 Then
            TimeJourEQ.Text += ".00" 'Si aucune valeur en minutes, on les inscrite automatiquement
            Pos = InStr(TimeJourEQ.Text, ".")
        End If

        value3 = Mid(TimeJourEQ.Text, Pos + 1)
        ' For example, "1.234" has an odd three-digit minute part, so it is padded to "1.2340",
        ' which ctrl_temps still rejects for having more than two minute digits.
        If value3 <> "00" And (value3.Length Mod 2) <> 0 Then TimeJourEQ.Text += "0"

        ctrl_temps(TimeJourEQ.Text, Ch_txt_TPS)
        If TimeJourEQ.Text <> "0.00" Then
            DataGridView1.CurrentRow.Cells("EQJtxtDataGridViewTextBoxColumn").Value = Ch_txt_TPS
            DataGridView1.CurrentRow.Cells("EQJDataGridViewTextBoxColumn").Value = TimeJourEQ.Text

            calcul_tps_carsep(temps_total, temps_total, value1, ".", "-"c)
            calcul_tps_carsep(temps_total, temps_total, TimeJourEQ.Text, ".", "+"c)
            MaskedTextBox2.Text = temps_total

        Else
            DataGridView1.CurrentRow.Cells("EQJtxtDataGridViewTextBoxColumn").Value = ""
            DataGridView1.CurrentRow.Cells("EQJDataGridViewTextBoxColumn").Value = DBNull.Value
            calcul_tps_carsep(temps_total, temps_total, value1, ".", "-"c)
            MaskedTextBox2.Text = temps_total

        End If
    End Sub
    ''' <summary>
    ''' Same sequence, applied to TimeNuitEQ and the EQN columns.
    ''' </summary>
    Private Sub TimeNuitEQ_Leave(sender As Object, e As EventArgs) Handles TimeNuitEQ.Leave 'Contrôle des valeurs saisies
        Dim value1 As String 'Pour récupérer la valeur en minutes contenue dans le dataGridView
        Dim value3 As String 'Pour recupérer les minutes
        Dim Pos As Integer 'Indique la position du marqueur "."
        Dim Ch_txt_TPS As String = ""

        value1 = DataGridView1.CurrentRow.Cells("EQNDataGridViewTextBoxColumn").Value.ToString
        If value1 = "" Then value1 = "0.00"

        If TimeNuitEQ.Text = "0" Or TimeNuitEQ.Text = "" Then TimeNuitEQ.Text = "0.00"

        Pos = InStr(TimeNuitEQ.Text, ".")
        If Pos > 2 And Mid(TimeNuitEQ.Text, 1, 1) = "0" Then
            TimeNuitEQ.Text = Mid(TimeNuitEQ.Text, 2)
            Pos = Pos - 1
        End If

        If Pos = 0 Then
            TimeNuitEQ.Text += ".00" 'Si aucune valeur en minutes, on les inscrite automatiquement
            Pos = InStr(TimeNuitEQ.Text, ".")
        End If

        ' For example, "10.5" has its dot at position 3 but a non-zero first digit, so nothing is
        ' stripped; padding then gives "10.50", shown as "10h 50m".
        value3 = Mid(TimeNuitEQ.Text, Pos + 1)
        If value3 <> "00" And (value3.Length Mod 2) <> 0 Then TimeNuitEQ.Text += "0"

        ctrl_temps(TimeNuitEQ.Text, Ch_txt_TPS)
        If TimeNuitEQ.Text <> "0.00" Then
            DataGridView1.CurrentRow.Cells("EQNtxtDataGridViewTextBoxColumn").Value = Ch_txt_TPS
            DataGridView1.CurrentRow.Cells("EQNDataGridViewTextBoxColumn").Value = TimeNuitEQ.Text

            calcul_tps_carsep(temps_total, temps_total, value1, ".", "-"c)
            calcul_tps_carsep(temps_total, temps_total, TimeNuitEQ.Text, ".", "+"c)
            MaskedTextBox2.Text = temps_total


        Else
            DataGridView1.CurrentRow.Cells("EQNtxtDataGridViewTextBoxColumn").Value = ""
            DataGridView1.CurrentRow.Cells("EQNDataGridViewTextBoxColumn").Value = DBNull.Value
            calcul_tps_carsep(temps_total, temps_total, value1, ".", "-"c)
            MaskedTextBox2.Text = temps_total

        End If
    End Sub
    ''' <summary>
    ''' Bound by its Handles clause to TimeINSSOLO, this handler writes the INSSOLO columns in the
    ''' same sequence as the other handlers.
    ''' </summary>
    Private Sub TimeJourINS_Leave(sender As Object, e As EventArgs) Handles TimeINSSOLO.Leave 'Contrôle des valeurs saisies
        Dim value1 As String 'Pour récupérer la valeur en minutes contenue dans le dataGridView
        Dim value3 As String 'Pour recupérer les minutes
        Dim Pos As Integer 'Indique la position du marqueur "."
        Dim Ch_txt_TPS As String = ""

        value1 = DataGridView1.CurrentRow.Cells("INSSOLODataGridViewTextBoxColumn").Value.ToString
        If value1 = "" Then value1 = "0.00"

        If TimeINSSOLO.Text = "0" Or TimeINSSOLO.Text = "" Then TimeINSSOLO.Text = "0.00"

        Pos = InStr(TimeINSSOLO.Text, ".")
        If Pos > 2 And Mid(TimeINSSOLO.Text, 1, 1) = "0" Then
            TimeINSSOLO.Text = Mid(TimeINSSOLO.Text, 2)
            Pos = Pos - 1
        End If

        If Pos = 0 Then
            TimeINSSOLO.Text += ".00" 'Si aucune valeur en minutes, on les inscrite automatiquement
            Pos = InStr(TimeINSSOLO.Text, ".")
        End If

        value3 = Mid(TimeINSSOLO.Text, Pos + 1)
        If value3 <> "00" And (value3.Length Mod 2) <> 0 Then TimeINSSOLO.Text += "0"

        ctrl_temps(TimeINSSOLO.Text, Ch_txt_TPS)
        ' An accepted value such as "1.20" fills INSSOLOtxt with "1h 20m" and INSSOLO with "1.20"
        ' before the total is adjusted.
        If TimeINSSOLO.Text <> "0.00" Then
            DataGridView1.CurrentRow.Cells("INSSOLOtxtDataGridViewTextBoxColumn").Value = Ch_txt_TPS
            DataGridView1.CurrentRow.Cells("INSSOLODataGridViewTextBoxColumn").Value = TimeINSSOLO.Text
            calcul_tps_carsep(temps_total, temps_total, value1, ".", "-"c)
            calcul_tps_carsep(temps_total, temps_total, TimeINSSOLO.Text, ".", "+"c)
            MaskedTextBox2.Text = temps_total


        Else
            DataGridView1.CurrentRow.Cells("INSSOLOtxtDataGridViewTextBoxColumn").Value = ""
            DataGridView1.CurrentRow.Cells("INSSOLODataGridViewTextBoxColumn").Value = DBNull.Value
            calcul_tps_carsep(temps_total, temps_total, value1, ".", "-"c)
            MaskedTextBox2.Text = temps_total

        End If
    End Sub
    ''' <summary>
    ''' Bound by its Handles clause to TimeINSDC, this handler writes the INSDC columns in the same
    ''' sequence.
    ''' </summary>
    Private Sub TimeNuitINS_Leave(sender As Object, e As EventArgs) Handles TimeINSDC.Leave 'Contrôle des valeurs saisies
        Dim value1 As String 'Pour récupérer la valeur en minutes contenue dans le dataGridView
        Dim value3 As String 'Pour recupérer les minutes
        Dim Pos As Integer 'Indique la position du marqueur "."
        Dim Ch_txt_TPS As String = ""

        ' Only the INSDC cell's previous value is read, so the amount passed with "-" belongs to
        ' this box alone.
        value1 = DataGridView1.CurrentRow.Cells("INSDCDataGridViewTextBoxColumn").Value.ToString
        If value1 = "" Then value1 = "0.00"

        If TimeINSDC.Text = "0" Or TimeINSDC.Text = "" Then TimeINSDC.Text = "0.00"

        Pos = InStr(TimeINSDC.Text, ".")
        If Pos > 2 And Mid(TimeINSDC.Text, 1, 1) = "0" Then
            TimeINSDC.Text = Mid(TimeINSDC.Text, 2)
            Pos = Pos - 1
        End If

        If Pos = 0 Then
            TimeINSDC.Text += ".00" 'Si aucune valeur en minutes, on les inscrite automatiquement
            Pos = InStr(TimeINSDC.Text, ".")
        End If

        value3 = Mid(TimeINSDC.Text, Pos + 1)
        If value3 <> "00" And (value3.Length Mod 2) <> 0 Then TimeINSDC.Text += "0"

        ctrl_temps(TimeINSDC.Text, Ch_txt_TPS)
        If TimeINSDC.Text <> "0.00" Then
            DataGridView1.CurrentRow.Cells("INSDCtxtDataGridViewTextBoxColumn").Value = Ch_txt_TPS
            DataGridView1.CurrentRow.Cells("INSDCDataGridViewTextBoxColumn").Value = TimeINSDC.Text
            calcul_tps_carsep(temps_total, temps_total, value1, ".", "-"c)
            calcul_tps_carsep(temps_total, temps_total, TimeINSDC.Text, ".", "+"c)
            MaskedTextBox2.Text = temps_total

        Else
            ' Clearing writes "" to the display cell and DBNull to the raw cell; on the next visit
            ' that raw cell reads back as "" and then as "0.00".
            DataGridView1.CurrentRow.Cells("INSDCtxtDataGridViewTextBoxColumn").Value = ""
            DataGridView1.CurrentRow.Cells("INSDCDataGridViewTextBoxColumn").Value = DBNull.Value
            calcul_tps_carsep(temps_total, temps_total, value1, ".", "-"c)
            MaskedTextBox2.Text = temps_total

        End If
    End Sub

End Class
