Imports DevExpress.XtraBars
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting

' The dashboard F_Acceuil and the statistics screen F_STAT, over employees 800-804 (expected figures are counted in the database).
Public Class StatistiquesTests
    ''' <summary>
    ''' Jour is fixed once per run; Autre is a fixed day kept apart from today's rows.
    ''' </summary>
    Private Shared ReadOnly Jour As Date = Date.Today
    Private Shared ReadOnly Autre As New Date(2031, 3, 12)

    ' Two departments; 800 and 801 on leave today (801 from today); 802 and 803 clocked in at 8 today,
    ' 804 at 9 (lateness 3, 12 and 20 minutes); on Autre 802 and 803 late 7 and 0 minutes;
    ' absences authorised: 804 today, 800 and 801 on Autre; a day in calendrier (the dashboard's clocking count needs one).
    Private Shared Sub Donnees()
        ' Removes 800-899 from employe, conge, pointage and autorisationabsence.
        EffacerEmployes(800, 899)
        For Each e In {"800 H Achats", "801 F Achats", "802 F Ventes", "803 H Ventes", "804 F Ventes"}
            Dim v = e.Split(" "c)
            ' "800 H Achats" gives id 800, sexe H and departement "T7 Achats"; the prefix lets the
            ' dashboard test pick out these departments.
            Sql("insert into employe (id_employe, nom_e, sexe, departement) values (:1, 'Stat', :2, :3)", CInt(v(0)), v(1), "T7 " & v(2))
        Next
        ' Adds Autre only if missing, as an earlier run may have left it; the date is bound twice
        ' because :1 and :2 are separate positional parameters.
        Sql("insert into calendrier (jour) select :1 from dual where not exists (select 1 from calendrier where jour=:2)", Autre, Autre)
        ' 800 is on leave from yesterday to tomorrow, 801 from today to the day after tomorrow.
        Sql("insert into conge values (800, :1, :2, 'annuel')", Jour.AddDays(-1), Jour.AddDays(1))
        Sql("insert into conge values (801, :1, :2, 'annuel')", Jour, Jour.AddDays(2))
        ' Each array is the id, the machine hour, the machine minute and the manual hour.
        For Each p In {({802, 8, 3, 8}), ({803, 8, 12, 8}), ({804, 9, 20, 9})}
            Sql("insert into pointage (id_employe, jour, heure_e_machine, min_e_machine, heure_e_manuelle) values (:1, :2, :3, :4, :5)", p(0), Jour, p(1), p(2), p(3))
        Next
        Sql("insert into pointage (id_employe, jour, heure_e_machine, min_e_machine) values (802, :1, 8, 7)", Autre)
        Sql("insert into pointage (id_employe, jour, heure_e_machine, min_e_machine) values (803, :1, 8, 0)", Autre)
        For Each a In {(804, Jour), (800, Autre), (801, Autre)}
            ' Each authorisation starts and ends on the same day, from 10:00.
            Sql("insert into autorisationabsence (id_employe, date_d, date_f, heure_d, min_d) values (:1, :2, :3, 10, 0)", a.Item1, a.Item2, a.Item2)
        Next
    End Sub

    ' What each statistics chart must show for day d (the absence split takes the absent of presence day dp).
    Private Shared Function Presence(d As Date) As Dictionary(Of String, Double)
        ' Present counts clockings with a machine hour on d; absent is every employee minus that.
        Dim n = Compte("select count(*) v from pointage where heure_e_machine is not null and jour=:1", d)
        Return New Dictionary(Of String, Double) From {{"Présent", n}, {"Absent", Compte("select count(*) v from employe") - n}}
    End Function

    Private Shared Function Absences(d As Date, dp As Date) As Dictionary(Of String, Double)
        ' Absent comes from day dp; planned adds employees with an authorisation covering d and
        ' those whose leave starts on Jour, even when d is Autre; on Jour this seeded set gives 2
        ' (804's authorisation and 801's leave).
        Dim absents = Compte("select count(*) v from employe") - Compte("select count(*) v from pointage where heure_e_machine is not null and jour=:1", dp)
        Dim planifies = Compte("select count(distinct id_employe) v from autorisationabsence where date_d<=:1 and date_f>=:2", d, d) +
                        Compte("select count(distinct id_employe) v from conge where date_depart=:1", Jour)
        Return New Dictionary(Of String, Double) From {{"Planifiés", planifies}, {"Non Planifiés", absents - planifies}}
    End Function

    Private Shared Function Retards(d As Date) As Dictionary(Of String, Double)
        ' Minutes of the machine clocking by band: today 802 (3) falls in 5min, 803 (12) in 15min,
        ' 804 (20) in +15min; on Autre 802 (7) falls in 10min and 803 (0) in none.
        Dim bande = Function(de As Integer, a As Integer) Compte("select count(distinct id_employe) v from pointage where jour=:1 and min_e_machine between :2 and :3", d, de, a)
        Return New Dictionary(Of String, Double) From {{"5min", bande(1, 5)}, {"10min", bande(6, 10)}, {"15min", bande(11, 15)}, {"+15min", bande(16, 99)}}
    End Function

    ' A fresh statistics screen (loaded now) from Acceuil's menu.
    Private Shared Function OuvrirStatistiques() As F_STAT
        Connecter("admin", "admin")
        Return Ui(Function()
                      ' Setting the default instance to Nothing makes BT_STAT build a new screen,
                      ' loaded for today.
                      Forms.F_STAT = Nothing
                      Forms.Acceuil.BT_STAT.PerformClick()
                      Assert.Same(Forms.Acceuil.P2_CONTENU, Forms.F_STAT.Parent)
                      Return Forms.F_STAT
                  End Function)
    End Function

    <Fact>
    Public Sub LeTableauDeBordArriveALaConnexionAvecLesChiffresDuJour()
        Donnees()
        ' Likewise F_Acceuil, so the dashboard is built again by the sign-in.
        Ui(Sub() Forms.F_Acceuil = Nothing)
        Connecter("admin", "admin")
        Dim employes = Compte("select count(*) v from employe")
        Dim hommes = Compte("select count(*) v from employe where sexe=:1", "H")
        Ui(Sub()
               Dim f = Forms.F_Acceuil
               Assert.True(f.Visible)
               Assert.Same(Forms.Acceuil.P2_CONTENU, f.Parent)
               ' Rows outside 800-899 plus the seeded ones: 5 employees, 2 on leave now (800,
               ' 801), 2 clocked at 8 both by machine and by hand (802, 803; 804 came at 9).
               Assert.Equal(CStr(Compte("select count(*) v from employe where id_employe not between 800 and 899") + 5), f.NB_EMP.Text)
               Assert.Equal(CStr(Compte("select count(distinct id_employe) v from conge where id_employe not between 800 and 899 and date_depart<=:1 and date_reprise>=:2", Now, Now) + 2), f.NB_CON.Text)
               Assert.Equal(CStr(Compte("select count(distinct id_employe) v from pointage where id_employe not between 800 and 899 and heure_e_machine=8 and heure_e_manuelle=8 and jour=:1", Jour) + 2), f.NB_POIN.Text)
               Assert.Equal(New Dictionary(Of String, Double) From {{"Hommes", hommes}, {"Femmes", employes - hommes}}, Points(f.CHF))
               Dim dep = f.DEP.Series("Series1").Points
               ' T7 Achats has 2 employees and T7 Ventes 3, in the chart's order.
               Assert.Equal({2.0, 3.0}, dep.Where(Function(p) p.Argument.StartsWith("T7 ")).Select(Function(p) p.Values(0)))
               ' One point per department, the employees without one counted as a single
               ' department through nvl.
               Assert.Equal(Compte("select count(distinct nvl(departement, '-')) v from employe"), dep.Count)

               Forms.Acceuil.BT_STAT.PerformClick()
               ' Showing statistics hides the dashboard, and BT_ACCEUIL shows it again.
               Assert.False(f.Visible)
               Forms.Acceuil.BT_ACCEUIL.PerformClick()
               Assert.True(f.Visible)
           End Sub)
    End Sub

    <Fact>
    Public Sub ChaqueDiagrammeDesStatistiquesSuitSonCalendrier()
        Donnees()
        Dim f = OuvrirStatistiques()
        Ui(Sub()
               Assert.Equal(Presence(Jour), Points(f.CH_PR))
               Assert.Equal(Absences(Jour, Jour), Points(f.CH_ABS))
               Assert.Equal(Retards(Jour), Points(f.CH_RET))
               ' Each chart follows its own date editor: CH_DATE1 moves only CH_PR, CH_DATE2 only
               ' CH_ABS, CH_DATE3 only CH_RET.
               f.CH_DATE1.DateTime = Autre
               Assert.Equal(Presence(Autre), Points(f.CH_PR))
               f.CH_DATE2.DateTime = Autre
               Assert.Equal(Absences(Autre, Autre), Points(f.CH_ABS))
               f.CH_DATE3.DateTime = Autre
               Assert.Equal(Retards(Autre), Points(f.CH_RET))
           End Sub)
    End Sub

    ' One tab's menu: bars then pie (same points), a landscape preview of the chart under its title, F_PASS.
    Private Shared Sub Menu(graphe As ChartControl, barres As BarButtonItem, cercle As BarButtonItem, imprimer As BarButtonItem, mail As BarButtonItem, titre As String)
        ' Points are taken before the view changes, to check that neither view alters them.
        Dim s = graphe.Series("Series1"), avant = Points(graphe)
        barres.PerformClick()
        ' IsAssignableFrom accepts any bar view type; the pie view must be exactly PieSeriesView.
        Assert.IsAssignableFrom(Of BarSeriesView)(s.View)
        cercle.PerformClick()
        Assert.IsType(Of PieSeriesView)(s.View)
        Assert.Equal(avant, Points(graphe))

        Apercu = Nothing
        imprimer.PerformClick()
        ' The preview must fit on a single page, with the title among its texts and one image of
        ' the chart.
        Dim page = CType(Apercu, BrickDocument).Pages.Single()
        Assert.Contains(titre, page.OfType(Of TextBrick).Select(Function(b) b.Text))
        Assert.Single(page.OfType(Of ImageBrick))
        ' Landscape: the paper is wider than it is high.
        Assert.True(Apercu.DefaultPageSettings.PaperSize.Width > Apercu.DefaultPageSettings.PaperSize.Height)

        ' F_PASS is hidden first so that Visible proves the mail button showed it; it is hidden
        ' again for the next tab.
        Forms.F_PASS.Hide()
        mail.PerformClick()
        Assert.True(Forms.F_PASS.Visible)
        Forms.F_PASS.Hide()
    End Sub

    <Fact>
    Public Sub LeMenuDeChaqueOngletChangeLeDiagrammeLImprimeEtOuvreF_PASS()
        Donnees()
        Dim f = OuvrirStatistiques()
        Ui(Sub()
               Menu(f.CH_PR, f.BT_BARS, f.BT_CERCLE, f.BT_IMPRIMER, f.BT_MAIL4, "Diagramme du présence")
               Menu(f.CH_ABS, f.BT_BARS2, f.BT_CERCLE2, f.BT_IMPRIMER2, f.BT_MAIL5, "Diagramme d'absence")
               Menu(f.CH_RET, f.BT_BARS3, f.BT_CERCLE3, f.BT_IMPRIMER3, f.BT_MAIL6, "Diagramme des retardataires")
           End Sub)
    End Sub
End Class
