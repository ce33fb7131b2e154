Imports DevExpress.XtraPrinting

' F_POINTAGE, the day's late clockings, opened from Acceuil's menu.
Public Class PointageTests
    ''' <summary>
    ''' Employee 700+i is named Noms(i); the tests keep only rows with these names, since the list
    ''' also holds other employees.
    ''' </summary>
    Private Shared ReadOnly Noms As String() = {"Retard700", "Ponctuel701", "Manuel702", "Hier703"}

    ' Employees 700 to 703 (10 days of leave each) clocked in: today 8:20, today 8:15 and by hand, today by hand
    ' only, yesterday 8:30. Signs in, opens F_POINTAGE with the menu button and presses Charger.
    Private Shared Function Ouvrir() As F_POINTAGE
        Sql("delete from pointage where id_employe between 700 and 799")
        Sql("delete from employe where id_employe between 700 and 799")
        ' Today's calendrier row is recreated as a working day.
        Sql("delete from calendrier where jour=:1", Date.Today)
        Sql("insert into calendrier (jour, type_j) values (:1, 'Travail')", Date.Today)
        For i = 0 To 3
            Sql("insert into employe (id_employe, nom_e, prenom_e, nb_conge) values (:1, :2, 'Test', 10)", 700 + i, Noms(i))
        Next
        ' Each array is the id, the day offset from today, the machine hour and minute, and the
        ' manual hour; for example 701 came at 8:15 by machine with a manual hour of 8, 703 came
        ' yesterday.
        For Each p In {New Object() {700, 0, 8, 20, Nothing}, New Object() {701, 0, 8, 15, 8}, New Object() {702, 0, Nothing, Nothing, 8}, New Object() {703, -1, 8, 30, Nothing}}
            Sql("insert into pointage (id_employe, jour, heure_e_machine, min_e_machine, heure_e_manuelle) values (:1, :2, :3, :4, :5)",
                p(0), Date.Today.AddDays(CInt(p(1))), p(2), p(3), p(4))
        Next
        Connecter("admin", "admin")
        ' Ui(Of T) returns the form built on the UI thread to the test.
        Return Ui(Function()
                      Forms.Acceuil.BT_POINTAGE.PerformClick()
                      Forms.F_POINTAGE.BT_Charger_FPOINT.PerformClick()
                      Return Forms.F_POINTAGE
                  End Function)
    End Function

    <Fact>
    Public Sub ChargerListeLesRetardsDeLaJourneeEtLesEntreesManuelles()
        Dim f = Ouvrir()
        Ui(Sub()
               ' The screen is hosted in Acceuil's P2_CONTENU panel.
               Assert.Same(Forms.Acceuil.P2_CONTENU, f.Parent)
               Assert.True(f.Visible)
               Dim v = f.DG_FPOINT_G
               Dim lignes = Enumerable.Range(0, v.RowCount).Where(Function(r) Noms.Contains(v.GetRowCellValue(r, v.Columns("NOM")))).
                   Select(Function(r) v.GetRowCellValue(r, v.Columns("NOM")) & " " & v.GetRowCellValue(r, v.Columns("JOUR_CONGÉ")))
               ' Expected: 700 (8:20) and 702 (manual only), each with 10 days of leave; 701
               ' (8:15) and 703 (yesterday) are not listed.
               Assert.Equal({"Manuel702 10", "Retard700 10"}, lignes.OrderBy(Function(t) t))
               Assert.True(f.BT_EXPORT_FPOINT.Enabled And f.BT_IMPRIMER_FPOINT.Enabled And f.BT_annuler_FPOINT.Enabled)
           End Sub)
    End Sub

    <Fact>
    Public Sub ActualiserOteUnJourDeCongeAChacunQuandNbVaut1()
        Dim f = Ouvrir()
        Messages.Clear()
        Ui(Sub()
               ' As F_POINTAGE_Load leaves them when the screen opens at 9:00.
               f.nb = 1
               ' Forced on so the click runs whatever the time of day.
               f.BT_ACTUALISER.Enabled = True
               f.BT_ACTUALISER.PerformClick()
               ' Clicked again, or the screen opened again, within the 9:00 minute: the day is already deducted.
               f.nb = 1
               f.BT_ACTUALISER.PerformClick()
           End Sub)
        ' Only one confirmation: the second click deducts nothing.
        Assert.Equal({"Mise à jour effectué"}, Messages)
        ' In order 700 to 703: the two listed employees lose one day, 701 and 703 keep 10.
        Assert.Equal({9, 10, 9, 10}, Enumerable.Range(700, 4).Select(Function(i) CInt(Sql("select nb_conge v from employe where id_employe=:1", i))))
    End Sub

    <Fact>
    Public Sub ExporterEcritLaListeDansUnClasseurExcel()
        Dim f = Ouvrir()
        Dim chemin = IO.Path.Combine(IO.Path.GetTempPath(), "pointage700.xlsx")
        IO.File.Delete(chemin)
        ' Set before the click so the export's save dialog is answered with this path.
        Fichier = chemin
        Ui(Sub() f.BT_EXPORT_FPOINT.PerformClick())
        Using classeur As New ClosedXML.Excel.XLWorkbook(chemin)
            Dim lignes = classeur.Worksheet(1).RowsUsed().ToList()
            Assert.Equal({"ID", "NOM", "PRÉNOM"}, lignes(0).Cells(1, 3).Select(Function(c) c.GetString()))
            ' RowsUsed includes the header row, hence minus 1.
            Assert.Equal(Ui(Function() f.DG_FPOINT_G.RowCount), lignes.Count - 1)
            Assert.Equal({"Manuel702", "Retard700"}, lignes.Select(Function(l) l.Cell(2).GetString()).Where(Function(n) Noms.Contains(n)).OrderBy(Function(n) n))
        End Using
    End Sub

    <Fact>
    Public Sub ImprimerMontreLeTitreLaDateLaListeEtLePied()
        Dim f = Ouvrir()
        Apercu = Nothing
        Ui(Sub() f.BT_IMPRIMER_FPOINT.PerformClick())
        Dim briques = CType(Apercu, BrickDocument).Pages.SelectMany(Function(p) p).OfType(Of TextBrick)().ToList()
        Dim textes = briques.Select(Function(b) b.Text).ToList()
        ' The title ends with a space, as printed.
        Assert.Equal("FICHE EMPLOYES CONDAMNES ", textes.First())
        Assert.Equal("BRIBENOR Version Beta 1.0", textes.Last())
        ' A PageInfoBrick carries page information such as the date.
        Assert.Contains(briques, Function(b) TypeOf b Is PageInfoBrick)
        ' Only the two listed employees of this set are printed.
        Assert.Equal({"Manuel702", "Retard700"}, textes.Where(Function(t) Noms.Contains(t)).OrderBy(Function(t) t))
    End Sub

    <Fact>
    Public Sub AnnulerVideLaListe()
        Dim f = Ouvrir()
        Ui(Sub()
               f.BT_annuler_FPOINT.PerformClick()
               Assert.Equal(0, f.DG_FPOINT_G.RowCount)
               ' With the list empty, export, print and cancel must all be off.
               Assert.False(f.BT_EXPORT_FPOINT.Enabled Or f.BT_IMPRIMER_FPOINT.Enabled Or f.BT_annuler_FPOINT.Enabled)
           End Sub)
    End Sub
End Class
