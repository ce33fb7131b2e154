Imports MetroFramework
Public Class F_PASS

    Private Sub BT_SUIV_Click(sender As Object, e As EventArgs) Handles BT_SUIV.Click
        ' Only an empty entry is refused; spaces pass.
        If TB_PASSWORD_MAIL.Text = "" Then
            MsgBox("Il faut entrer votre mot de passe")
        Else
            ' Hidden, not closed, so the typed text is kept.
            Me.Hide()
            F_Mail.Show()

            TB_PASSWORD_MAIL.UseSystemPasswordChar = False

        End If

    End Sub

    Private Sub F_PASS_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        TB_PASSWORD_MAIL.UseSystemPasswordChar = True
    End Sub
End Class
