' The account and system screens reached from Acceuil's menu: ChangerPasse, F_changerMail, F_SYSTEM, F_NAVIGATION.
Public Class ComptesTests

    ''' <summary>
    ''' Replaces any employee and manager with this ID, copies employee 1's photo onto the new one
    ''' and signs in with the new credentials.
    ''' </summary>
    Private Shared Sub Responsable(id As Integer, identifiant As String, passe As String)
        Sql("delete from employe where id_employe=:1", id)
        Sql("delete from connectionresponsable where id_employe=:1", id)
        ' The insert copies from employee 1, so without that employee no employee row is created.
        Sql("insert into employe (id_employe, nom_e, photo) select :1, :2, photo from employe where id_employe=1", id, identifiant)
        Sql("insert into connectionresponsable values (:1, :2, :3, :4)", id, identifiant, passe, identifiant & "@example.com")
        Connecter(identifiant, passe)
    End Sub

    <Fact>
    Public Sub ChangerLeMotDePasse()
        Responsable(3, "resp3", "ancien")
        Ui(Sub()
               Forms.Acceuil.BT_PASSE.PerformClick()
               Dim f = Forms.ChangerPasse
               Assert.True(f.Visible)
               ' Confirmation differs from the new password, so the screen shows LB_PASS_DIFF.
               f.TB_PASS_ACTUEL.Text = "ancien" : f.TB_PASS_NV.Text = "neuf" : f.TB_PASS_CONFIRM.Text = "autre"
               f.BT_MODIF_PASS.PerformClick()
               Assert.True(f.LB_PASS_DIFF.Visible)
               ' A wrong current password shows LB_PASS_INCORRECT and leaves the stored password
               ' unchanged, as the next check shows.
               f.TB_PASS_ACTUEL.Text = "faux" : f.TB_PASS_CONFIRM.Text = "neuf"
               f.BT_MODIF_PASS.PerformClick()
               Assert.True(f.LB_PASS_INCORRECT.Visible)
               Assert.Equal("ancien", Sql("select mot_passe v from connectionresponsable where id_employe=3"))
               f.TB_PASS_ACTUEL.Text = "ancien"
               ' A successful change leaves Acceuil and goes back to login.
               f.BT_MODIF_PASS.PerformClick()
               Assert.False(Forms.Acceuil.Visible)
               Assert.True(Forms.login.Visible)
           End Sub)
        Assert.Equal("neuf", Sql("select mot_passe v from connectionresponsable where id_employe=3"))
    End Sub

    <Fact>
    Public Sub ChangerLAdresseMail()
        Responsable(4, "resp4", "p4")
        Messages.Clear()
        Ui(Sub()
               Forms.Acceuil.BT_MAIL.PerformClick()
               ' Clicking with the field empty gives the first expected message.
               Forms.F_changerMail.BT_MODIF_MAIL.PerformClick()
               Forms.F_changerMail.MT_MODIF_MAIL.Text = "nouvelle@example.com"
               Forms.F_changerMail.BT_MODIF_MAIL.PerformClick()
               Assert.False(Forms.F_changerMail.Visible)
           End Sub)
        Assert.Equal({"Il faut entrer une nouvelle adresse e_mail", "Votre adresse e_mail a été modifié"}, Messages)
        Assert.Equal("nouvelle@example.com", Sql("select mail v from connectionresponsable where id_employe=4"))
    End Sub

    <Fact>
    Public Sub LesReglagesDuSystemeArriventDansAcceuil()
        Connecter("admin", "admin")
        Messages.Clear()
        ' GetTempFileName creates an empty file; appending ".png" gives a separate path for the
        ' bitmap.
        Dim logo As String = IO.Path.GetTempFileName() & ".png"
        ' The 7×5 size is what identifies this logo in Acceuil afterwards.
        Using b As New Bitmap(7, 5)
            b.Save(logo, Imaging.ImageFormat.Png)
        End Using
        Ui(Sub()
               Forms.Acceuil.BT_SYSTEM.PerformClick()
               Dim f = Forms.F_SYSTEM
               Assert.True(f.Visible)
               Assert.Same(Forms.Acceuil.P2_CONTENU, f.Parent)
               ' Activating with empty fields only shows the message and changes nothing.
               f.Activer.PerformClick()
               Assert.Equal({"Il faut remplir tous les champs"}, Messages)
               Fichier = logo
               f.BT_PARCOURIR.PerformClick()
               f.TB_MDAVIC.Text = "Société X"
               ' "Vert" must turn both of Acceuil's gradient panels Green.
               f.CB_COULEUR.SelectedItem = "Vert"
               f.Activer.PerformClick()
               Assert.Equal("Société X", Forms.Acceuil.LB_MDAVIC.Text)
               Assert.Equal(New Size(7, 5), Forms.Acceuil.PictureBox1.Image.Size)
               Assert.Equal(Color.Green, Forms.Acceuil.P1_MENU.GradientBottomLeft)
               Assert.Equal(Color.Green, Forms.Acceuil.P3_SLIDE.GradientBottomLeft)
               ' Opening another menu screen hides F_SYSTEM and puts F_NAVIGATION in the same
               ' panel.
               Forms.Acceuil.BT_NAVIGATION.PerformClick()
               Assert.False(f.Visible)
               Assert.Same(Forms.Acceuil.P2_CONTENU, Forms.F_NAVIGATION.Parent)
           End Sub)
        ' Only the empty-fields message was shown; the successful activation adds none.
        Assert.Single(Messages)
    End Sub
End Class
