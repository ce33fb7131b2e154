' Sending mail through F_PASS and F_Mail to the stand-in mail server of stubs/start-mail.sh.
Public Class MailTests
    Private Const Boite As String = "/var/lib/egrh-mail"

    ' Writes a message in F_Mail after giving the password in F_PASS; gives the .eml that arrived.
    Private Shared Function Envoyer(objet As String, pieceJointe As String) As String
        Dim avant = IO.Directory.GetFiles(Boite)
        Ui(Sub()
               Forms.F_PASS.Show()
               Forms.F_PASS.TB_PASSWORD_MAIL.Text = "secret"
               Forms.F_PASS.BT_SUIV.PerformClick()
               Dim f = Forms.F_Mail
               If pieceJointe IsNot Nothing Then
                   Fichier = pieceJointe
                   ' The open dialog for the attachment is answered with Fichier; with Nothing
                   ' this is skipped and the message has no attachment.
                   Cliquer(f.BT_FCH)
               End If
               f.TB_DESTINATAIRE.Text = "a@example.com,b@example.com"
               f.TB_OBJET.Text = objet
               f.TB_DESCRIPTION.Text = "Bonjour, voici le rapport."
               f.BT_Envoyer.PerformClick()
               ' The form hides after a send; on failure the message lists the boxes shown.
               Assert.True(Not f.Visible, String.Join("|", Messages))
           End Sub)
        ' Single fails unless exactly one new file arrived.
        Return IO.File.ReadAllText(IO.Directory.GetFiles(Boite).Except(avant).Single())
    End Function

    <Fact>
    Public Sub UnMessageArriveAvecSaPieceJointe_LeSuivantSansElle()
        Sql("delete from employe where id_employe=6")
        Sql("delete from connectionresponsable where id_employe=6")
        Sql("insert into employe (id_employe, nom_e, photo) select 6, 'Resp6', photo from employe where id_employe=1")
        ' Gives the login resp6/p6 used just below and the address the tests expect as sender.
        Sql("insert into connectionresponsable values (6, 'resp6', 'p6', 'resp6@example.com')")
        Connecter("resp6", "p6")
        Messages.Clear()
        Ui(Sub()
               Forms.F_PASS.Show()
               Forms.F_PASS.TB_PASSWORD_MAIL.Text = ""
               Forms.F_PASS.BT_SUIV.PerformClick()
               ' With an empty password F_Mail must not open, and one box asks for it.
               Assert.False(Forms.F_Mail.Visible)
           End Sub)
        Assert.Equal({"Il faut entrer votre mot de passe"}, Messages)

        Dim piece As String = IO.Path.Combine(IO.Path.GetTempPath(), "rapport.txt")
        IO.File.WriteAllText(piece, "contenu du rapport")
        Dim premier As String = Envoyer("Rapport RH", piece)
        Assert.Contains("From: resp6@example.com", premier)
        ' The sender is also among the recipients.
        Assert.Matches("To: .*resp6@example.com.*", premier)
        Assert.Contains("a@example.com", premier)
        Assert.Contains("b@example.com", premier)
        Assert.Contains("Subject: Rapport RH", premier)
        Assert.Contains("Bonjour, voici le rapport.", premier)
        Assert.Contains("rapport.txt", premier)

        Dim second As String = Envoyer("Sans piece", Nothing)
        Assert.Contains("Subject: Sans piece", second)
        Assert.DoesNotContain("rapport.txt", second)
        ' Only the password box from the start is allowed; the two sends add none.
        Assert.Empty(Messages.Skip(1))

        ' No recipient: the error is shown and the message stays to be completed.
        Messages.Clear()
        Ui(Sub()
               Forms.F_Mail.Show()
               Forms.F_Mail.TB_DESTINATAIRE.Text = ""
               Forms.F_Mail.BT_Envoyer.PerformClick()
               Assert.True(Forms.F_Mail.Visible)
               ' Hidden again so later tests start with F_Mail closed.
               Forms.F_Mail.Hide()
           End Sub)
        Assert.Single(Messages)
    End Sub
End Class
