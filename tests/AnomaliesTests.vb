Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting

' F_AN, opened from Acceuil's menu: anomalies, absence authorisations, leave and calendar, charts.
Public Class AnomaliesTests
    Implements IDisposable
    ''' <summary>
    ''' The two days the fixture is built around: Donnees makes J1 a working day and J2 a holiday in
    ''' calendrier, and puts every clocking and authorisation on one or both of them.
    ''' </summary>
    Private Const J1 As String = "2019-06-12", J2 As String = "2019-06-13"

    ' Nothing of the screen stays shown after a test.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Clearing F_AN here as well as in Ouvrir means no test gets a screen another test left
        ' behind.
        Ui(Sub()
               Forms.F_AN = Nothing
               Forms.Acceuil.Hide()
           End Sub)
    End Sub

    ' Employees 601 and 603 (Dep6A), 602 (Dep6B), with their clockings, authorisations and leave around J1, and two days of the calendar.
    Private Shared Sub Donnees()
        ' Clearing the 600–699 range first lets the inserts below run again for each test without
        ' clashing with rows from an earlier run.
        EffacerEmployes(600, 699)
        ' The calendar rows for J1 and J2 go too, so the insert at the end of Donnees does not
        ' repeat them.
        Sql("delete from calendrier where jour in (:1, :2)", J1, J2)
        ' Each tuple is ID, department and nb_conge; 602's 20 is the balance the leave test
        ' expects in Label17.
        For Each e In {({601, "Dep6A", 12}), ({602, "Dep6B", 20}), ({603, "Dep6A", 5})}
            Sql("insert into employe (id_employe, nom_e, departement, nb_conge) values (:1, 'Nom', :2, :3)", e)
        Next
        ' 601 has only a machine entry on J1 (8:05), so Dep6A counts it as one clocking row.
        Sql("insert into pointage (id_employe, jour, heure_e_machine, min_e_machine) values (601, :1, 8, 5)", J1)
        ' 602 has a machine exit and a manual entry on J1: Dep6B's only clocking row.
        Sql("insert into pointage (id_employe, jour, heure_s_machine, min_s_machine, heure_e_manuelle, min_e_manuelle) values (602, :1, 17, 0, 8, 0)", J1)
        ' 603 has two clocking rows (J1 here, J2 below), which is why searches for 603 give {603,
        ' 603}; the history chart still expects only 2 for Dep6A out of these three rows.
        Sql("insert into pointage (id_employe, jour, heure_e_machine, min_e_machine) values (603, :1, 8, 0)", J1)
        Sql("insert into pointage (id_employe, jour, heure_e_machine, min_e_machine, heure_s_machine, min_s_machine) values (603, :1, 8, 0, 17, 0)", J2)
        ' Tuples are ID, start day, end day and one more value. Only 601 and 603 have a single-day
        ' authorisation on J1; 602's runs from J1 to J2 and 603's second lies on J2 alone. So the
        ' J1 day search gives {601, 603} and the period J1–J2 gives all four.
        For Each a In {({601, J1, J1, 10}), ({603, J1, J1, 14}), ({602, J1, J2, 9}), ({603, J2, J2, 14})}
            Sql("insert into autorisationabsence values (:1, :2, :3, :4, 0, 16, 0, 'PERSONNELLE', 'Motif')", a)
        Next
        ' Only 601 (ANNUEL) and 602 (MALADIE) start leave on J1; 603's EXCEPTIONNEL leave is
        ' earlier, so the J1 chart counts one of each of the first two.
        For Each c In {({601, J1, "2019-06-17", "ANNUEL"}), ({602, J1, "2019-06-15", "MALADIE"}), ({603, "2019-06-01", "2019-06-03", "EXCEPTIONNEL"})}
            Sql("insert into conge values (:1, :2, :3, :4)", c)
        Next
        ' The J2 row's description "Fete 6" is what the calendar test looks for in DG_AN4.
        Sql("insert into calendrier values (:1, 'OUVRABLE', 'Jour 6'), (:2, 'FERIE', 'Fete 6')", J1, J2)
    End Sub

    ' Signs in and opens the screen with Acceuil's menu button, as a new screen (its Load runs).
    Private Shared Function Ouvrir() As F_AN
        ' Runs for every test, so each one starts from the same fixture whatever the others
        ' changed.
        Donnees()
        Connecter("admin", "admin")
        Return Ui(Function()
                      ' Reading Forms.F_AN after the click gives back the instance the menu button
                      ' created and showed.
                      Forms.F_AN = Nothing
                      Forms.Acceuil.BT_AN.PerformClick()
                      Return Forms.F_AN
                  End Function)
    End Function

    Private Shared Function Table(g As GridControl) As DataTable
        ' Gives Nothing once the grid has been cleared, which is what ExporterImprimerAnnuler
        ' checks after cancelling.
        Return CType(g.DataSource, DataTable)
    End Function

    ' The IDs of the grid's rows, in order.
    Private Shared Function Ids(g As GridControl) As Integer()
        ' Sorted ascending rather than in grid order, so the assertions do not depend on the
        ' screen's query order; duplicates stay, so 603's two rows give {603, 603}.
        Return Table(g).Rows.Cast(Of DataRow).Select(Function(r) CInt(r("ID"))).OrderBy(Function(i) i).ToArray()
    End Function

    ' Export (the .xlsx holds the captions and the rows), print (the preview holds the title and the first row),
    ' then cancel (the grid is emptied and the buttons disabled). Gives the preview's text bricks.
    Private Shared Function ExporterImprimerAnnuler(g As GridControl, export As Button, imprimer As Button, annuler As Button, titre As String) As List(Of TextBrick)
        Dim v = CType(g.MainView, GridView), chemin = IO.Path.Combine(IO.Path.GetTempPath(), "an6.xlsx")
        ' Read before anything is clicked, because cancelling empties the grid.
        Dim premier = v.GetRowCellDisplayText(0, v.Columns(0))
        ' Deleting any file left by an earlier test keeps a stale workbook from passing the checks
        ' below.
        IO.File.Delete(chemin)
        ' The export is expected to write to chemin, which the workbook check then opens.
        Fichier = chemin
        export.PerformClick()
        Using wb As New ClosedXML.Excel.XLWorkbook(chemin)
            ' One header row of captions plus one row per grid row: a grid of 2 rows gives 3 used
            ' rows.
            Assert.Equal(v.RowCount + 1, wb.Worksheet(1).RowsUsed().Count())
            Assert.Equal(v.Columns(0).Caption, wb.Worksheet(1).Cell(1, 1).GetString())
        End Using
        ' Reset so that only a preview made by this click can satisfy the checks; left at Nothing,
        ' the cast below gives Nothing and the next line throws.
        Apercu = Nothing
        imprimer.PerformClick()
        Dim bricks = CType(Apercu, BrickDocument).Pages.SelectMany(Function(p) p).OfType(Of TextBrick).ToList()
        Assert.Contains(bricks, Function(b) b.Text = titre)
        Assert.Contains(bricks, Function(b) b.Text = premier)
        annuler.PerformClick()
        Assert.Null(g.DataSource)
        ' Or evaluates all three; the check holds only if every button is disabled.
        Assert.False(export.Enabled Or imprimer.Enabled Or annuler.Enabled)
        Return bricks
    End Function

    <Fact>
    Public Sub AnomaliesChargeesToutesParIdParDepartementParJourEtParPeriode()
        Dim f = Ouvrir()
        Ui(Sub()
               ' The screen is shown inside Acceuil's content panel, not as a separate window.
               Assert.Same(Forms.Acceuil.P2_CONTENU, f.Parent)
               Assert.Contains("Dep6A", f.CBOX_DEP.Items.Cast(Of String))
               ' Before anything is loaded, saving, exporting and printing are all disabled.
               Assert.False(f.BT_Enregister.Enabled Or f.BT_Export.Enabled Or f.BT_Export2.Enabled Or f.BT_Export3.Enabled Or f.BT_Export4.Enabled)
               f.BT_Charger.PerformClick()
               ' Loading shows every clocking in the table, not only the fixture's.
               Assert.Equal(Compte("select count(*) v from pointage"), Table(f.DG_AN).Rows.Count)
               ' Of the ten columns only the last four can be edited; the save test writes manual
               ' hours through them.
               Assert.Equal({False, False, False, False, False, False, True, True, True, True}, f.DG_AN_G.Columns.Select(Function(c) c.OptionsColumn.AllowEdit))
               Assert.True(f.BT_Enregister.Enabled And f.BT_Export.Enabled)
               Saisir(f.TB_ID2, "603")
               Cliquer(f.BT_RECH)
               Assert.Equal({603, 603}, Ids(f.DG_AN))
               f.CBOX_DEP.SelectedItem = "Dep6A"
               Cliquer(f.BT_DEP)
               ' Dep6A holds 601's single row and 603's two.
               Assert.Equal({601, 603, 603}, Ids(f.DG_AN))
               f.D1.Value = CDate(J1)
               Cliquer(f.BT_DATE)
               ' A day search clears the department choice.
               Assert.Equal(-1, f.CBOX_DEP.SelectedIndex)
               Assert.Equal(Compte("select count(*) v from pointage where jour=:1", J1), Table(f.DG_AN).Rows.Count)
               ' The day's rows may include other employees; 601, 602 and 603 must all be among
               ' them.
               Assert.Subset(Ids(f.DG_AN).ToHashSet(), {601, 602, 603}.ToHashSet())
               f.D2.Value = CDate(J1) : f.D3.Value = CDate(J2)
               Cliquer(f.BT_PERIODE)
               Assert.Equal(Compte("select count(*) v from pointage where jour between :1 and :2", J1, J2), Table(f.DG_AN).Rows.Count)
               ' Three fixture rows on J1 plus 603's on J2 give 4.
               Assert.Equal(4, Ids(f.DG_AN).Count(Function(i) i > 600 And i < 604))
           End Sub)
    End Sub

    <Fact>
    Public Sub AnomaliesEnregistreesExporteesImprimeesAnnulees()
        Dim f = Ouvrir()
        Ui(Sub()
               Saisir(f.TB_ID2, "601")
               Cliquer(f.BT_RECH)
               ' Editing the bound DataTable directly is what the save button picks up.
               Table(f.DG_AN).Rows(0)("HEURE_ENTRÉE_MANUELLE") = 9
               Table(f.DG_AN).Rows(0)("MINUTE_SORTIE_MANUELLE") = 45
               f.BT_Enregister.PerformClick()
               ' The saved row must hold manual entry hour 9 and manual exit minute 45, as "9 45".
               Assert.Equal("9 45", Sql("select concat(concat(heure_e_manuelle, ' '), min_s_manuelle) v from pointage where id_employe=601"))
               ExporterImprimerAnnuler(f.DG_AN, f.BT_Export, f.BT_imprimer, f.BT_annuler, "FICHE GESTION ANOMALIES")
               ' Cancelling also clears the ID search box.
               Assert.Equal("", f.TB_ID2.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub AutorisationsChargeesToutesParIdParDepartementParJourEtParPeriode_SansToucherLesFiltresDesAnomalies()
        Dim f = Ouvrir()
        Ui(Sub()
               Assert.Contains("Dep6B", f.CBOX_DEP2.Items.Cast(Of String))
               Assert.False(f.BT_Enregister2.Enabled Or f.BT_imprimer2.Enabled)
               f.XtraTabControl1.SelectedTabPage = f.XtraTabPage2
               f.BT_Charger2.PerformClick()
               Assert.Equal(Compte("select count(*) v from autorisationabsence"), Table(f.DG_AN2).Rows.Count)
               ' Unlike the anomaly grid, no column here can be edited.
               Assert.True(f.DG_AN2_G.Columns.All(Function(c) Not c.OptionsColumn.AllowEdit))
               Saisir(f.TB_ID3, "603")
               Cliquer(f.BT_RECH2)
               Assert.Equal({603, 603}, Ids(f.DG_AN2))
               f.CBOX_DEP2.SelectedItem = "Dep6B"
               Cliquer(f.BT_DEP2)
               ' 602 is the only Dep6B employee with authorisations.
               Assert.Equal({602}, Ids(f.DG_AN2))
               ' The anomaly tab's filters stay as they are; the absence tab's own are cleared.
               f.TB_ID2.Text = "601" : f.CBOX_DEP.SelectedItem = "Dep6A" : f.TB_ID3.Text = "603"
               f.D11.Value = CDate(J1)
               Cliquer(f.BT_DATE2)
               ' Only single-day authorisations starting on J1 count here, so 602's J1–J2 row is
               ' left out.
               Assert.Equal(Compte("select count(*) v from autorisationabsence where date_d=date_f and date_d=:1", J1), Table(f.DG_AN2).Rows.Count)
               Assert.Equal({601, 603}, Ids(f.DG_AN2).Where(Function(i) i > 600 And i < 604))
               ' After the day search the absence tab's ID box and department choice are empty,
               ' while TB_ID2 and CBOX_DEP keep 601 and Dep6A.
               Assert.Equal({"", "-1", "601", "Dep6A"}, {f.TB_ID3.Text, CStr(f.CBOX_DEP2.SelectedIndex), f.TB_ID2.Text, f.CBOX_DEP.Text})
               f.CBOX_DEP2.SelectedItem = "Dep6B" : f.TB_ID3.Text = "603"
               f.D22.Value = CDate(J1) : f.D33.Value = CDate(J2)
               Cliquer(f.BT_PERIODE2)
               Assert.Equal(Compte("select count(*) v from autorisationabsence where date_d between :1 and :2", J1, J2), Table(f.DG_AN2).Rows.Count)
               ' The period search ignores the department and ID set just before it and returns
               ' all four fixture rows.
               Assert.Equal({601, 602, 603, 603}, Ids(f.DG_AN2).Where(Function(i) i > 600 And i < 604))
               Assert.Equal({"", "-1", "601", "Dep6A"}, {f.TB_ID3.Text, CStr(f.CBOX_DEP2.SelectedIndex), f.TB_ID2.Text, f.CBOX_DEP.Text})
           End Sub)
    End Sub

    <Fact>
    Public Sub AutorisationsChercheesExporteesImprimeesAnnulees()
        Dim f = Ouvrir()
        Ui(Sub()
               f.XtraTabControl1.SelectedTabPage = f.XtraTabPage2
               Saisir(f.TB_ID3, "602")
               Cliquer(f.BT_RECH2)
               ExporterImprimerAnnuler(f.DG_AN2, f.BT_Export2, f.BT_imprimer2, f.BT_annuler2, "FICHE GESTION ABSENCES")
               Assert.Equal("", f.TB_ID3.Text)
               ' After cancelling, saving stays disabled.
               Assert.False(f.BT_Enregister2.Enabled)
           End Sub)
    End Sub

    <Fact>
    Public Sub LesCongesAnnuelEtMaladieColores_LeSoldeEtLeCalendrierDUnEmploye()
        Dim f = Ouvrir()
        ' Inserted after Ouvrir, with no department and no leave, to test an employee with no
        ' balance.
        Sql("insert into employe (id_employe, nom_e, nb_conge) values (604, 'Nom', 8)")
        Ui(Sub()
               f.XtraTabControl1.SelectedTabPage = f.XtraTabPage3
               f.BT_Charger3.PerformClick()
               Assert.Equal(Compte("select count(*) v from conge"), Table(f.DG_AN3).Rows.Count)
               Dim bricks = ExporterImprimerAnnuler(f.DG_AN3, f.BT_Export3, f.BT_imprimer3, f.BT_annuler3, "FICHE GESTION CONGE")
               ' Takes the first brick with that text in the preview, so each nature's colour is
               ' read from its first printed cell.
               Dim couleur = Function(t As String) bricks.First(Function(b) b.Text = t).ForeColor
               Assert.Equal({Color.DeepSkyBlue, Color.DarkGoldenrod, Color.Black}, {couleur("ANNUEL"), couleur("MALADIE"), couleur("EXCEPTIONNEL")})
               Saisir(f.TB_ID4, "602")
               Cliquer(f.BT_iD)
               Assert.Equal({602}, Ids(f.DG_AN3))
               Assert.Equal("MALADIE", Table(f.DG_AN3).Rows(0)("NATURE_DU_CONGÉ"))
               ' The balance shown is 602's nb_conge from the fixture.
               Assert.Equal("20", f.Label17.Text)
               ' Searching an ID fills the calendar grid as well.
               Assert.Equal(Compte("select count(*) v from calendrier"), Table(f.DG_AN4).Rows.Count)
               Assert.True(f.BT_Export3.Enabled And f.BT_Export4.Enabled)
               ' 604 has no leave: no balance shows, not 602's.
               Saisir(f.TB_ID4, "604")
               Cliquer(f.BT_iD)
               Assert.Equal("", f.Label17.Text)
           End Sub)
    End Sub

    <Fact>
    Public Sub LeCalendrierChargeExporteImprimeAnnule_Label19OuvreLeCalendrier()
        Dim f = Ouvrir()
        Ui(Sub()
               f.XtraTabControl1.SelectedTabPage = f.XtraTabPage3
               f.BT_Charger4.PerformClick()
               Assert.Equal(Compte("select count(*) v from calendrier"), Table(f.DG_AN4).Rows.Count)
               Assert.Contains("Fete 6", Table(f.DG_AN4).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("DESCRIPTION"))))
               ' The calendar printout carries the same title as the leave grid.
               ExporterImprimerAnnuler(f.DG_AN4, f.BT_Export4, f.BT_imprimer4, f.BT_annuler4, "FICHE GESTION CONGE")
               Cliquer(f.Label19)
               Assert.True(f.FP_CALD.Visible)
               Assert.True(f.FP_CALD.Parent.Visible)
               ' Hiding the calendar's container keeps it from staying shown after the test.
               f.FP_CALD.Parent.Hide()
           End Sub)
    End Sub

    <Fact>
    Public Sub UnJourChoisiDessineLesCongesAnomaliesEtAutorisationsDeCeJour()
        Dim f = Ouvrir()
        Ui(Sub()
               f.XtraTabControl1.SelectedTabPage = f.XtraTabPage4
               f.CH_DATE.DateTime = CDate(J1)
               Dim conges = Points(f.CH_CONGE), n = Compte("select count(*) v from employe")
               ' Employees not starting leave on J1: every employee minus the leave rows whose
               ' start is J1 (601 and 602 among them).
               Assert.Equal(n - Compte("select count(*) v from conge where date_depart=:1", J1), conges("NON CONGE"))
               Assert.Equal({1.0, 1.0}, {conges("ANNUEL"), conges("MALADIE")})
               ' Clocking rows on J1: 601 and 603 for Dep6A, 602 for Dep6B.
               Assert.Equal({2.0, 1.0}, {Points(f.CH_AN)("Dep6A"), Points(f.CH_AN)("Dep6B")})
               ' Authorisations on J1: 601's and 603's single-day ones for Dep6A and 602's J1–J2
               ' one for Dep6B; 603's J2 one is not counted.
               Assert.Equal({2.0, 1.0}, {Points(f.CH_AB)("Dep6A"), Points(f.CH_AB)("Dep6B")})
           End Sub)
    End Sub

    <Fact>
    Public Sub HistoriqueDessineLesDiagrammesDeTousLesJours()
        Dim f = Ouvrir()
        Ui(Sub()
               f.XtraTabControl1.SelectedTabPage = f.XtraTabPage4
               f.Button1.PerformClick()
               Dim conges = Points(f.CH_CONGE)
               Assert.Equal(Compte("select count(*) v from conge where nat_conge='EXCEPTIONNEL'"), conges("EXCEPTIONNEL"))
               ' Over every day, employees without leave are all employees minus the leave rows
               ' that have a nature.
               Assert.Equal(Compte("select count(*) v from employe") - Compte("select count(*) v from conge where nat_conge is not null"), conges("NON CONGE"))
               Assert.Equal({2.0, 1.0}, {Points(f.CH_AN)("Dep6A"), Points(f.CH_AN)("Dep6B")})
               ' Over every day, Dep6A counts 601's authorisation and both of 603's.
               Assert.Equal({3.0, 1.0}, {Points(f.CH_AB)("Dep6A"), Points(f.CH_AB)("Dep6B")})
           End Sub)
    End Sub

    <Fact>
    Public Sub ChaqueBoutonMailApercoitSonDiagrammeEnPaysagePuisOuvreF_PASS()
        Dim f = Ouvrir()
        Ui(Sub()
               f.XtraTabControl1.SelectedTabPage = f.XtraTabPage4
               f.Button1.PerformClick()
               For Each cas In {(f.BT_MAIL1, "Diagramme du congé"), (f.BT_MAIL2, "Diagramme d'anomalie"), (f.BT_MAIL3, "Diagramme de autorisation")}
                   Apercu = Nothing
                   ' Hiding F_PASS first means its being visible afterwards proves this button
                   ' opened it.
                   Forms.F_PASS.Hide()
                   Cliquer(cas.Item1)
                   Dim d = CType(Apercu, BrickDocument), page = d.Pages.Single()
                   ' Wider than tall: each chart is previewed in landscape.
                   Assert.True(d.DefaultPageSettings.PaperSize.Width > d.DefaultPageSettings.PaperSize.Height)
                   Assert.Contains(page.OfType(Of TextBrick), Function(b) b.Text = cas.Item2)
                   ' The preview holds exactly one image, the chart.
                   Assert.Single(page.OfType(Of ImageBrick))
                   Assert.True(Forms.F_PASS.Visible)
               Next
               Forms.F_PASS.Hide()
           End Sub)
    End Sub
End Class
