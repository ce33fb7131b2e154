Imports Oracle.ManagedDataAccess.Client

''' <summary>
''' Looks up the Mot_passe value stored for the entered e-mail in the ConnectionResponsable table
''' and shows it on the form. The e-mail box doubles as its own error display: a red placeholder
''' marks bad input, typing turns the text gray, and entering the box clears it.
''' </summary>
Public Class Recuperer
    Private Sub BT_REC_Click(sender As Object, e As EventArgs) Handles BT_REC.Click

        ' A red fore color means the box still holds the error placeholder, so clicking again
        ' without retyping is rejected too.
        If TB_EMAIL.Text = "" Or TB_EMAIL.ForeColor = Color.Red Then
            TB_EMAIL.ForeColor = Color.Red
            TB_EMAIL.Text = "*Adresse E-MAIL"
            BT_REC.Focus()
        Else

            Dim chaine As String = "Data Source=XE;User Id=system;Password=YOUR_DB_PASSWORD;"
            Dim con As New OracleConnection(chaine)
            con.Open()
            Dim ADRS_MAIL As New OracleParameter
            ADRS_MAIL.OracleDbType = OracleDbType.NVarchar2
            ADRS_MAIL.Value = TB_EMAIL.Text
            Dim comm As New OracleCommand
            comm.Connection = con
            comm.Parameters.Add(ADRS_MAIL)
            ' The single parameter binds by position, so the name :4 need not match anything.
            comm.CommandText = "select Mot_passe from ConnectionResponsable where Mail=:4 "
            comm.CommandType = CommandType.Text
            Dim reader As OracleDataReader = comm.ExecuteReader
            ' Only the first matching row is read, and on success the button is hidden so the
            ' lookup cannot be repeated.
            If reader.Read Then

                INF_PASS.Visible = True
                PASS.Text = CStr(reader.Item("Mot_passe"))
                PASS.Visible = True
                BT_REC.Enabled = False
                BT_REC.Visible = False
                con.Dispose()
            Else
                MessageBox.Show("Votre adresse email est incorrecte ou inexistante dans notre systeme vous devez la saisir correctement ou s'inscrire", "Adresse e-mail incorrecte", MessageBoxButtons.OK, MessageBoxIcon.Information)
                BT_REC.Focus()
                con.Dispose()
            End If
        End If

    End Sub

    Private Sub TB_EMAIL_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_EMAIL.KeyPress

        TB_EMAIL.ForeColor = Color.Gray
    End Sub

    Private Sub TB_EMAIL_Enter(sender As Object, e As EventArgs) Handles TB_EMAIL.Enter

        ' Clearing on entry removes the red placeholder before the user types.
        TB_EMAIL.ResetText()
    End Sub
End Class
