Public Class frmAllerHelligste
    Private Sub btnAvslutt_Click(sender As Object, e As EventArgs) Handles btnAvslutt.Click
        ' Knappen som gjør at buttonen avslutter   
        ' Dersom bruker ønsker å avslutte
        If MessageBox.Show("Ønsker du å avslutte?", "Opplysning", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' Exits the whole app, including any hidden windows.
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Setting DialogResult ends the modal ShowDialog, enables the login window again and keeps the shared instance reusable.
    ''' </summary>
    Private Sub btnTilbake_Click(sender As Object, e As EventArgs) Handles btnTilbake.Click
        ' Dette er for å komme tilbake til NyttPassord vinduet
        ' Gjør at alle feltene som tidligere var skrevet inn, blir slettet
        AllerHelligsteVindu.DialogResult = DialogResult.Cancel
        NyttPassordVindu.txtNyttBrukernavn.Text = ""
        NyttPassordVindu.txtNyttPassord.Text = ""
    End Sub
End Class
