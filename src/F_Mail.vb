' Sends an email from the signed-in user's own address, with an optional attached file.
' BT_FCH_Click stores the chosen path in strFileName, and BT_ENVOYER_Click reads it on the next
' send. The send looks up the sender address in Oracle by the login form's identifier and takes
' the password from F_PASS. It then sends over SMTP with SSL on port 587, notifies, clears the
' fields and hides the form.
Imports System.Net.Mail
Imports System.Security.Permissions
Imports Oracle.ManagedDataAccess.Client
Imports DevExpress.XtraEditors
Public Class F_Mail
    Dim destinataire, motPasse As String
    Private Sub BT_FCH_Click(sender As Object, e As EventArgs) Handles BT_FCH.Click
        Dim dlg As New OpenFileDialog
        dlg.Title = "Choisir un fichier"
        dlg.InitialDirectory = "C:\"
        dlg.Filter = "All files (.)|*.*|All files (.)|*.*"
        ' Both filter entries are the same "*.*", so index 2 still lets any file be picked.
        dlg.FilterIndex = 2
        dlg.RestoreDirectory = True

        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' A cancelled dialog leaves any earlier path in place.
            strFileName = dlg.FileName
        End If
    End Sub
    ''' <summary>
    ''' Nothing or empty means the next message goes without an attachment.
    ''' </summary>
    Public strFileName As String
    Private Sub BT_ENVOYER_Click(sender As Object, e As EventArgs) Handles BT_Envoyer.Click


        Dim constr As String
        constr = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"
        Dim connection As New OracleConnection(constr)
        connection.Open()
        Dim param1 As New OracleParameter
        param1.OracleDbType = OracleDbType.Varchar2
        ' ODP.NET binds parameters by position unless told otherwise, so this value fills ":2".
        param1.Value = login.TB_LOGIN.Text
        Dim cmd1 As New OracleCommand
        cmd1.Connection = connection
        cmd1.Parameters.Add(param1)
        cmd1.CommandText = "select mail M  from connectionresponsable where identifiant=:2"
        cmd1.CommandType = CommandType.Text
        Dim r1 As OracleDataReader = cmd1.ExecuteReader
        r1.Read()


        Dim client As New System.Net.Mail.SmtpClient()
        Dim mail As New MailMessage
        motPasse = F_PASS.TB_PASSWORD_MAIL.Text
        ' The looked-up address serves as the SMTP user name as well as the sender.
        client.Credentials = New Net.NetworkCredential(r1.Item("M"), motPasse)
        client.Port = 587
        client.Host = My.Settings.SmtpHost

        mail = New MailMessage
        mail.From = New MailAddress(r1.Item("M"))
        ' The sender is always among the recipients, so each message also lands in their own
        ' inbox.
        mail.To.Add(r1.Item("M"))
        ' The reader's values are already copied into the message, so the connection can go.
        connection.Dispose()

        ' A recipient that is not an address, or an attachment that cannot be read, ends in the
        ' message below too.
        Try
            destinataire = TB_DESTINATAIRE.Text
            mail.To.Add(destinataire)

            mail.Subject = TB_OBJET.Text
            mail.Body = TB_DESCRIPTION.Text
            client.EnableSsl = True
            If Not String.IsNullOrEmpty(strFileName) Then
                Dim pieceJointe As New Attachment(strFileName)
                mail.Attachments.Add(pieceJointe)
            End If

            mail.Subject = TB_OBJET.Text


            client.Send(mail)
            NOTIFICATION1.Notifications(0).Body = "Le message a été envoyé a " + destinataire
            NOTIFICATION1.ShowNotification(NOTIFICATION1.Notifications(0))
            TB_DESTINATAIRE.ResetText()
            TB_OBJET.ResetText()
            TB_DESCRIPTION.ResetText()


            ' The attachment goes with this message only.
            strFileName = Nothing
            ' Hidden rather than closed, so the same form can be shown again.
            Me.Hide()

        Catch ex As Exception

            MessageBox.Show(ex.Message)
        Finally
            ' Releases the attached file.
            mail.Dispose()
            client.Dispose()
        End Try

    End Sub
End Class
