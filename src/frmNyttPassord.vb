Public Class frmNyttPassord
    Private Sub btnTilbake_Click(sender As Object, e As EventArgs) Handles btnTilbake.Click
        ' Om knappen tilbake trykkes
        ' Gå tilbake til NyttPassord vindu. Selve programmet
        ' Og gjør alle felter tomme (Setter feltene til "")
        NyttPassordVindu.DialogResult = DialogResult.Cancel
        Form1.txtBrukernavn.Text = ""
        Form1.txtPassord.Text = ""
    End Sub

    Private Sub btnLoggInn_Click(sender As Object, e As EventArgs) Handles btnLoggInn.Click
        ' String.Equals keeps Nothing apart from an empty string, so empty fields don't match before a user is made.
        If String.Equals(txtNyttBrukernavn.Text, Brukernavn) And String.Equals(txtNyttPassord.Text, Passord) Then
            ' Du er nå på hei siden :)
            MsgBox("Du er nå på vei inn i det aller helligste", MsgBoxStyle.Information, "Gratulerer")
            ' Åpne Aller Helligste vinduet
            AllerHelligsteVindu.ShowDialog()

        Else
            ' A wrong entry clears both fields so the next try starts empty.
            MsgBox("Feil Brukernavn eller Passord", MsgBoxStyle.Critical, "Feil")
            txtNyttBrukernavn.Text = ""
            txtNyttPassord.Text = ""
        End If
    End Sub

    Private Sub btnAvslutt_Click(sender As Object, e As EventArgs) Handles btnAvslutt.Click
        ' Knappen som gjør at buttonen avslutter   
        ' Dersom bruker ønsker å avslutte
        If MessageBox.Show("Ønsker du å avslutte?", "Opplysning", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Application.Exit()
        End If
    End Sub
End Class
