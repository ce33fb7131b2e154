' Builds a statistics form with three DevExpress charts fed by COUNT queries against an Oracle
' attendance schema: present versus absent employees for a chosen day, lateness buckets for a
' chosen day, and planned versus unplanned absences. Load fills all three charts in a fixed order,
' and a date-change handler on each of the three calendars clears and refills one chart. The
' absence chart splits the Abs field that the presence section computes, so presence figures must
' be loaded before absences are split. Ribbon buttons switch each chart's series between pie and
' bar views, open a landscape print preview with a coloured title header, or show the F_PASS form.
Imports System.Data
Imports Oracle.ManagedDataAccess.Client

Imports DevExpress.Utils
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting

Public Class F_STAT
    ''' <summary>
    ''' Total row count of the employe table, set by the presence section on every refresh.
    ''' </summary>
    Dim Pr As Integer
    ''' <summary>
    ''' Absent count for the presence date: total employees minus entry rows with a machine entry
    ''' time. For example, 50 employees and 42 entry rows give 8. The absence chart reads this value
    ''' later instead of recomputing it.
    ''' </summary>
    Dim Abs As Integer
    ''' <summary>
    ''' Absences left after removing authorised absences and leave starting today: Abs minus both
    ''' counts, which can go negative if those counts exceed Abs.
    ''' </summary>
    Dim NonPlanif As Integer
    ''' <summary>
    ''' Planned absences: employees authorised on the chosen date plus employees whose leave starts
    ''' on the server's current date.
    ''' </summary>
    Dim Planif As Integer
    Private printingSystem1 As DevExpress.XtraPrinting.PrintingSystem

    ''' <summary>
    ''' Runs the presence, lateness and absence sections in that order, each on its own connection
    ''' that is disposed at the end of the section. The absence section depends on Abs from the
    ''' presence section, so the order must stay as is.
    ''' </summary>
    Private Sub F_STAT_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim cs As String = "Data Source=XE;User Id=system;Password=<password>;"
        Dim cn As OracleConnection = New OracleConnection(cs)
        cn.Open()

        Dim pr1 As OracleParameter = New OracleParameter()
        ' The calendar's first selected date is stored in the label as text and parsed back with
        ' the current culture. The label therefore shows the date the query uses, and the change
        ' handlers test it for emptiness.
        LB_CH_DATE1.Text = CH_DATE1.SelectionStart
        pr1.OracleDbType = OracleDbType.Date
        pr1.Value = Convert.ToDateTime(LB_CH_DATE1.Text)

        Dim count1 As OracleCommand = New OracleCommand   ' Monter les employés présents
        count1.Connection = cn
        ' ODP.NET binds parameters by position unless BindByName is set, so this unnamed parameter
        ' fills the single placeholder ":2". A second placeholder would need its parameter added
        ' in the same order.
        count1.Parameters.Add(pr1)
        ' Counts entry rows, not distinct employees, so an employee with two entry rows on that
        ' day adds 2 to the present count.
        count1.CommandText = "select count(id_employe) as S from pointage where heure_e_machine is not null and jour=:2 "
        count1.CommandType = CommandType.Text

        Dim count2 As OracleCommand = New OracleCommand   'Monter le nombre total d'employes
        count2.Connection = cn
        count2.CommandText = "select COUNT(id_employe) AS S1 from employe  "
        count2.CommandType = CommandType.Text

        Dim r1 As OracleDataReader
        Dim r2 As OracleDataReader

        ' Both readers stay open on the same connection until it is disposed; neither is closed on
        ' its own.
        r1 = count1.ExecuteReader()
        r2 = count2.ExecuteReader()


        ' Each point's label shows its argument and its share of the series total with no
        ' decimals. For example, Présent 42 and Absent 8 show as "Présent: 84%" and "Absent: 16%".
        CH_PR.Series("Series1").Label.TextPattern = "{A}: {VP:p0}"

        ' A COUNT query without GROUP BY returns exactly one row, so the body runs once. Because
        ' And does not short-circuit, both Read calls always run.
        While r1.Read() And r2.Read()
            Pr = r2.Item("S1")
            ' The reader value is late-bound and converted to Integer on assignment, which needs
            ' Option Strict off.
            Abs = Pr - r1.Item("S")
            CH_PR.Series("Series1").Points.Add(New SeriesPoint("Présent", r1.Item("S")))
            CH_PR.Series("Series1").Points.Add(New SeriesPoint("Absent", Abs))
        End While
        ' Disposing the connection closes it; neither reader is used after this point.
        cn.Dispose()

        'Diagramme des retardataires

        Dim CS3 As String = "Data Source=XE;User Id=system;Password=<password>;"
        Dim CN3 As OracleConnection = New OracleConnection(CS3)
        CN3.Open()

        Dim pr4 As OracleParameter = New OracleParameter()
        LB_CH_DATE2.Text = CH_DATE2.SelectionStart
        pr4.OracleDbType = OracleDbType.Date
        pr4.Value = Convert.ToDateTime(LB_CH_DATE2.Text)

        ' All four lateness queries use the same CH_DATE2 date, but each gets its own parameter
        ' object.
        Dim count3 As OracleCommand = New OracleCommand    'Compter le nombre des minurtes inferier ou egale que 5 minutes 
        count3.Connection = CN3
        count3.Parameters.Add(pr4)
        ' The buckets are (0,5], (5,10], (10,15] and above 15 minutes of min_e_machine. A value of
        ' 0 or null falls in no bucket, and an employee with rows in two buckets is counted in
        ' both.
        count3.CommandText = "select count(Distinct(id_employe)) D1 from pointage where  (min_e_machine>0 and min_e_machine<=5) and jour=:2 "
        count3.CommandType = CommandType.Text
        Dim rd17 As OracleDataReader
        rd17 = count3.ExecuteReader

        Dim pr5 As OracleParameter = New OracleParameter()
        LB_CH_DATE2.Text = CH_DATE2.SelectionStart
        pr5.OracleDbType = OracleDbType.Date
        pr5.Value = Convert.ToDateTime(LB_CH_DATE2.Text)
        Dim count4 As OracleCommand = New OracleCommand    'Compter le nombre des minurte estre 10 et 15 min
        count4.Connection = CN3
        count4.Parameters.Add(pr5)
        count4.CommandText = "select count(Distinct(id_employe)) D2 from pointage where (min_e_machine>10 and min_e_machine<=15) and jour=:2 "
        count4.CommandType = CommandType.Text
        Dim rd18 As OracleDataReader
        rd18 = count4.ExecuteReader

        Dim pr6 As OracleParameter = New OracleParameter()
        LB_CH_DATE2.Text = CH_DATE2.SelectionStart
        pr6.OracleDbType = OracleDbType.Date
        pr6.Value = Convert.ToDateTime(LB_CH_DATE2.Text)
        Dim count5 As OracleCommand = New OracleCommand  'Compter le nombre des minurte superier a 15min
        count5.Connection = CN3
        count5.Parameters.Add(pr6)
        count5.CommandText = "select count(Distinct(id_employe)) D3 from pointage where  min_e_machine>15 and jour=:2"
        count5.CommandType = CommandType.Text
        Dim rd19 As OracleDataReader
        rd19 = count5.ExecuteReader

        Dim pr7 As OracleParameter = New OracleParameter()
        LB_CH_DATE2.Text = CH_DATE2.SelectionStart
        pr7.OracleDbType = OracleDbType.Date
        pr7.Value = Convert.ToDateTime(LB_CH_DATE2.Text)

        Dim count6 As OracleCommand = New OracleCommand  'Compter le nombre des minurte estre 5 et 10min
        count6.Connection = CN3
        count6.Parameters.Add(pr7)
        count6.CommandText = "select count(Distinct(id_employe)) D4 from pointage where  (min_e_machine>5 and min_e_machine<=10) and jour=:2"
        count6.CommandType = CommandType.Text
        Dim rd20 As OracleDataReader
        rd20 = count6.ExecuteReader

        ' Percentages here are shares of the late employees only, since on-time rows are not
        ' counted.
        CH_RET.Series("Series1").Label.TextPattern = "{A}: {VP:p0}"

        ' Points are added in increasing lateness, not in query order. "10min" takes D4 from
        ' count6 (5 to 10 minutes) and "15min" takes D2 from count4 (10 to 15 minutes). Example: a
        ' min_e_machine of 7 counts toward "10min".
        While rd17.Read() And rd18.Read() And rd20.Read() And rd19.Read()
            CH_RET.Series("Series1").Points.Add(New SeriesPoint("5min", rd17.Item("D1")))
            CH_RET.Series("Series1").Points.Add(New SeriesPoint("10min", rd20.Item("D4")))
            CH_RET.Series("Series1").Points.Add(New SeriesPoint("15min", rd18.Item("D2")))
            CH_RET.Series("Series1").Points.Add(New SeriesPoint("+15min", rd19.Item("D3")))
        End While
        CN3.Dispose()

        'Diagramme des absences 

        Dim cs1 As String = "Data Source=XE;User Id=system;Password=<password>;"
        Dim cn1 As OracleConnection = New OracleConnection(cs1)
        cn1.Open()

        Dim pr2 As OracleParameter = New OracleParameter()
        LB_CH_DATE3.Text = CH_DATE3.SelectionStart
        pr2.OracleDbType = OracleDbType.Date
        pr2.Value = Convert.ToDateTime(LB_CH_DATE3.Text)
        Dim countPlanifier As OracleCommand = New OracleCommand   'Monter le nombre d'employés autorisés entre date_d et date_f 
        countPlanifier.Connection = cn1
        countPlanifier.Parameters.Add(pr2)
        ' BETWEEN includes both ends, so an authorisation from the 3rd to the 5th covers a chosen
        ' date of the 3rd and of the 5th.
        countPlanifier.CommandText = "select count(Distinct(id_employe)) Planifier from autorisationabsence where :6 between date_d and date_f"
        countPlanifier.CommandType = CommandType.Text
        Dim countSystem As OracleCommand = New OracleCommand  'Monter le nombre d'employés dont le congé commence à la date systeme
        countSystem.Connection = cn1
        ' The date used here is the database server's current date, not the CH_DATE3 selection.
        ' The result column has no alias, so the Item lookups below use the expression text as the
        ' key, and changing the select text means changing those keys.
        countSystem.CommandText = "Select COUNT(Distinct(id_Employe)) from conge where date_depart=(select distinct(to_date(sysdate)) from calendrier)"
        countSystem.CommandType = CommandType.Text
        Dim r19 As OracleDataReader
        Dim r23 As OracleDataReader
        r19 = countPlanifier.ExecuteReader()
        r23 = countSystem.ExecuteReader()
        ' The single leave row is read once here and its value reused inside the loop.
        r23.Read()
        CH_ABS.Series("Series1").Label.TextPattern = "{A}: {VP:p0}"

        While r19.Read()
            ' Example: Abs 8, three authorised employees and one leave starting today give
            ' NonPlanif 8 - 3 - 1 = 4 and Planif 3 + 1 = 4.
            NonPlanif = (Abs - r19.Item("Planifier")) - r23.Item("COUNT(Distinct(id_Employe))")
            Planif = r19.Item("Planifier") + r23.Item("COUNT(Distinct(id_Employe))")
            CH_ABS.Series("Series1").Points.Add(New SeriesPoint("Planifiés", Planif))
            CH_ABS.Series("Series1").Points.Add(New SeriesPoint("Non Planifiés", NonPlanif))
        End While
        cn1.Dispose()
    End Sub
    ''' <summary>
    ''' Refills the absence chart from the date picked in CH_DATE2, shown through LB_CH_DATE2. Abs
    ''' keeps whatever value the presence section last computed for the CH_DATE1 date.
    ''' </summary>
    Private Sub CH_DATE2_DateTimeChanged(sender As Object, e As EventArgs) Handles CH_DATE2.DateTimeChanged
        ' Skips the refresh while the label is empty; Load fills the label from the calendar.
        If LB_CH_DATE2.Text <> "" Then
            ' Clearing first keeps a refresh from adding a second pair of points beside the old
            ' ones.
            CH_ABS.Series("Series1").Points.Clear()

            Dim cs1 As String = "Data Source=XE;User Id=system;Password=<password>;"

            Dim cn1 As OracleConnection = New OracleConnection(cs1)

            cn1.Open()
            ' Diagramme des absences 

            Dim pr2 As OracleParameter = New OracleParameter()
            LB_CH_DATE2.Text = CH_DATE2.SelectionStart
            pr2.OracleDbType = OracleDbType.Date
            pr2.Value = Convert.ToDateTime(LB_CH_DATE2.Text)
            Dim countPlanifier As OracleCommand = New OracleCommand
            countPlanifier.Connection = cn1
            countPlanifier.Parameters.Add(pr2)
            countPlanifier.CommandText = "select count(Distinct(id_employe)) Planifier from autorisationabsence where :6 between date_d and date_f"
            countPlanifier.CommandType = CommandType.Text

            Dim countSystem As OracleCommand = New OracleCommand
            countSystem.Connection = cn1
            countSystem.CommandText = "Select COUNT(Distinct(id_Employe)) from conge where date_depart=(select distinct(to_date(sysdate)) from calendrier)"
            countSystem.CommandType = CommandType.Text
            Dim r19 As OracleDataReader
            Dim r23 As OracleDataReader
            r19 = countPlanifier.ExecuteReader()
            r23 = countSystem.ExecuteReader()
            r23.Read()
            CH_ABS.Series("Series1").Label.TextPattern = "{A}: {VP:p0}"
            While r19.Read()
                NonPlanif = (Abs - r19.Item("Planifier")) - r23.Item("COUNT(Distinct(id_Employe))")
                Planif = r19.Item("Planifier") + r23.Item("COUNT(Distinct(id_Employe))")
                CH_ABS.Series("Series1").Points.Add(New SeriesPoint("Planifiés", Planif))
                CH_ABS.Series("Series1").Points.Add(New SeriesPoint("Non Planifiés", NonPlanif))
            End While


            cn1.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' ChangeView swaps only the series view type; its points and label pattern stay.
    ''' </summary>
    Public Sub ToBars(ByVal series As SeriesBase)
        series.ChangeView(ViewType.Bar)
    End Sub

    Public Sub ToPie(ByVal series As SeriesBase)
        series.ChangeView(ViewType.Pie)
    End Sub
    ''' <summary>
    ''' Recomputes Pr and Abs for the date picked in CH_DATE1 and redraws the presence chart. The
    ''' absence chart is not redrawn here, so it keeps its split until its own date changes.
    ''' </summary>
    Private Sub CH_DATE1_DateTimeChanged(sender As Object, e As EventArgs) Handles CH_DATE1.DateTimeChanged
        If LB_CH_DATE1.Text <> "" Then
            ' Diagramme de présences

            CH_PR.Series("Series1").Points.Clear()
            Dim cs As String = "Data Source=XE;User Id=system;Password=<password>;"
            Dim cn As OracleConnection = New OracleConnection(cs)
            cn.Open()

            Dim pr1 As OracleParameter = New OracleParameter()
            LB_CH_DATE1.Text = CH_DATE1.SelectionStart
            pr1.OracleDbType = OracleDbType.Date
            pr1.Value = Convert.ToDateTime(LB_CH_DATE1.Text)

            Dim count1 As OracleCommand = New OracleCommand
            count1.Connection = cn
            count1.Parameters.Add(pr1)
            count1.CommandText = "select count(id_employe) as S from pointage where heure_e_machine is not null and jour=:2 "
            count1.CommandType = CommandType.Text

            Dim count2 As OracleCommand = New OracleCommand
            count2.Connection = cn
            count2.CommandText = "select COUNT(id_employe) AS S1 from employe  "
            count2.CommandType = CommandType.Text

            Dim r1 As OracleDataReader
            Dim r2 As OracleDataReader

            r1 = count1.ExecuteReader()
            r2 = count2.ExecuteReader()

            CH_PR.Series("Series1").Label.TextPattern = "{A}: {VP:p0}"
            While r1.Read() And r2.Read()
                Pr = r2.Item("S1")
                Abs = Pr - r1.Item("S")
                CH_PR.Series("Series1").Points.Add(New SeriesPoint("Présent", r1.Item("S")))
                CH_PR.Series("Series1").Points.Add(New SeriesPoint("Absent", Abs))
            End While
            cn.Dispose()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the lateness chart CH_RET from the date picked in CH_DATE3, using the same four
    ''' bucket queries and the same point order as Load.
    ''' </summary>
    Private Sub CH_DATE3_DateTimeChanged(sender As Object, e As EventArgs) Handles CH_DATE3.DateTimeChanged
        If LB_CH_DATE3.Text <> "" Then
            CH_RET.Series("Series1").Points.Clear()

            Dim cs As String = "Data Source=XE;User Id=system;Password=<password>;"
            Dim cn As OracleConnection = New OracleConnection(cs)
            cn.Open()

            Dim pr1 As OracleParameter = New OracleParameter()   'Compter le nombre des minurtes inferier ou egale que 5 minutes 
            LB_CH_DATE3.Text = CH_DATE3.SelectionStart
            pr1.OracleDbType = OracleDbType.Date
            pr1.Value = Convert.ToDateTime(LB_CH_DATE3.Text)

            Dim count1 As OracleCommand = New OracleCommand
            count1.Connection = cn
            count1.Parameters.Add(pr1)
            count1.CommandText = "select count(Distinct(id_employe)) D1 from pointage where  (min_e_machine>0 and min_e_machine<=5) and jour=:2 "
            count1.CommandType = CommandType.Text
            Dim rd17 As OracleDataReader
            rd17 = count1.ExecuteReader

            Dim pr2 As OracleParameter = New OracleParameter()  'Compter le nombre des minurte estre 10 et 15 min
            LB_CH_DATE3.Text = CH_DATE3.SelectionStart
            pr2.OracleDbType = OracleDbType.Date
            pr2.Value = Convert.ToDateTime(LB_CH_DATE3.Text)
            Dim count2 As OracleCommand = New OracleCommand
            count2.Connection = cn
            count2.Parameters.Add(pr2)
            count2.CommandText = "select count(Distinct(id_employe)) D2 from pointage where (min_e_machine>10 and min_e_machine<=15) and jour=:2 "
            count2.CommandType = CommandType.Text
            Dim rd18 As OracleDataReader
            rd18 = count2.ExecuteReader

            Dim pr3 As OracleParameter = New OracleParameter()  'Compter le nombre des minurte superier a 15min
            LB_CH_DATE3.Text = CH_DATE3.SelectionStart
            pr3.OracleDbType = OracleDbType.Date
            pr3.Value = Convert.ToDateTime(LB_CH_DATE3.Text)
            Dim count3 As OracleCommand = New OracleCommand
            count3.Connection = cn
            count3.Parameters.Add(pr3)
            count3.CommandText = "select count(Distinct(id_employe)) D3 from pointage where  min_e_machine>15 and jour=:2"
            count3.CommandType = CommandType.Text
            Dim rd19 As OracleDataReader
            rd19 = count3.ExecuteReader

            Dim pr4 As OracleParameter = New OracleParameter() 'Compter le nombre des minurte estre 5 et 10min
            LB_CH_DATE3.Text = CH_DATE3.SelectionStart
            pr4.OracleDbType = OracleDbType.Date
            pr4.Value = Convert.ToDateTime(LB_CH_DATE3.Text)

            Dim count4 As OracleCommand = New OracleCommand
            count4.Connection = cn
            count4.Parameters.Add(pr4)
            count4.CommandText = "select count(Distinct(id_employe)) D4 from pointage where  (min_e_machine>5 and min_e_machine<=10) and jour=:2"
            count4.CommandType = CommandType.Text
            Dim rd20 As OracleDataReader
            rd20 = count4.ExecuteReader

            CH_RET.Series("Series1").Label.TextPattern = "{A}: {VP:p0}"
            ' Each of the four COUNT readers yields one row, and And calls every Read, so the body
            ' adds all four points once.
            While rd17.Read() And rd18.Read() And rd20.Read() And rd19.Read()
                CH_RET.Series("Series1").Points.Add(New SeriesPoint("5min", rd17.Item("D1")))
                CH_RET.Series("Series1").Points.Add(New SeriesPoint("10min", rd20.Item("D4")))
                CH_RET.Series("Series1").Points.Add(New SeriesPoint("15min", rd18.Item("D2")))
                CH_RET.Series("Series1").Points.Add(New SeriesPoint("+15min", rd19.Item("D3")))
            End While
            cn.Dispose()

        End If
    End Sub

    ''' <summary>
    ''' The six view buttons pair up as pie and bar for presence (no suffix), absence (suffix 2) and
    ''' lateness (suffix 3), each targeting the chart's "Series1".
    ''' </summary>
    Private Sub BT_CERCLE_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BT_CERCLE.ItemClick
        Call ToPie(CH_PR.Series("Series1"))
    End Sub

    Private Sub BT_CERCLE2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BT_CERCLE2.ItemClick
        Call ToPie(CH_ABS.Series("Series1"))
    End Sub
    Private Sub BT_CERCLE3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BT_CERCLE3.ItemClick
        Call ToPie(CH_RET.Series("Series1"))
    End Sub
    Private Sub BT_BARS_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BT_BARS.ItemClick
        Call ToBars(CH_PR.Series("Series1"))
    End Sub

    Private Sub BT_BARS2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BT_BARS2.ItemClick
        Call ToBars(CH_ABS.Series("Series1"))
    End Sub
    Private Sub BT_BARS3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BT_BARS3.ItemClick
        Call ToBars(CH_RET.Series("Series1"))
    End Sub
    ''' <summary>
    ''' All three mail buttons show the same F_PASS form.
    ''' </summary>
    Private Sub BT_MAIL4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BT_MAIL4.ItemClick
        F_PASS.Show()
    End Sub

    ''' <summary>
    ''' The three menu buttons open their popups at the same fixed point, (680, 700), whatever the
    ''' form's position.
    ''' </summary>
    Private Sub Menu1_Click(sender As Object, e As EventArgs) Handles Menu1.Click
        Me.RM1.ShowPopup(New Point(680, 700))
    End Sub
    Private Sub Menu2_Click(sender As Object, e As EventArgs) Handles Menu2.Click
        Me.RM2.ShowPopup(New Point(680, 700))
    End Sub
    Private Sub Menu3_Click(sender As Object, e As EventArgs) Handles Menu3.Click
        Me.RM3.ShowPopup(New Point(680, 700))
    End Sub


    ''' <summary>
    ''' Handles the header area of a printed page by drawing a centred 500 by 40 title in navy, then
    ''' the print date and time in the same colour. The other two handlers differ only in title text
    ''' and colour.
    ''' </summary>
    Public Sub Link_CreateMarginalHeaderArea1(ByVal sender As Object, ByVal e As CreateAreaEventArgs)
        Dim rect As RectangleF
        Dim textBrick As TextBrick

        textBrick = e.Graph.DrawString("Diagramme du présence", Color.Navy, New RectangleF(0, 0, 500, 40), BorderSide.None)
        textBrick.Font = New Font("Kozuka Gothic Pro", 20)
        textBrick.StringFormat = New BrickStringFormat(StringAlignment.Center)

        rect = New RectangleF(0, 0, 100, 20)

        ' The date brick also starts at the origin. AutoWidth lets it grow past the 100-unit width
        ' to fit the formatted date.
        Dim pageInfoBrick As PageInfoBrick = e.Graph.DrawPageInfo(PageInfo.DateTime, "", Color.Navy, rect, BorderSide.None)
        pageInfoBrick.LineAlignment = BrickAlignment.Center
        pageInfoBrick.Alignment = BrickAlignment.Center
        pageInfoBrick.AutoWidth = True
    End Sub
    Public Sub Link_CreateMarginalHeaderArea2(ByVal sender As Object, ByVal e As CreateAreaEventArgs)
        Dim rect As RectangleF
        Dim textBrick As TextBrick

        textBrick = e.Graph.DrawString("Diagramme d'absence", Color.SeaGreen, New RectangleF(0, 0, 500, 40), BorderSide.None)
        textBrick.Font = New Font("Kozuka Gothic Pro", 20)
        textBrick.StringFormat = New BrickStringFormat(StringAlignment.Center)

        rect = New RectangleF(0, 0, 100, 20)

        Dim pageInfoBrick As PageInfoBrick = e.Graph.DrawPageInfo(PageInfo.DateTime, "", Color.SeaGreen, rect, BorderSide.None)
        pageInfoBrick.LineAlignment = BrickAlignment.Center
        pageInfoBrick.Alignment = BrickAlignment.Center
        pageInfoBrick.AutoWidth = True
    End Sub
    Public Sub Link_CreateMarginalHeaderArea3(ByVal sender As Object, ByVal e As CreateAreaEventArgs)
        Dim rect As RectangleF
        Dim textBrick As TextBrick

        textBrick = e.Graph.DrawString("Diagramme des retardataires", Color.DarkGoldenrod, New RectangleF(0, 0, 500, 40), BorderSide.None)
        textBrick.Font = New Font("Kozuka Gothic Pro", 20)
        textBrick.StringFormat = New BrickStringFormat(StringAlignment.Center)

        rect = New RectangleF(0, 0, 100, 20)

        Dim pageInfoBrick As PageInfoBrick = e.Graph.DrawPageInfo(PageInfo.DateTime, "", Color.DarkGoldenrod, rect, BorderSide.None)
        pageInfoBrick.LineAlignment = BrickAlignment.Center
        pageInfoBrick.Alignment = BrickAlignment.Center
        pageInfoBrick.AutoWidth = True
    End Sub

    ''' <summary>
    ''' Builds a new printing system and link for each click, with the presence chart as the printed
    ''' component and a landscape page. It attaches the navy header handler before the preview is
    ''' shown, so the header is drawn when the document is built.
    ''' </summary>
    Private Sub BT_IMPRIMER_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BT_IMPRIMER.ItemClick
        Dim pcl = New PrintableComponentLink(New PrintingSystem())
        pcl.Component = CH_PR
        ' The stretch mode is set on the chart itself, so it stays in effect after the preview
        ' closes.
        CH_PR.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        pcl.Landscape = True
        AddHandler pcl.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea1

        pcl.ShowPreviewDialog()
    End Sub
    ''' <summary>
    ''' Same preview steps as the presence print, for the absence chart with the sea-green header.
    ''' </summary>
    Private Sub BT_IMPRIMER2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BT_IMPRIMER2.ItemClick
        Dim pcl = New PrintableComponentLink(New PrintingSystem())
        pcl.Component = CH_ABS
        CH_ABS.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        pcl.Landscape = True
        AddHandler pcl.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea2
        pcl.ShowPreviewDialog()
    End Sub

    ''' <summary>
    ''' Same preview steps for the lateness chart with the dark-goldenrod header.
    ''' </summary>
    Private Sub BT_IMPRIMER3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BT_IMPRIMER3.ItemClick
        Dim pcl = New PrintableComponentLink(New PrintingSystem())
        pcl.Component = CH_RET
        CH_RET.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        pcl.Landscape = True
        AddHandler pcl.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea3
        pcl.ShowPreviewDialog()
    End Sub

    Private Sub BT_MAIL5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BT_MAIL5.ItemClick
        F_PASS.Show()
    End Sub

    Private Sub BT_MAIL6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BT_MAIL6.ItemClick
        F_PASS.Show()
    End Sub
End Class
