' Updates the mail column in connectionresponsable for the identifiant typed in the login form,
' after refusing an empty new address; on success the form is hidden and a confirmation shown, on
' any database error a failure message.
Imports System.Windows.Forms
Imports Oracle.ManagedDataAccess.Client

Public Class F_changerMail
    Private Sub BT_MODIF_MAIL_Click(sender As Object, e As EventArgs) Handles BT_MODIF_MAIL.Click
        If MT_MODIF_MAIL.Text = "" Then
            MsgBox("Il faut entrer une nouvelle adresse e_mail") ' message d'erreur
        Else
            ' connexion 
            Dim conString As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"
            Dim con As New OracleConnection(conString)
            con.Open()
            Dim d As OracleParameter = New OracleParameter
            d.OracleDbType = OracleDbType.NVarchar2
            d.Value = MT_MODIF_MAIL.Text

            Dim d1 As OracleParameter = New OracleParameter
            d1.OracleDbType = OracleDbType.NVarchar2
            d1.Value = login.TB_LOGIN.Text

            Dim cmd As New OracleCommand
            cmd.Connection = con
            ' modifier le mail dans connection 
            cmd.Parameters.Add(d)
            cmd.Parameters.Add(d1)
            ' Parameters bind by position by default, so the first added, the new mail, fills :4
            ' and the second, the login, fills :2.
            cmd.CommandText = "UPDATE connectionresponsable set mail=:4 where identifiant=:2"
            cmd.CommandType = CommandType.Text
            ' The connection is disposed in both branches; the text box is cleared only on
            ' success.
            Try
                Dim dr As OracleDataReader = cmd.ExecuteReader
                dr.Read()
                MT_MODIF_MAIL.ResetText()
                Me.Hide()
                MessageBox.Show("Votre adresse e_mail a été modifié", "Modification effectué", MessageBoxButtons.OK, MessageBoxIcon.Information)
                con.Dispose()
            Catch
                con.Dispose()
                MsgBox("Erreur de modification")

            End Try
        End If
    End Sub

End Class
