Imports ClosedXML.Excel
Imports DevExpress.XtraPrinting

' The employee screens reached from Acceuil's menu: F_RH (the list) and F_GE (the record).
Public Class EmployesTests
    ''' <summary>
    ''' The photo column of employee 1, read once when the class is first used; every seeded
    ''' employee gets this same value, test 520 is given it through the file dialog, and Ligne
    ''' compares against it.
    ''' </summary>
    Private Shared ReadOnly Photo As String = CStr(Sql("select photo v from employe where id_employe=1"))

    ' Employees 501-504 (501 and 502 in department Essais5) exist before the screens load their lists.
    Public Sub New()
        ' xUnit builds a new instance for each test, so this runs before every test; clearing the
        ' whole 500-599 range also removes 510-512 and 520-521 added by tests and brings back 504
        ' after the deletion test.
        Sql("delete from employe where id_employe between 500 and 599")
        For i = 501 To 504
            ' Parameters bind by position: :1 the id, :2 the name, :3 the department, :4 the
            ' photo; for i = 501 and 502 the If gives Essais5, for 503 and 504 Autre5.
            Sql("insert into employe values (:1, :2, 'Prénom', date '1990-05-06', 'H', :3, 'CDI', date '2020-01-01', date '2030-01-01', 20, :4)",
                i, "Nom" & i, If(i < 503, "Essais5", "Autre5"), Photo)
        Next
        Connecter("admin", "admin")
    End Sub

    ''' <summary>
    ''' Forms.F_RH is the default instance of the UI thread, so a test may get the form a previous
    ''' test left, with its selection and grid as they were.
    ''' </summary>
    Private Shared Function Liste() As F_RH
        Forms.Acceuil.BT_RH.PerformClick()
        Return Forms.F_RH
    End Function

    ''' <summary>
    ''' Reads the ID cell of each row GridView1 currently shows, in its displayed order; an empty
    ''' grid gives an empty list.
    ''' </summary>
    Private Shared Function Ids(f As F_RH) As List(Of Integer)
        Return Enumerable.Range(0, f.GridView1.RowCount).Select(Function(r) CInt(f.GridView1.GetRowCellValue(r, f.GridView1.Columns("ID")))).ToList()
    End Function

    ''' <summary>
    ''' The editing tests drive this inner DataGridView rather than GridView1; Single throws, and
    ''' the test fails, when DG_EMP holds none or several.
    ''' </summary>
    Private Shared Function Grille(f As F_RH) As DataGridView
        Return f.DG_EMP.Controls.OfType(Of DataGridView)().Single()
    End Function

    ' Shows department Essais5 with F_RH's Afficher.
    Private Shared Function Essais5() As F_RH
        Dim f = Liste()
        ' Selecting by value needs "Essais5" among the combo's items, which the seeded rows 501
        ' and 502 provide.
        f.CBOX_DEP.SelectedItem = "Essais5"
        Cliquer(f.BT_AFFICHER)
        Return f
    End Function

    <Fact>
    Public Sub ChargerMontreTousLesEmployes_LIDNeSeModifiePas()
        Ui(Sub()
               Dim f = Liste()
               f.BT_Charger.PerformClick()
               ' Charger lists the whole table, so the row count is compared with a database count
               ' rather than with the four seeded rows.
               Assert.Equal(CInt(Sql("select count(*) v from employe")), f.GridView1.RowCount)
               Assert.Contains(504, Ids(f))
               Dim g = Grille(f)
               g.CurrentCell = g("ID", 0)
               ' BeginEdit(True) returns False on a read-only cell, so the ID cell must refuse
               ' editing while the NOM cell accepts it; CancelEdit then drops the open edit.
               Assert.False(g.BeginEdit(True))
               g.CurrentCell = g("NOM", 0)
               Assert.True(g.BeginEdit(True))
               g.CancelEdit()
           End Sub)
    End Sub

    <Fact>
    Public Sub ChercherMontreLEmployeDeCetID()
        Ui(Sub()
               Dim f = Liste()
               Saisir(f.TB_ID, "503")
               Cliquer(f.BT_Chercher)
               ' Searching 503 must leave exactly one row, that employee's.
               Assert.Equal({503}, Ids(f))
               Assert.Equal("Nom503", f.GridView1.GetRowCellValue(0, f.GridView1.Columns("NOM")))
               ' Only the boxes raised by the non-numeric search are kept.
               Messages.Clear()
               Saisir(f.TB_ID, "abc")
               Cliquer(f.BT_Chercher)
           End Sub)
        ' Checked after Ui returns, once Repondre has closed the modal box: one box whose text is
        ' the prompt, a line break and the Oracle invalid-number error.
        Assert.Equal({"Veuillez entrer l'ID de l'employé à chercher" & vbCrLf & "ORA-01722: invalid number"}, Messages)
    End Sub

    <Fact>
    Public Sub AfficherMontreLeDepartementChoisiDansLaListe()
        ' Sorted because the test does not rely on the grid's order; 503 and 504 are in Autre5 and
        ' must not appear.
        Ui(Sub() Assert.Equal({501, 502}, Ids(Essais5()).OrderBy(Function(i) i)))
    End Sub

    <Fact>
    Public Sub EnregistrerEcritLesLignesModifieesDansLaGrille()
        Ui(Sub()
               Dim f = Liste()
               f.BT_Charger.PerformClick()
               Dim g = Grille(f)
               ' The position of 502 in GridView1 is used as a row index in the inner grid, which
               ' relies on both listing rows in the same order.
               g.CurrentCell = g("NOM", Ids(f).IndexOf(502))
               g.BeginEdit(True)
               ' Text typed into the editing control only reaches the cell on EndEdit, before
               ' Enregister writes it.
               g.EditingControl.Text = "Renommé"
               g.EndEdit()
               f.BT_Enregister.PerformClick()
           End Sub)
        Assert.Equal("Renommé", Sql("select nom_e v from employe where id_employe=502"))
        ' 501 was not edited and must keep its seeded name.
        Assert.Equal("Nom501", Sql("select nom_e v from employe where id_employe=501"))
    End Sub

    <Fact>
    Public Sub ExporterEcritLesTitresEtLesLignesDeLaGrilleEnXlsx()
        Dim xlsx = IO.Path.Combine(IO.Path.GetTempPath(), "employes5.xlsx")
        ' A file left by an earlier run could otherwise pass the checks; File.Delete does nothing
        ' when the file is missing.
        IO.File.Delete(xlsx)
        Dim titres As New List(Of String), lignes As New List(Of Integer)
        Ui(Sub()
               Dim f = Essais5()
               titres.AddRange(f.GridView1.Columns.Select(Function(c) c.Caption))
               lignes.AddRange(Ids(f))
               ' Answers the save dialog of the export; Repondre sets Fichier back to Nothing once
               ' used.
               Fichier = xlsx
               f.BT_export.PerformClick()
           End Sub)
        Using wb As New XLWorkbook(xlsx)
            Dim ws = wb.Worksheet(1)
            ' The first titres.Count cells of row 1 must hold the grid's captions in the same
            ' order.
            Assert.Equal(titres, ws.Row(1).Cells(1, titres.Count).Select(Function(c) c.GetString()))
            ' Column 1 from row 2 down holds the IDs in grid order.
            Assert.Equal(lignes, ws.Column(1).CellsUsed().Skip(1).Select(Function(c) c.GetValue(Of Integer)()))
            ' IndexOf is 0-based and cells 1-based: if NOM is the second caption, IndexOf gives 1
            ' and the name is read from cell (2, 2) of the first data row.
            Assert.Equal("Nom" & lignes(0), ws.Cell(2, titres.IndexOf("NOM") + 1).GetString())
            ' GetDateTime requires a real date cell, not the date written as text.
            Assert.Equal(#5/6/1990#, ws.Cell(2, titres.IndexOf("DATE_NAISSANCE") + 1).GetDateTime())
        End Using
    End Sub

    <Fact>
    Public Sub ImprimerMontreLEnTeteLesLignesEtLePiedDansLApercu()
        ' Cleared so a preview kept from an earlier test cannot satisfy the checks; Repondre
        ' stores the document when the preview opens.
        Apercu = Nothing
        Ui(Sub() Essais5().BT_imprimer.PerformClick())
        ' Text bricks of every page, in page order.
        Dim textes = CType(Apercu, BrickDocument).Pages.SelectMany(Function(p) p).OfType(Of TextBrick)().Select(Function(b) b.Text).ToList()
        Dim ligne = textes.IndexOf("Nom502")
        ' Order on the sheet: the title before the DÉPARTEMENT heading, the heading before the row
        ' Nom502, the footer after it; a missing text gives IndexOf -1, below each lower bound.
        Assert.InRange(textes.IndexOf("FICHE GESTION EMPLOYE"), 0, textes.IndexOf("DÉPARTEMENT") - 1)
        Assert.InRange(textes.IndexOf("DÉPARTEMENT"), 0, ligne - 1)
        Assert.InRange(textes.IndexOf("BRIBENOR Version Beta 1.0"), ligne + 1, textes.Count)
    End Sub

    <Fact>
    Public Sub AnnulerVideLaGrilleEtLeChoix()
        Ui(Sub()
               Dim f = Essais5()
               f.BT_annuler.PerformClick()
               Assert.Equal(0, f.GridView1.RowCount)
               Assert.Equal(-1, f.CBOX_DEP.SelectedIndex)
               Assert.False(f.BT_Enregister.Enabled)
           End Sub)
    End Sub

    <Fact>
    Public Sub CliquerLaPageRemetLeTexteIndicatif_CliquerLaBoiteLEfface()
        Ui(Sub()
               Dim f = Liste()
               Saisir(f.TB_ID, "501")
               ' Clicking the form itself, outside the box, must put back the hint text even
               ' though 501 was typed.
               Cliquer(f)
               Assert.Equal("Chercher", f.TB_ID.Text)
               Cliquer(f.TB_ID)
               Assert.Equal("", f.TB_ID.Text)
           End Sub)
    End Sub

    Private Shared Function Fiche(id As Integer) As F_GE
        Forms.Acceuil.BT_GE.PerformClick()
        ' Saisir focuses the box first, as a user would, before the number is typed and searched.
        Saisir(Forms.F_GE.TB_ID, CStr(id))
        Forms.F_GE.BT_Chercher.PerformClick()
        Return Forms.F_GE
    End Function

    ' The rows of employe with these values (columns in the table's order, from nom_e; dates as yyyy-mm-dd).
    Private Shared Function Ligne(id As Integer, ParamArray valeurs() As Object) As Object
        ' Returns the count, 0 or 1, as the database gives it; the id is prepended to valeurs to
        ' fill :1 to :11 in order, and photo=:11 can never match a null photo.
        Return Sql("select count(*) v from employe where id_employe=:1 and nom_e=:2 and prenom_e=:3 and date_ns=:4 and sexe=:5 and departement=:6" &
                   " and type_contrat=:7 and date_debut_contrat=:8 and date_fin_contrat=:9 and nb_conge=:10 and photo=:11", {CObj(id)}.Concat(valeurs).ToArray())
    End Function

    <Fact>
    Public Sub ChercherParLeNumeroOuDansLaListeRemplitLaFiche()
        Ui(Sub()
               Dim f = Fiche(501)
               Assert.Equal({"Nom501", "Prénom", "Essais5", "CDI", "20"}, {f.TB_nom.Text, f.TB_prenom.Text, f.TB_depart.Text, f.TB_type_contrat.Text, f.TB_conge.Text})
               ' DateTimePicker3 holds the birth date, 1 the contract start, 2 its end.
               Assert.Equal({#5/6/1990#, #1/1/2020#, #1/1/2030#}, {f.DateTimePicker3.Value, f.DateTimePicker1.Value, f.DateTimePicker2.Value})
               Assert.True(f.H.Checked)
               Assert.NotNull(f.PB_Photo.Image)
               Assert.True(f.BT_Modifier.Enabled)
               ' Choosing a number in EMP_Menu must refill the record without pressing Chercher.
               f.EMP_Menu.SelectedItem = "503"
               Assert.Equal({"503", "Nom503", "Autre5"}, {f.TB_ID.Text, f.TB_nom.Text, f.TB_depart.Text})
           End Sub)
    End Sub

    ' 510's photo file is missing and 511 has none: both show and print without a photo.
    <Fact>
    Public Sub UnEmployeSansFichierPhotoSAfficheEtSImprime()
        ' 510's photo column names a path that does not exist.
        Sql("insert into employe values (510, 'Nom510', 'Prénom', date '1990-05-06', 'H', 'Autre5', 'CDI', date '2020-01-01', date '2030-01-01', 20, '/nulle/part.png')")
        ' 511 copies 510 but leaves photo out of the column list, so its photo is null.
        Sql("insert into employe (id_employe, nom_e, prenom_e, date_ns, sexe, departement, type_contrat, date_debut_contrat, date_fin_contrat, nb_conge)" &
            " select 511, 'Nom511', prenom_e, date_ns, sexe, departement, type_contrat, date_debut_contrat, date_fin_contrat, nb_conge from employe where id_employe=510")
        Messages.Clear()
        Ui(Sub()
               ' Setting the default instance to Nothing makes Fiche open a new F_GE, with no
               ' photo kept from an earlier test.
               Forms.F_GE = Nothing
               Dim f = Fiche(510)
               Assert.Equal("Nom510", f.TB_nom.Text)
               Assert.Null(f.PB_Photo.Image)
               Assert.True(f.BT_Modifier.Enabled)
               f.BT_Imprimer.PerformClick()
               f.EMP_Menu.SelectedItem = "511"
               Assert.Equal("Nom511", f.TB_nom.Text)
               Assert.True(f.BT_Modifier.Enabled)
           End Sub)
        ' No message box may appear while showing, printing or switching these records.
        Assert.Empty(Messages)
    End Sub

    ' A lookup that fails on the record (no end of contract) tells why.
    <Fact>
    Public Sub UneFicheIllisibleMontreLErreur()
        ' date_fin_contrat is left out, so the end of contract is null.
        Sql("insert into employe (id_employe, nom_e, prenom_e, date_ns, sexe, departement, type_contrat, date_debut_contrat, nb_conge)" &
            " values (512, 'Nom512', 'Prénom', date '1990-05-06', 'H', 'Autre5', 'CDI', date '2020-01-01', 20)")
        Messages.Clear()
        Ui(Sub() Fiche(512))
        ' Assert.Single returns the one box's text, which must mention DBNull.
        Assert.Contains("DBNull", Assert.Single(Messages))
    End Sub

    ' A number typed after a lookup is not the record shown: Modifier and Supprimer wait for its lookup.
    <Fact>
    Public Sub UnAutreNumeroSaisiNeModifieNiNeSupprimeLaFicheAffichee()
        Ui(Sub()
               Dim f = Fiche(501)
               Saisir(f.TB_ID, "503")
               ' Both buttons must be off as soon as another number is typed over the record
               ' shown.
               Assert.False(f.BT_Modifier.Enabled Or f.BT_Supprimer.Enabled)
           End Sub)
    End Sub

    <Fact>
    Public Sub AjouterSansPhotoNeGardePasCelleDeLaFichePrecedente()
        Ui(Sub()
               ' 501 is shown first so that its photo would still be on the form when 521 is
               ' added.
               Fiche(501)
               Dim f = Fiche(521)
               f.BT_Ajouter.PerformClick()
               Saisir(f.TB_nom, "Nouveau")
               f.BT_Enregistrer.PerformClick()
           End Sub)
        ' Checked with "is null" because Ligne's photo=:11 cannot match a null.
        Assert.Equal(1, Compte("select count(*) v from employe where id_employe=521 and photo is null"))
    End Sub

    <Fact>
    Public Sub AjouterPuisEnregistrerInsereLEmployeAvecSaPhoto()
        Messages.Clear()
        Ui(Sub()
               Dim f = Fiche(520)
               f.BT_Ajouter.PerformClick()
               Saisir(f.TB_nom, "Nouveau")
               Saisir(f.TB_prenom, "Venu")
               ' F is the female option; Ligne expects sexe "F".
               f.F.PerformClick()
               Saisir(f.TB_depart, "Essais5")
               Saisir(f.TB_type_contrat, "CDD")
               Saisir(f.TB_conge, "7")
               f.DateTimePicker3.Value = #3/4/1995#
               f.DateTimePicker1.Value = #1/2/2024#
               f.DateTimePicker2.Value = #12/31/2025#
               ' Answers the open dialog raised by BT_Photo with the photo path, which Ligne
               ' expects in the new row.
               Fichier = Photo
               f.BT_Photo.PerformClick()
               f.BT_Enregistrer.PerformClick()
               ' The new number must be in EMP_Menu right after saving.
               Assert.Contains("520", f.EMP_Menu.Items.Cast(Of String)())
           End Sub)
        Assert.Equal({"Employé a éte ajouté"}, Messages)
        Assert.Equal(1, CInt(Ligne(520, "Nouveau", "Venu", "1995-03-04", "F", "Essais5", "CDD", "2024-01-02", "2025-12-31", 7, Photo)))
    End Sub

    <Fact>
    Public Sub ModifierPuisEnregistrerMetAJourLEmploye()
        Messages.Clear()
        Ui(Sub()
               Dim f = Fiche(502)
               f.BT_Modifier.PerformClick()
               Saisir(f.TB_nom, "Changé")
               f.F.PerformClick()
               f.DateTimePicker2.Value = #6/30/2031#
               f.BT_Enregistrer.PerformClick()
           End Sub)
        ' The expected text ends with a space, as the box shows it.
        Assert.Equal({"Employé a éte modifié "}, Messages)
        Assert.Equal(1, CInt(Ligne(502, "Changé", "Prénom", "1990-05-06", "F", "Essais5", "CDI", "2020-01-01", "2031-06-30", 20, Photo)))
    End Sub

    <Fact>
    Public Sub SupprimerApresLeOuiSeulement()
        ' Finally puts Reponse back to OK even when an assertion fails, so the next tests' boxes
        ' are answered as usual.
        Try
            Ui(Sub()
                   Dim f = Fiche(504)
                   ' Answering No must leave the row in place.
                   Reponse = DialogResult.No
                   f.BT_Supprimer.PerformClick()
                   Assert.Equal(1, CInt(Sql("select count(*) v from employe where id_employe=504")))
                   Reponse = DialogResult.Yes
                   f.BT_Supprimer.PerformClick()
                   Assert.DoesNotContain("504", f.EMP_Menu.Items.Cast(Of String)())
               End Sub)
        Finally
            Reponse = DialogResult.OK
        End Try
        ' Checked after Ui returns, once the Yes answer has been acted on.
        Assert.Equal(0, CInt(Sql("select count(*) v from employe where id_employe=504")))
    End Sub

    ' PDF files cups-pdf wrote: to the printing user's ~/PDF, or to its folder for anonymous jobs.
    Private Shared Function Pdfs() As String()
        ' Folders that do not exist are dropped first, since Directory.GetFiles throws on them.
        Return {Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "/PDF", "/var/spool/cups-pdf/ANONYMOUS"}.
            Where(AddressOf IO.Directory.Exists).SelectMany(Function(d) IO.Directory.GetFiles(d, "*.pdf")).ToArray()
    End Function

    Private Shared Function Texte(pdf As String) As String
        ' "-" makes pdftotext write the text to standard output; the path is quoted in case it
        ' holds spaces, and ReadToEnd waits until the output closes.
        Using p = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Return p.StandardOutput.ReadToEnd()
        End Using
    End Function

    <Fact>
    Public Sub ImprimerEcritLaFicheEnPdf()
        ' PDFs already there are ignored, whatever an earlier run left.
        Dim avant = Pdfs()
        Ui(Sub() Fiche(503).BT_Imprimer.PerformClick())
        Dim pdf As String = Nothing
        ' The file may appear after the click returns: up to 60 tries 500 ms apart, about 30
        ' seconds, for a new PDF containing Nom503.
        For i = 1 To 60
            pdf = Pdfs().Except(avant).FirstOrDefault(Function(p) Texte(p).Contains("Nom503"))
            If pdf IsNot Nothing Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Assert.NotNull(pdf)
        Dim feuille = Texte(pdf)
        IO.File.Delete(pdf)
        ' Labels and values the sheet must show; sexe H is printed as "Homme".
        For Each s In {"Employe :", "503", "2) Nom :", "Prénom", "Homme", "CDI", "9) Jours du conge :", "20", "10) Département :", "Autre5"}
            Assert.Contains(s, feuille)
        Next
    End Sub
End Class
