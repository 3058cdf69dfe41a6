' Lets the user pick the aircraft for the flight being entered on SaisieVol, either with the
' RBImmat radio buttons or the CBImmat combo box, and checks the date and the hourly costs as
' focus leaves their fields. Each pick looks the registration up with
' AvionTableAdapter.GetDataBymatricule, copies its T_YPE, CLASSE and CLUB columns into Typeavion,
' Classe and Proprietaire, writes the registration into the current row of DataGridView1 and shows
' it in lbimmat. Picking a radio button clears the combo text, and picking from the combo unchecks
' all nine radio buttons, so only one control holds the choice. The form state recnew and dte_vol
' decide whether the date check and the cost fill run. The cost fill reads the registration back
' from the grid cell the pickers wrote, so an aircraft must be picked before GroupBox10 is left.
Imports System.Data.OleDb

Partial Public Class SaisieVol
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Value type of four public fields: assigning it copies all four, so changing a field on a
    ''' copy leaves the original unchanged.
    ''' </summary>
    Public Structure MonTypeVol
        Dim Libelle As String
        Dim nature As String
        ''' <summary>
        ''' Int16 holds only -32768 to 32767; a larger value raises an overflow on assignment.
        ''' </summary>
        Dim nbatterro As Int16
        Dim typeatterro As String
    End Structure

    ''' <summary>
    ''' CheckedChanged fires both when the button is checked and when it is unchecked, so the guard
    ''' lets only the newly checked button act. Its caption is the registration, and Rows(0)
    ''' requires that caption to match at least one aircraft row.
    ''' </summary>
    Private Sub rbimmat4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RBImmat4.CheckedChanged
        If RBImmat4.Checked = True Then
            Me.Typeavion.Text = Me.AvionTableAdapter.GetDataBymatricule(Me.RBImmat4.Text).Rows(0).Item("T_YPE", DataRowVersion.Current).ToString
            Me.Classe.Text = Me.AvionTableAdapter.GetDataBymatricule(Me.RBImmat4.Text).Rows(0).Item("CLASSE", DataRowVersion.Current).ToString
            Me.Proprietaire.Text = Me.AvionTableAdapter.GetDataBymatricule(Me.RBImmat4.Text).Rows(0).Item("CLUB", DataRowVersion.Current).ToString
            ' DataGridView1 must have a current row; GroupBox10_Leave later reads the registration
            ' back from this MATRICULE cell.
            Me.DataGridView1.CurrentRow.Cells.Item("MATRICULEDataGridViewTextBoxColumn").Value = Me.RBImmat4.Text
            ' The combo handler skips empty text, so clearing it here does not start a second
            ' lookup.
            Me.CBImmat.Text = Nothing
            Me.lbimmat.Text = Me.RBImmat4.Text
        End If
    End Sub

    ''' <summary>
    ''' Same steps as rbimmat4_CheckedChanged, using RBImmat5's caption as the registration.
    ''' </summary>
    Private Sub rbimmat5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RBImmat5.CheckedChanged
        If RBImmat5.Checked = True Then
            Me.Typeavion.Text = Me.AvionTableAdapter.GetDataBymatricule(Me.RBImmat5.Text).Rows(0).Item("T_YPE", DataRowVersion.Current).ToString
            Me.Classe.Text = Me.AvionTableAdapter.GetDataBymatricule(Me.RBImmat5.Text).Rows(0).Item("CLASSE", DataRowVersion.Current).ToString
            Me.Proprietaire.Text = Me.AvionTableAdapter.GetDataBymatricule(Me.RBImmat5.Text).Rows(0).Item("CLUB", DataRowVersion.Current).ToString
            Me.DataGridView1.CurrentRow.Cells.Item("MATRICULEDataGridViewTextBoxColumn").Value = Me.RBImmat5.Text
            Me.CBImmat.Text = Nothing
            Me.lbimmat.Text = Me.RBImmat5.Text
        End If
    End Sub

    ''' <summary>
    ''' Same steps as rbimmat4_CheckedChanged, using RBImmat6's caption.
    ''' </summary>
    Private Sub rbimmat6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RBImmat6.CheckedChanged
        If RBImmat6.Checked = True Then
            Me.Typeavion.Text = Me.AvionTableAdapter.GetDataBymatricule(Me.RBImmat6.Text).Rows(0).Item("T_YPE", DataRowVersion.Current).ToString
            Me.Classe.Text = Me.AvionTableAdapter.GetDataBymatricule(Me.RBImmat6.Text).Rows(0).Item("CLASSE", DataRowVersion.Current).ToString
            Me.Proprietaire.Text = Me.AvionTableAdapter.GetDataBymatricule(Me.RBImmat6.Text).Rows(0).Item("CLUB", DataRowVersion.Current).ToString
            Me.DataGridView1.CurrentRow.Cells.Item("MATRICULEDataGridViewTextBoxColumn").Value = Me.RBImmat6.Text
            Me.CBImmat.Text = Nothing
            Me.lbimmat.Text = Me.RBImmat6.Text
        End If
    End Sub

    ''' <summary>
    ''' Same steps as rbimmat4_CheckedChanged, using RBImmat7's caption.
    ''' </summary>
    Private Sub rbimmat7_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RBImmat7.CheckedChanged
        If RBImmat7.Checked = True Then
            Me.Typeavion.Text = Me.AvionTableAdapter.GetDataBymatricule(Me.RBImmat7.Text).Rows(0).Item("T_YPE", DataRowVersion.Current).ToString
            Me.Classe.Text = Me.AvionTableAdapter.GetDataBymatricule(Me.RBImmat7.Text).Rows(0).Item("CLASSE", DataRowVersion.Current).ToString
            Me.Proprietaire.Text = Me.AvionTableAdapter.GetDataBymatricule(Me.RBImmat7.Text).Rows(0).Item("CLUB", DataRowVersion.Current).ToString
            Me.DataGridView1.CurrentRow.Cells.Item("MATRICULEDataGridViewTextBoxColumn").Value = Me.RBImmat7.Text
            Me.CBImmat.Text = Nothing
            Me.lbimmat.Text = Me.RBImmat7.Text
        End If
    End Sub

    ''' <summary>
    ''' Same steps as rbimmat4_CheckedChanged, using RBImmat8's caption.
    ''' </summary>
    Private Sub rbimmat8_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RBImmat8.CheckedChanged
        If RBImmat8.Checked = True Then
            Me.Typeavion.Text = Me.AvionTableAdapter.GetDataBymatricule(Me.RBImmat8.Text).Rows(0).Item("T_YPE", DataRowVersion.Current).ToString
            Me.Classe.Text = Me.AvionTableAdapter.GetDataBymatricule(Me.RBImmat8.Text).Rows(0).Item("CLASSE", DataRowVersion.Current).ToString
            Me.Proprietaire.Text = Me.AvionTableAdapter.GetDataBymatricule(Me.RBImmat8.Text).Rows(0).Item("CLUB", DataRowVersion.Current).ToString
            Me.DataGridView1.CurrentRow.Cells.Item("MATRICULEDataGridViewTextBoxColumn").Value = Me.RBImmat8.Text
            Me.CBImmat.Text = Nothing
            Me.lbimmat.Text = Me.RBImmat8.Text
        End If
    End Sub

    ''' <summary>
    ''' Same steps as rbimmat4_CheckedChanged, using RBImmat9's caption.
    ''' </summary>
    Private Sub rbimmat9_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RBImmat9.CheckedChanged
        If RBImmat9.Checked = True Then
            Me.Typeavion.Text = Me.AvionTableAdapter.GetDataBymatricule(Me.RBImmat9.Text).Rows(0).Item("T_YPE", DataRowVersion.Current).ToString
            Me.Classe.Text = Me.AvionTableAdapter.GetDataBymatricule(Me.RBImmat9.Text).Rows(0).Item("CLASSE", DataRowVersion.Current).ToString
            Me.Proprietaire.Text = Me.AvionTableAdapter.GetDataBymatricule(Me.RBImmat9.Text).Rows(0).Item("CLUB", DataRowVersion.Current).ToString
            Me.DataGridView1.CurrentRow.Cells.Item("MATRICULEDataGridViewTextBoxColumn").Value = Me.RBImmat9.Text
            Me.CBImmat.Text = Nothing
            Me.lbimmat.Text = Me.RBImmat9.Text
        End If
    End Sub

    ''' <summary>
    ''' sender is read late-bound as the combo. Missing or empty text is skipped, which covers the
    ''' clearing done by the radio handlers.
    ''' </summary>
    Private Sub CBImmat_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CBImmat.SelectedIndexChanged
        If Not sender.Text Is Nothing And sender.Text <> "" Then
            ' Unchecking raises each button's CheckedChanged, but the RBImmat4 to RBImmat9
            ' handlers act only when Checked is True, so they do not overwrite this choice.
            Me.RBImmat1.Checked = False
            Me.RBImmat2.Checked = False
            Me.RBImmat3.Checked = False
            Me.RBImmat4.Checked = False
            Me.RBImmat5.Checked = False
            Me.RBImmat6.Checked = False
            Me.RBImmat7.Checked = False
            Me.RBImmat8.Checked = False
            Me.RBImmat9.Checked = False

            ' As with the radio buttons, the text must match an aircraft, since Rows(0) is read
            ' without a row count check.
            Me.Typeavion.Text = Me.AvionTableAdapter.GetDataBymatricule(sender.Text).Rows(0).Item("T_YPE", DataRowVersion.Current).ToString
            Me.Classe.Text = Me.AvionTableAdapter.GetDataBymatricule(sender.Text).Rows(0).Item("CLASSE", DataRowVersion.Current).ToString
            Me.Proprietaire.Text = Me.AvionTableAdapter.GetDataBymatricule(sender.Text).Rows(0).Item("CLUB", DataRowVersion.Current).ToString
            Me.DataGridView1.CurrentRow.Cells.Item("MATRICULEDataGridViewTextBoxColumn").Value = sender.Text
            Me.lbimmat.Text = sender.Text
        End If
    End Sub

    ''' <summary>
    ''' Parses as (recnew = 1) = True Or (dte_vol = Datevol.Value) = False, so the check runs for a
    ''' new record or when the date differs from dte_vol.
    ''' </summary>
    Private Sub Datevol_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles Datevol.Leave
        If recnew = 1 = True Or dte_vol = Me.Datevol.Value = False Then
            Dim maxYear2 As Date
            ' Formatting as day/month/year and converting back keeps only the date. For example, a
            ' last entry at 14:00 is not later than a new flight at 10:00 on the same day. When
            ' GetMaxDate returns Nothing, maxYear2 keeps Date's default, the earliest date, and
            ' the warning never shows.
            If Me.PagecdvTableAdapter.GetMaxDate IsNot Nothing Then maxYear2 = CDate(Format(Me.PagecdvTableAdapter.GetMaxDate, "dd/MM/yyyy"))
            If sender.value < maxYear2 Then
                Dim ANSMsg As MsgBoxResult
                ANSMsg = MsgBox("Date Inférieure à la Dernière Saisie du Carnet, Continuez ?", MsgBoxStyle.OkCancel)
                ' OK keeps the earlier date. Cancel puts focus back on Datevol so it can be
                ' corrected.
                If ANSMsg = MsgBoxResult.Cancel Then
                    Me.Datevol.Select()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the aircraft's HEURE_DC and HEURE_SOLO into CoutDC and Coutsolo only when a type is
    ''' shown, the record is new and the grid cell holds a registration, so existing records keep
    ''' the costs already in the boxes.
    ''' </summary>
    Private Sub GroupBox10_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles GroupBox10.Leave
        If Typeavion.Text <> "" Then
            ' The string from ToString is compared with 1 by late-bound conversion, so this is a
            ' numeric test that recnew equals 1.
            If recnew.ToString = 1 Then
                ' Parses as (Value Is DBNull.Value) = False, i.e. the cell is not database null.
                If Me.DataGridView1.CurrentRow.Cells.Item("MATRICULEDataGridViewTextBoxColumn").Value Is System.DBNull.Value = False Then
                    Dim heureDC, heureSolo As Object
                    heureDC = Me.AvionTableAdapter.GetDataBymatricule(Me.DataGridView1.CurrentRow.Cells.Item("MATRICULEDataGridViewTextBoxColumn").Value.ToString).Rows(0).Item("HEURE_DC", DataRowVersion.Current).ToString
                    heureSolo = Me.AvionTableAdapter.GetDataBymatricule(Me.DataGridView1.CurrentRow.Cells.Item("MATRICULEDataGridViewTextBoxColumn").Value.ToString).Rows(0).Item("HEURE_SOLO", DataRowVersion.Current).ToString
                    CoutDC.Text = heureDC
                    Coutsolo.Text = heureSolo
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Show returns without waiting for TypeVol to close.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        TypeVol.Show()
    End Sub

End Class
