''' <summary>
''' Runs a small quiz with a login part: the first question compares a typed number with a fixed
''' answer and says right, too low or too high; the second checks which of three option buttons is
''' chosen; OK copies the typed name and password into Brukernavn and Passord; another button opens
''' NyttPassordVindu modally; exit asks for confirmation first.
''' </summary>
Public Class Form1



    Private Sub btnQuestion1_Click(sender As Object, e As EventArgs) Handles btnQuestion1.Click


        ' For input 44 the equality test fails and the next branch reports too low, while 50 falls
        ' through to the last branch as too high.
        Dim Svar As Decimal = 44.45D


        ' Each comparison converts the text to a number using the current culture, so the decimal
        ' separator follows the machine's settings. Text that is not a number counts as a wrong answer.
        If Not IsNumeric(txtQuestion1.Text) Then

            MsgBox("Det var feil", MsgBoxStyle.Critical, "Feil")

        ElseIf txtQuestion1.Text = Svar Then


            MsgBox("Det var rett svar", MsgBoxStyle.Information, "Gratulerer")

        ElseIf txtQuestion1.Text < Svar Then

            MsgBox("Svaret er for lavt", MsgBoxStyle.Critical, "Feil")

        ElseIf txtQuestion1.Text > Svar Then

            MsgBox("Svaret er for høyt", MsgBoxStyle.Critical, "Feil")


        End If

    End Sub

    Private Sub btnQuestion2_Click(sender As Object, e As EventArgs) Handles btnQuestion2.Click

        ' If no option button is checked, none of the branches match and no message appears.
        If optAnswer2.Checked = True Then


            MsgBox("Det var rett svar", MsgBoxStyle.Information, "Gratulerer")

        ElseIf optAnswer1.Checked = True Then

            MsgBox("Det var feil", MsgBoxStyle.Critical, "Feil")


        ElseIf optAnswer3.Checked = True Then

            MsgBox("Det var feil", MsgBoxStyle.Critical, "Feil")

        End If

    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        ' Only copies the text; nothing here checks that either field is filled in.
        Brukernavn = txtBrukernavn.Text
        Passord = txtPassord.Text


    End Sub

    Private Sub btnLoggInn_Click(sender As Object, e As EventArgs) Handles btnLoggInn.Click
        ' ShowDialog blocks this form until the dialog closes.
        NyttPassordVindu.ShowDialog()
    End Sub

    Private Sub btnAvslutt_Click(sender As Object, e As EventArgs) Handles btnAvslutt.Click




        If MessageBox.Show("Ønsker du å avslutte?", "Opplysning", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' Application.Exit returns to this handler after asking the forms to close, so Exit
            ' Sub ends it explicitly.
            Application.Exit()
            Exit Sub

        End If
    End Sub
End Class
