Public Class CompletionComboBox
    Inherits ComboBox

    ' Soit l'on autorise ou non l'auto completion
    Private _AutoComplete As Boolean = True

    ''' <summary>
    ''' Delete and Back turn completion off for the next text change. The user can then erase the
    ''' suggested tail without it being filled back in at once.
    ''' </summary>
    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        'auto completion autorisée que si les touches
        'DEL et BACK ne sont pas activées
        _AutoComplete = (e.KeyCode <> Keys.Delete) And _
        (e.KeyCode <> Keys.Back)
        MyBase.OnKeyDown(e)
    End Sub

    Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
        'rechercher un élément dans ComboBox.Items cad
        'dont le début correspond à ComboBox.Text
        'si aucun élément n'est trouvé, alors la valeur de
        'la variable index est -1

        If _AutoComplete Then
            Dim currentText As String = Me.Text
            Dim index As Int32

            ' FindString matches the start of an item without regard to case. It returns -1 when
            ' nothing matches, and the text is then left as typed.
            index = MyBase.FindString(currentText)
            If index >= 0 Then
                ' Setting SelectedIndex rewrites Text and re-enters this method. The flag stops
                ' that nested call from searching again.
                _AutoComplete = False
                MyBase.SelectedIndex = index
                _AutoComplete = True

                'ex: si currentText="c++" et trouvé "c++ builder"
                'alors dans ComboBox.Text, la suite de caracères
                '" builder" sera sélectionnée
                MyBase.Select(currentText.Length, Me.Text.Length)
            End If
        End If

        MyBase.OnTextChanged(e)
    End Sub

End Class
