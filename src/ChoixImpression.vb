' Shows a print-choice dialog that returns OK for Excel, Yes for OpenOffice or Cancel, and enables
' each of the first two only when its class key exists under HKEY_CLASSES_ROOT. When the second
' radio button is checked, four combo boxes pick a range from a start logbook and page to an end
' logbook and page, filled from the logbook and page list table adapters. Each combo's change
' handler checks the range order. A reversed range shows an error and disables both output
' buttons, and a valid one re-enables those whose application key is found.
Imports Microsoft
Imports Microsoft.Win32
Partial Public Class ChoixImpression

    ''' <summary>
    ''' The caller tells the Excel choice from the OpenOffice choice by the result: OK here, Yes for
    ''' the OpenOffice button.
    ''' </summary>
    Private Sub B_Excel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Excel.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub B_OpenOffice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_OpenOffice.Click
        Me.DialogResult = DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each output button starts enabled only if its application's key is found; otherwise the
    ''' button is disabled and the matching label is shown instead.
    ''' </summary>
    Public Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

        ' Ajoutez un code d'initialisation après l'appel InitializeComponent().
        If IsAppliInstalled("Excel.Application") Then
            B_Excel.Enabled = True
            LabelMS.Visible = False
        Else
            B_Excel.Enabled = False
            LabelMS.Visible = True
        End If
        If IsAppliInstalled("opendocument.CalcDocument") Then
            B_OpenOffice.Enabled = True
            LabelOO.Visible = False
        Else
            B_OpenOffice.Enabled = False
            LabelOO.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Opens a subkey with the given name under HKEY_CLASSES_ROOT read-only. An absent key gives
    ''' Nothing and so False, and a found key is closed at once, since only its existence matters.
    ''' </summary>
    Function IsAppliInstalled(ByVal NomAppli As String) As Boolean

        Dim Key As RegistryKey

        Dim rgKey As RegistryKey = Registry.ClassesRoot

        'Open the registry key
        Key = Registry.ClassesRoot.OpenSubKey(NomAppli, False)

        If Key Is Nothing Then
            Return False
        Else
            Key.Close()
            Return True
        End If
    End Function

    ''' <summary>
    ''' Checking the radio button shows the range combos and presets both ends to the current
    ''' logbook, with the end page at cdv.pagemax; unchecking hides them.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then
            Cb_C_de.Visible = True
            Cb_P_de.Visible = True
            Label1.Visible = True
            Cb_C_a.Visible = True
            Cb_P_a.Visible = True
            ' Page rows for the current logbook are loaded before any value is set, so the page
            ' combos hold items to select.
            PageListeTableAdapter.Fill(Me.Carnet_de_volDataSet.PageListe, cdv.nocarnet)
            ' The end of the range is set before the start so that the order checks see both ends
            ' filled in.
            ' Each value has its column's type (Integer logbook, Double page): Mono selects only
            ' an equal value of that type.
            Cb_C_a.SelectedValue = CInt(cdv.nocarnet)
            Cb_P_a.SelectedValue = CDbl(cdv.pagemax)
            Cb_C_de.SelectedValue = CInt(cdv.nocarnet)
            Cb_P_de.SelectedValue = 6.0
        Else
            Cb_C_de.Visible = False
            Cb_P_de.Visible = False
            Label1.Visible = False
            Cb_C_a.Visible = False
            Cb_P_a.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The logbook list is loaded here so the logbook combos have their items before the range can
    ''' be shown.
    ''' </summary>
    Private Sub ChoixImpression_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CarnetListeTableAdapter.Fill(Me.Carnet_de_volDataSet.CarnetListe)
    End Sub

    ''' <summary>
    ''' SelectedValue is an Object, so these comparisons are resolved at run time. And evaluates
    ''' every operand, so all three tests run even when a value is Nothing.
    ''' </summary>
    Private Sub Cb_C_a_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cb_C_a.SelectedValueChanged
        If Cb_C_de.SelectedValue > Cb_C_a.SelectedValue _
            And Cb_C_a.SelectedValue <> Nothing _
            And Cb_C_de.SelectedValue <> Nothing Then
            MsgBox("Le 'champ Carnet De' ne peut pas être supérieur au champ 'Carnet à'", _
                   MsgBoxStyle.Critical, "Erreur de Saisie")
            B_Excel.Enabled = False
            B_OpenOffice.Enabled = False
        Else
            ' A valid order re-enables only the buttons whose application key exists, so a button
            ' for a missing application stays disabled, as the constructor set it.
            If IsAppliInstalled("Excel.Application") Then
                B_Excel.Enabled = True
            End If
            If IsAppliInstalled("opendocument.CalcDocument") Then
                B_OpenOffice.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the same check as the end-logbook handler, so the order is tested whichever end
    ''' changes.
    ''' </summary>
    Private Sub Cb_C_de_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cb_C_de.SelectedValueChanged
        If Cb_C_de.SelectedValue > Cb_C_a.SelectedValue _
            And Cb_C_a.SelectedValue <> Nothing _
            And Cb_C_de.SelectedValue <> Nothing Then
            MsgBox("Le 'champ Carnet De' ne peut pas être supérieur au champ 'Carnet à'", _
                   MsgBoxStyle.Critical, "Erreur de Saisie")
            B_Excel.Enabled = False
            B_OpenOffice.Enabled = False
        Else
            If IsAppliInstalled("Excel.Application") Then
                B_Excel.Enabled = True
            End If
            If IsAppliInstalled("opendocument.CalcDocument") Then
                B_OpenOffice.Enabled = True
            End If
        End If
    End Sub

    Private Sub Cb_P_de_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cb_P_de.SelectedValueChanged
        ' Page order is checked only when both ends of the range are in the same logbook.
        If Cb_C_de.SelectedValue = Cb_C_a.SelectedValue _
            And Cb_P_de.SelectedValue > Cb_P_a.SelectedValue _
            And Cb_P_de.SelectedValue <> Nothing _
            And Cb_P_a.SelectedValue <> Nothing Then
            MsgBox("Le 'champ Page De' ne peut pas être supérieur au champ 'Page à'", _
                   MsgBoxStyle.Critical, "Erreur de Saisie")
            ' Both buttons are disabled until a later change passes the checks, including one
            ' already off because its application is missing.
            B_Excel.Enabled = False
            B_OpenOffice.Enabled = False
        ElseIf Not (Cb_C_de.SelectedValue > Cb_C_a.SelectedValue _
            And Cb_C_a.SelectedValue <> Nothing _
            And Cb_C_de.SelectedValue <> Nothing) Then
            ' The buttons come back only when the logbook order is also valid, so fixing a page
            ' cannot clear a logbook error. For example, logbook 2 page 10 to logbook 3 page 4
            ' skips the page test because the logbooks differ, passes the logbook test, and
            ' re-enables the buttons.
            If IsAppliInstalled("Excel.Application") Then
                B_Excel.Enabled = True
            End If
            If IsAppliInstalled("opendocument.CalcDocument") Then
                B_OpenOffice.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the start-page handler, so changing either end page runs the same two checks.
    ''' </summary>
    Private Sub Cb_P_a_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cb_P_a.SelectedValueChanged
        If Cb_C_de.SelectedValue = Cb_C_a.SelectedValue _
            And Cb_P_de.SelectedValue > Cb_P_a.SelectedValue _
            And Cb_P_de.SelectedValue <> Nothing _
            And Cb_P_a.SelectedValue <> Nothing Then
            MsgBox("Le 'champ Page De' ne peut pas être supérieur au champ 'Page à'", _
                   MsgBoxStyle.Critical, "Erreur de Saisie")
            B_Excel.Enabled = False
            B_OpenOffice.Enabled = False
        ElseIf Not (Cb_C_de.SelectedValue > Cb_C_a.SelectedValue _
            And Cb_C_a.SelectedValue <> Nothing _
            And Cb_C_de.SelectedValue <> Nothing) Then
            If IsAppliInstalled("Excel.Application") Then
                B_Excel.Enabled = True
            End If
            If IsAppliInstalled("opendocument.CalcDocument") Then
                B_OpenOffice.Enabled = True
            End If
        End If
    End Sub
End Class
