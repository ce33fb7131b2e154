' Signing in, recovering a password and registering a manager, through login, Recuperer and Inscription.
Public Class ConnexionTests

    <Fact>
    Public Sub LeBonMotDePasseOuvreAcceuilAvecLeNomEtLaPhoto()
        Connecter("admin", "admin")
        Ui(Sub()
               Assert.True(Forms.Acceuil.Visible)
               Assert.Equal("Admin", Forms.Acceuil.UN.Text)
               Assert.NotNull(Forms.Acceuil.ID_PIC.Image)
               Assert.False(Forms.login.Visible)
               Forms.Acceuil.Hide()
           End Sub)
    End Sub

    <Fact>
    Public Sub UnResponsableSansPhotoSeConnecteAussi()
        Sql("delete from employe where id_employe=7")
        Sql("delete from connectionresponsable where id_employe=7")
        Sql("insert into employe (id_employe, nom_e) values (7, 'Resp7')")
        Sql("insert into connectionresponsable values (7, 'resp7', 'p7', 'resp7@example.com')")
        Connecter("resp7", "p7")
        Ui(Sub()
               Assert.True(Forms.Acceuil.Visible)
               Assert.Equal("Resp7", Forms.Acceuil.UN.Text)
               ' A manager without a photo still signs in; the picture box is left empty.
               Assert.Null(Forms.Acceuil.ID_PIC.Image)
               Forms.Acceuil.Hide()
           End Sub)
    End Sub

    <Fact>
    Public Sub UnMauvaisMotDePasseMontreLBPASS_EtLesChampsVidesDeviennentRouges()
        ' Hidden first, so its being visible afterwards proves this attempt showed it.
        Ui(Sub() Forms.login.LBPASS.Visible = False)
        Connecter("admin", "faux")
        Ui(Sub()
               Assert.True(Forms.login.LBPASS.Visible)
               Assert.False(Forms.Acceuil.Visible)
           End Sub)
        ' Empty fields are filled with red prompts rather than tried as credentials.
        Connecter("", "")
        Ui(Sub()
               Assert.Equal("*Login", Forms.login.TB_LOGIN.Text)
               Assert.Equal(Color.Red, Forms.login.TB_LOGIN.ForeColor)
               Assert.Equal("*Mot de passe", Forms.login.TB_PASS.Text)
               Assert.Equal(Color.Red, Forms.login.TB_PASS.ForeColor)
           End Sub)
    End Sub

    <Fact>
    Public Sub UneAdresseConnueMontreLeMotDePasse_UneInconnueNon()
        Messages.Clear()
        Ui(Sub()
               ' A new instance, so nothing typed in an earlier test remains.
               Dim r As New Recuperer()
               r.Show()
               Saisir(r.TB_EMAIL, "inconnu@example.com")
               r.BT_REC.PerformClick()
               Assert.False(r.PASS.Visible)
               Saisir(r.TB_EMAIL, "admin@example.com")
               r.BT_REC.PerformClick()
               Assert.True(r.PASS.Visible)
               Assert.Equal("admin", r.PASS.Text)
               r.Close()
           End Sub)
        ' Only the unknown address produced a message; the known one reveals the password in PASS
        ' instead.
        Assert.Contains("Votre adresse email est incorrecte", Assert.Single(Messages))
    End Sub

    <Fact>
    Public Sub InscrireUnResponsable()
        Sql("delete from employe where id_employe=2")
        Sql("delete from connectionresponsable where id_employe=2")
        Sql("insert into employe (id_employe, nom_e, prenom_e) values (2, 'Ben Ali', 'Sami')")
        Messages.Clear()
        Ui(Sub()
               Dim f As New Inscription()
               f.Show()
               ' Non-numeric ID, an ID with no employee, a valid registration, then the same ID
               ' again, giving the four messages checked below in that order.
               For Each cas In {"abc", "99", "2", "2"}
                   Saisir(f.TB_ID, cas)
                   Saisir(f.TB_EMAIL, "sami@example.com")
                   Saisir(f.TB_LOGIN, "sami")
                   Saisir(f.TB_PASS, "secret")
                   ' PerformClick raises Click only when the button can be selected, which needs
                   ' it visible.
                   f.BT_VALD.Visible = True
                   f.BT_VALD.PerformClick()
               Next
               f.Close()
           End Sub)
        Assert.Equal({"ID de l'employé doit être numerique", "ID employe n'existe pas!", "Responsable ajouté", "existe deja dans la systeme"}, Messages)
        ' The password is stored as typed, with the login and address given.
        Assert.Equal("secret", Sql("select mot_passe v from connectionresponsable where identifiant=:1 and mail=:2 and id_employe=2", "sami", "sami@example.com"))
    End Sub
End Class
