Public Class Search

    ''' <summary>
    ''' Picks the first creature whose name holds the typed text, ignoring case, as a click on an
    ''' evolution picture does.
    ''' </summary>
    Private Sub btnFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFind.Click
        If txtName.Text = "" Then
            lblMessage.Text = "Type a name or a part of one."
            Exit Sub
        End If

        For i = 0 To LiteDex.pokemon.GetLength(0) - 1
            If InStr(LiteDex.pokemon(i, 1), txtName.Text, CompareMethod.Text) > 0 Then
                lblMessage.Text = ""
                LiteDex.cmbPkmnList.SelectedIndex = i
                LiteDex.Activate()
                LiteDex.cmbPkmnList.Focus()
                Exit Sub
            End If
        Next

        lblMessage.Text = "No name holds """ & txtName.Text & """."
    End Sub

End Class
