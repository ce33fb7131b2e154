' Fills three charts from the Oracle database and prints them: CH_CONGE counts leaves by nature
' plus a slice for everyone else, CH_AN counts clock records with a missing machine entry or exit
' time per department, and CH_AB counts absence authorisations per department. Picking a date in
' CH_DATE rebuilds all three for that day, while Button1 rebuilds them over all records with no
' date filter. Each department chart is built from two queries with identical filter, grouping and
' ordering, read side by side so that counts and department names pair by row position. The
' BT_MAIL buttons open a landscape print preview of one chart, with a matching header handler that
' draws its title and the current date.
Imports Oracle.ManagedDataAccess.Client
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class F_AN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every date change; each series is cleared first so points from an earlier date do
    ''' not pile up, then each chart gets its own connection, which is disposed after that chart's
    ''' loop.
    ''' </summary>
    Private Sub CH_DATE_DateTimeChanged(sender As Object, e As EventArgs) Handles CH_DATE.DateTimeChanged
        '----------diagramme conge----------------------

        ' effacer ancien data 
        CH_CONGE.Series("Series1").Points.Clear()
        CH_AN.Series("Series1").Points.Clear()
        CH_AB.Series("Series1").Points.Clear()
        ' connection BD 
        Dim conString As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"
        Dim con As New OracleConnection(conString)
        con.Open()
        ' The selected date passes through Label16's text, so the label shows the chosen day, and
        ' Convert.ToDateTime turns it back into a date for the Date-typed parameter.
        Dim d As OracleParameter = New OracleParameter
        ' recuper la date du calender control
        Label16.Text = CH_DATE.SelectionStart

        d.OracleDbType = OracleDbType.Date
        d.Value = Convert.ToDateTime(Label16.Text)

        Dim cmd As New OracleCommand
        cmd.Connection = con

        ' recuper pour chaque nature de conge le nombre de conges
        cmd.Parameters.Add(d)
        ' ODP.NET binds parameters by position by default, so the single parameter added above
        ' fills :2 whatever its name.
        cmd.CommandText = "select NAT_CONGE,count(NAT_CONGE) as NB from conge where date_depart=:2 group by NAT_Conge "
        cmd.CommandType = CommandType.Text

        Dim cmd2 As New OracleCommand
        cmd2.Connection = con
        ' recuper nbre totale des employe
        cmd2.CommandText = "select COUNT(id_employe) AS NB2 from employe  "
        cmd2.CommandType = CommandType.Text

        ' Both readers are opened before either is read; they share the one open connection.
        Dim dr As OracleDataReader = cmd.ExecuteReader
        Dim dr2 As OracleDataReader = cmd2.ExecuteReader

        Dim i As Integer
        ' {A} is the point argument and {VP:p0} its share of the series total as a whole percent,
        ' so the leave slices and NON CONGE together make 100%.
        CH_CONGE.Series("Series1").Label.TextPattern = "{A}: {VP:p0}"
        ' dans un boucle remplire diagramme pour chaque nature de conge 
        While (dr.Read())
            CH_CONGE.Series("Series1").Points.Add(New DevExpress.XtraCharts.SeriesPoint(dr.Item("NAT_CONGE"), dr.Item("NB")))
            ' i sums the leave counts over all natures, e.g. 3 ANNUEL and 2 MALADIE give i = 5.
            i = i + dr.Item("NB")
        End While
        While (dr2.Read())
            ' COUNT without GROUP BY returns one row, so exactly one NON CONGE point is added:
            ' employees minus i, e.g. 20 - 5 = 15, shown as 75%, while ANNUEL shows 15%.
            CH_CONGE.Series("Series1").Points.Add(New DevExpress.XtraCharts.SeriesPoint("NON CONGE", dr2.Item("NB2") - i))
        End While
        ' fermer la connection BD 
        con.Dispose()


        '---------------------diagramme anomalie--------------------

        ' connection BD 
        Dim conString2 As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"
        Dim con2 As New OracleConnection(conString2)
        con2.Open()
        Dim d2 As OracleParameter = New OracleParameter
        ' recuper la date du calender control
        Label16.Text = CH_DATE.SelectionStart
        d2.OracleDbType = OracleDbType.Date
        d2.Value = Convert.ToDateTime(Label16.Text)

        Dim cmd3 As New OracleCommand
        cmd3.Connection = con2
        cmd3.Parameters.Add(d2)
        ' Counts clock records on the chosen day with a null entry or exit machine time, one row
        ' per department in department order; the department itself is not selected here, so its
        ' name comes from cmd3EL1.
        cmd3.CommandText = "select count(pointage.id_employe) D from employe,pointage " _
                            & "where employe.id_employe=pointage.id_employe " _
                            & "and (heure_e_machine is null OR heure_s_machine is null) and jour=:2 " _
                            & "group by employe.departement " _
                            & "order by employe.departement"

        cmd3.CommandType = CommandType.Text
        Dim dr3 As OracleDataReader = cmd3.ExecuteReader
        ' recuper nombre d'anomali selon les departement
        Dim cmd3EL As OracleParameter = New OracleParameter
        ' recuper la date du calender control
        Label16.Text = CH_DATE.SelectionStart
        cmd3EL.OracleDbType = OracleDbType.Date
        cmd3EL.Value = Convert.ToDateTime(Label16.Text)

        Dim cmd3EL1 As New OracleCommand
        cmd3EL1.Connection = con2
        cmd3EL1.Parameters.Add(cmd3EL)
        ' Same filter, grouping and ordering as cmd3 plus the department as ND, so row n of both
        ' readers belongs to the same department.
        cmd3EL1.CommandText = "select count(pointage.id_employe) D, departement ND  from employe,pointage " _
                            & "where employe.id_employe=pointage.id_employe " _
                            & "and (heure_e_machine is null OR heure_s_machine is null) and jour=:2 " _
                            & "group by employe.departement " _
                            & "order by employe.departement"
        cmd3EL1.CommandType = CommandType.Text
        Dim dr3EL1 As OracleDataReader = cmd3EL1.ExecuteReader
        ' dans un boucle pour chaque departement afficher son nombre totale d'anomali 
        While (dr3.Read() And dr3EL1.Read())
            ' The argument is the department name from the second reader and the value the count
            ' from the first.
            CH_AN.Series("Series1").Points.Add(New DevExpress.XtraCharts.SeriesPoint(dr3EL1.Item("ND"), dr3.Item("D")))
        End While
        ' fermer la connection BD 
        con2.Dispose()
        '------------------------diagramme autorisation-----------------

        ' connection BD 
        Dim conString3 As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"
        Dim con3 As New OracleConnection(conString3)
        con3.Open()
        Dim d3 As OracleParameter = New OracleParameter
        ' recuper la date du calender control
        Label16.Text = CH_DATE.SelectionStart
        d3.OracleDbType = OracleDbType.Date
        d3.Value = Convert.ToDateTime(Label16.Text)

        Dim cmd4 As New OracleCommand
        cmd4.Connection = con3
        cmd4.Parameters.Add(d3)
        ' Counts absence authorisations whose date_d equals the chosen day, per department in
        ' department order; cmd4el1 repeats it with the department name so rows pair by position
        ' as for the anomaly chart.
        cmd4.CommandText = "select count(autorisationabsence.id_employe) D4 from employe,autorisationabsence " _
                            & "where employe.id_employe=autorisationabsence.id_employe and date_d=:2 " _
                            & "group by employe.departement " _
                            & "order by employe.departement"
        cmd4.CommandType = CommandType.Text

        ' recuperer le nombre totale d'autorisation par departement 
        Dim cmd4el As OracleParameter = New OracleParameter
        Label16.Text = CH_DATE.SelectionStart
        cmd4el.OracleDbType = OracleDbType.Date
        cmd4el.Value = Convert.ToDateTime(Label16.Text)

        Dim cmd4el1 As New OracleCommand

        cmd4el1.Connection = con3
        cmd4el1.Parameters.Add(cmd4el)
        cmd4el1.CommandText = "select count(autorisationabsence.id_employe) D4,departement ND4 from employe,autorisationabsence " _
                           & "where employe.id_employe=autorisationabsence.id_employe and date_d=:2 " _
                           & "group by employe.departement " _
                           & "order by employe.departement"
        cmd4el1.CommandType = CommandType.Text

        Dim dr4 As OracleDataReader = cmd4.ExecuteReader
        Dim dr4el1 As OracleDataReader = cmd4el1.ExecuteReader

        ' afficher pour chque departement son nombre d'autorisation 
        While (dr4.Read() And dr4el1.Read())
            ' As for the anomaly chart, name and count come from the two readers advanced in step.
            CH_AB.Series("Series1").Points.Add(New DevExpress.XtraCharts.SeriesPoint(dr4el1.Item("ND4"), dr4.Item("D4"))) 'afficher nombre 
        End While
        ' fermer la connection BD 
        con3.Dispose()
    End Sub

    ''' <summary>
    ''' Rebuilds the three charts from all records with no date filter, using a single connection
    ''' for every query; all the readers stay open on it until it is disposed at the end.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' afficher tout les diagramme -----------------------
        ' effacer ancien data 
        CH_CONGE.Series("Series1").Points.Clear()
        CH_AN.Series("Series1").Points.Clear()
        CH_AB.Series("Series1").Points.Clear()
        ' connection BD 
        Dim conString As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"
        Dim con As New OracleConnection(conString)
        con.Open()
        Dim cmd As New OracleCommand
        cmd.Connection = con
        ' recuper pour chaque nature de conge le nombre de conges
        cmd.CommandText = "select NAT_CONGE,count(NAT_CONGE) as NB from conge  group by NAT_Conge "
        cmd.CommandType = CommandType.Text

        Dim cmd2 As New OracleCommand
        cmd2.Connection = con
        ' recuper nbre totale des employe
        cmd2.CommandText = "select COUNT(id_employe) AS NB2 from employe  "
        cmd2.CommandType = CommandType.Text

        Dim dr2 As OracleDataReader = cmd2.ExecuteReader
        Dim dr As OracleDataReader = cmd.ExecuteReader

        Dim i As Integer
        ' dans un boucle remplire diagramme pour chaque nature de conge 
        CH_CONGE.Series("Series1").Label.TextPattern = "{A}: {VP:p0}"
        While (dr.Read())
            CH_CONGE.Series("Series1").Points.Add(New DevExpress.XtraCharts.SeriesPoint(dr.Item("NAT_CONGE"), dr.Item("NB")))
            i = i + dr.Item("NB")
        End While
        While (dr2.Read())
            ' NON CONGE here is the employee count minus every leave row of every date, so the
            ' percentages compare totals across all days.
            CH_CONGE.Series("Series1").Points.Add(New DevExpress.XtraCharts.SeriesPoint("NON CONGE", dr2.Item("NB2") - i))
        End While

        Dim cmd3 As New OracleCommand
        cmd3.Connection = con
        ' Same per-department anomaly count as in the date handler, but across all days.
        cmd3.CommandText = "select count(pointage.id_employe) D from employe,pointage
                                where employe.id_employe=pointage.id_employe
                                and (heure_e_machine is null OR heure_s_machine is null)
                                group by employe.departement 
                                order by employe.departement"
        cmd3.CommandType = CommandType.Text
        Dim dr3 As OracleDataReader = cmd3.ExecuteReader

        Dim cmd3el As New OracleCommand
        cmd3el.Connection = con
        cmd3el.CommandText = "select count(pointage.id_employe) D, departement ND  from employe,pointage
                                where employe.id_employe=pointage.id_employe
                                and (heure_e_machine is null OR heure_s_machine is null) 
                                group by employe.departement 
                                order by employe.departement"
        cmd3el.CommandType = CommandType.Text
        Dim dr3el As OracleDataReader = cmd3el.ExecuteReader

        ' dans un boucle pour chaque departement afficher son nombre totale d'anomali 
        While (dr3.Read() And dr3el.Read())
            ' Pairs department name and count by row position, exactly as in the date handler.
            CH_AN.Series("Series1").Points.Add(New DevExpress.XtraCharts.SeriesPoint(dr3el.Item("ND"), dr3.Item("D")))
        End While

        '  recuper le nombre totale d'autorisation par departement
        Dim cmd4 As New OracleCommand
        cmd4.Connection = con
        ' Authorisations across all dates per department, paired with cmd4el below by row order.
        cmd4.CommandText = "select count(autorisationabsence.id_employe) D4 from employe,autorisationabsence   
                            where employe.id_employe=autorisationabsence.id_employe
                            group by employe.departement
                            order by employe.departement"
        cmd4.CommandType = CommandType.Text
        Dim dr4 As OracleDataReader = cmd4.ExecuteReader

        Dim cmd4el As New OracleCommand
        cmd4el.Connection = con
        cmd4el.CommandText = "select count(autorisationabsence.id_employe) D4,departement ND4 from employe,autorisationabsence 
                            where employe.id_employe=autorisationabsence.id_employe 
                            group by employe.departement
                            order by employe.departement"
        cmd4el.CommandType = CommandType.Text
        Dim dr4el As OracleDataReader = cmd4el.ExecuteReader
        ' afficher pour chque departement son nombre d'autorisation 
        While (dr4.Read() And dr4el.Read())
            CH_AB.Series("Series1").Points.Add(New DevExpress.XtraCharts.SeriesPoint(dr4el.Item("ND4"), dr4.Item("D4")))
        End While
        ' fermer la connection BD 
        con.Dispose()

    End Sub
    '------------------------imprimer des diagrammes--------------
    Sub Link_CreateMarginalHeaderArea1(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs)
        ' Draws the title centred in a 500 by 40 area at the top of the page header; the date
        ' brick starts at the same corner in a 100 by 20 area and widens itself through AutoWidth.
        Dim brick As DevExpress.XtraPrinting.TextBrick = e.Graph.DrawString("Diagramme du congé", Color.Navy,
            New RectangleF(0, 0, 500, 40), DevExpress.XtraPrinting.BorderSide.None)
        brick.Font = New Font("Kozuka Gothic Pro", 20)
        brick.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Center)
        ' PageInfo.DateTime prints the date and time at document creation; the empty format string
        ' keeps the default format.
        Dim dateInfo As DevExpress.XtraPrinting.PageInfoBrick = e.Graph.DrawPageInfo(DevExpress.XtraPrinting.PageInfo.DateTime,
            "", Color.Navy, New RectangleF(0, 0, 100, 20), DevExpress.XtraPrinting.BorderSide.None)
        dateInfo.LineAlignment = DevExpress.XtraPrinting.BrickAlignment.Near
        dateInfo.Alignment = DevExpress.XtraPrinting.BrickAlignment.Near
        dateInfo.AutoWidth = True
    End Sub

    ''' <summary>
    ''' Same layout as the first header handler, with the anomaly title in OrangeRed.
    ''' </summary>
    Sub Link_CreateMarginalHeaderArea2(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs)
        Dim brick As DevExpress.XtraPrinting.TextBrick = e.Graph.DrawString("Diagramme d'anomalie", Color.OrangeRed,
             New RectangleF(0, 0, 500, 40), DevExpress.XtraPrinting.BorderSide.None)
        brick.Font = New Font("Kozuka Gothic Pro", 20)
        brick.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Center)
        Dim dateInfo As DevExpress.XtraPrinting.PageInfoBrick = e.Graph.DrawPageInfo(DevExpress.XtraPrinting.PageInfo.DateTime,
              "", Color.OrangeRed, New RectangleF(0, 0, 100, 20), DevExpress.XtraPrinting.BorderSide.None)
        dateInfo.LineAlignment = DevExpress.XtraPrinting.BrickAlignment.Near
        dateInfo.Alignment = DevExpress.XtraPrinting.BrickAlignment.Near
        dateInfo.AutoWidth = True
    End Sub

    ''' <summary>
    ''' Same layout as the first header handler, with the authorisation title in MediumVioletRed.
    ''' </summary>
    Sub Link_CreateMarginalHeaderArea3(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs)
        Dim brick As DevExpress.XtraPrinting.TextBrick = e.Graph.DrawString("Diagramme de autorisation", Color.MediumVioletRed,
        New RectangleF(0, 0, 500, 40), DevExpress.XtraPrinting.BorderSide.None)
        brick.Font = New Font("Kozuka Gothic Pro", 20)
        brick.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Center)
        Dim dateInfo As DevExpress.XtraPrinting.PageInfoBrick = e.Graph.DrawPageInfo(DevExpress.XtraPrinting.PageInfo.DateTime,
               "", Color.MediumVioletRed, New RectangleF(0, 0, 100, 20), DevExpress.XtraPrinting.BorderSide.None)
        dateInfo.LineAlignment = DevExpress.XtraPrinting.BrickAlignment.Near
        dateInfo.Alignment = DevExpress.XtraPrinting.BrickAlignment.Near
        dateInfo.AutoWidth = True
    End Sub

    ''' <summary>
    ''' Each click builds a new PrintingSystem and link around one chart, so header handlers
    ''' attached on earlier clicks do not carry over.
    ''' </summary>
    Private Sub BT_MAIL1_Click(sender As Object, e As EventArgs) Handles BT_MAIL1.Click
        Dim link = New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem) With {
                    .Component = CH_CONGE}
        ' Stretch makes the chart fill the printable area of the page.
        CH_CONGE.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        link.Landscape = True
        ' The handler is attached before ShowPreviewDialog, which builds the document and raises
        ' CreateMarginalHeaderArea while doing so.
        AddHandler link.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea1
        link.ShowPreviewDialog()
        ' ShowPreviewDialog is modal, so F_PASS is shown only after the preview is closed.
        F_PASS.Show()
    End Sub

    ''' <summary>
    ''' Same steps as BT_MAIL1_Click, for CH_AN with the anomaly header.
    ''' </summary>
    Private Sub BT_MAIL2_Click(sender As Object, e As EventArgs) Handles BT_MAIL2.Click
        Dim link = New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem) With {
                    .Component = CH_AN}
        CH_AN.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        link.Landscape = True
        AddHandler link.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea2
        link.ShowPreviewDialog()
        F_PASS.Show()
    End Sub

    ''' <summary>
    ''' Same steps as BT_MAIL1_Click, for CH_AB with the authorisation header.
    ''' </summary>
    Private Sub BT_MAIL3_Click(sender As Object, e As EventArgs) Handles BT_MAIL3.Click
        Dim link = New DevExpress.XtraPrinting.PrintableComponentLink(New DevExpress.XtraPrinting.PrintingSystem) With {
                    .Component = CH_AB}
        CH_AB.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
        link.Landscape = True
        AddHandler link.CreateMarginalHeaderArea, AddressOf Link_CreateMarginalHeaderArea3
        link.ShowPreviewDialog()
        F_PASS.Show()
    End Sub

    Private Sub Label19_Click(sender As Object, e As EventArgs) Handles Label19.Click
        FP_CALD.ShowBeakForm()
    End Sub

    ''' <summary>
    ''' Colours only cells of the NATURE_DU_CONGÉ column: ANNUEL in DeepSkyBlue, MALADIE in
    ''' DarkGoldenrod; any other value, including a different letter case, keeps the default colour.
    ''' </summary>
    Private Sub DG_AN3_G_RowCellStyle(sender As Object, e As RowCellStyleEventArgs) Handles DG_AN3_G.RowCellStyle
        Dim view As GridView = CType(sender, GridView)
        If e.Column.FieldName = "NATURE_DU_CONGÉ" Then
            ' Reads the display text rather than the raw value, so the comparison follows any
            ' formatting applied to the column.
            Dim category As String = view.GetRowCellDisplayText(e.RowHandle, view.Columns("NATURE_DU_CONGÉ"))
            If category = "ANNUEL" Then
                e.Appearance.ForeColor = Color.DeepSkyBlue
            End If
            If category = "MALADIE" Then
                e.Appearance.ForeColor = Color.DarkGoldenrod
            End If
        End If
    End Sub

End Class
