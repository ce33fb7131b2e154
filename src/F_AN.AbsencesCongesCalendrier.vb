' Loads absence authorizations, leave records and the company calendar from an Oracle database
' into DevExpress grids, and lets the user export or print them. Each loader opens its own
' connection and binds parameters in the order they are added. It then fills a fresh DataSet
' through the form-level fields da, cb and ds, binds the first table to a grid and locks every
' column against editing. Because da, cb and ds are shared, whichever load ran last owns them. The
' loaders enable the export, print and cancel buttons, and the cancel handlers unbind the grids
' and disable those buttons again; the employee search also loads the calendar.
Imports Oracle.ManagedDataAccess.Client
Imports Bunifu
Imports BunifuAnimatorNS
Imports MetroFramework
Partial Public Class F_AN
    Inherits System.Windows.Forms.Form

    '************************************************AUTORISATION_ABSENCE *********************************************************************************************

    Private Sub BT_DEP2_Click(sender As Object, e As EventArgs) Handles BT_DEP2.Click
        ' The four action buttons follow whether a department is selected, but the query below
        ' runs whether or not one is.
        If Not (CBOX_DEP2.SelectedIndex = -1) Then
            BT_Enregister2.Enabled = True
            BT_Export2.Enabled = True
            BT_annuler2.Enabled = True
            BT_imprimer2.Enabled = True
        Else
            BT_Enregister2.Enabled = False
            BT_Export2.Enabled = False
            BT_annuler2.Enabled = False
            BT_imprimer2.Enabled = False
        End If
        Dim MYCONN As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"
        Dim CN As New OracleConnection(MYCONN)
        CN.Open()
        ' ODP.NET binds parameters by position unless BindByName is set, so this unnamed parameter
        ' fills :6 as the first and only placeholder; the number in the placeholder name has no
        ' effect.
        Dim dept As New OracleParameter
        dept.OracleDbType = OracleDbType.NVarchar2
        dept.Value = CBOX_DEP2.Text

        Dim CMD As New OracleCommand
        CMD.Connection = CN
        CMD.Parameters.Add(dept)
        ' The = ANY test over the subquery keeps absences whose employee belongs to the chosen
        ' department, the same as an IN list.
        CMD.CommandText = "Select ID_employe AS ID,
                            date_d as Date_Sortie,
                            date_f as Date_Retour,
                            heure_d as Heure_Sortie,
                            min_d as Minute_Sortie,
                            heure_f as Heure_Retour,
                            min_f as Minute_Retour,
                            type_a as Type_Absence,
                            motif_a as Motif_Absence
                            From AutorisationAbsence
                            Where id_employe = ANY(select id_employe from employe where departement=:6) "
        CMD.CommandType = CommandType.Text
        Dim sdr As OracleDataReader = CMD.ExecuteReader

        ' The adapter reuses this command with its bound parameter; the adapter and its builder go
        ' into the shared fields, replacing whatever an earlier load stored there.
        da = New OracleDataAdapter(CMD)
        cb = New OracleCommandBuilder(da)
        ds = New DataSet
        da.Fill(ds)
        DG_AN2.DataSource = ds.Tables(0)
        CN.Close()
        ' Indexes 0 to 8 follow the nine aliases of the SELECT in order, so adding or reordering
        ' query columns means updating these lines.
        DG_AN2_G.Columns(0).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(1).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(2).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(3).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(4).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(5).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(6).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(7).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(8).OptionsColumn.AllowEdit = False

    End Sub
    Private Sub MenuDep1()
        ' Clearing first keeps repeated calls from stacking the same departments twice; DISTINCT
        ' removes duplicates within one query.
        CBOX_DEP2.Items.Clear()
        Dim MYCONN As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"
        Dim CN As New OracleConnection(MYCONN)
        CN.Open()

        Dim CMD As New OracleCommand
        CMD.Connection = CN

        CMD.CommandText = "select Distinct departement D from employe"
        CMD.CommandType = CommandType.Text
        Dim drr As OracleDataReader = CMD.ExecuteReader
        While drr.Read
            CBOX_DEP2.Items.Add(drr.Item("D").ToString)
        End While
        CN.Dispose()
    End Sub


    Private Sub BT_DATE2_Click(sender As Object, e As EventArgs) Handles BT_DATE2.Click
        ' Clears CBOX_DEP2 and TB_ID3 before the date search.
        CBOX_DEP2.SelectedIndex = -1
        TB_ID3.ResetText()
        Dim MYCONN As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"
        Dim CN As New OracleConnection(MYCONN)
        CN.Open()


        Dim jour As New OracleParameter
        jour.OracleDbType = OracleDbType.Date
        ' The .Date part drops the time of day from the picker, so choosing 14:30 on a day still
        ' sends midnight of that day.
        jour.Value = D11.Value.Date
        Dim CMD As New OracleCommand
        CMD.Connection = CN

        CMD.Parameters.Add(jour)
        ' Only single-day absences qualify here: a row must start and end on the same date, and
        ' that date must equal the chosen day, so an absence spanning two days is never returned.
        CMD.CommandText = "Select ID_employe AS ID,
                            date_d as Date_Sortie,
                            date_f as Date_Retour,
                            heure_d as Heure_Sortie,
                            min_d as Minute_Sortie,
                            heure_f as Heure_Retour,
                            min_f as Minute_Retour,
                            type_a as Type_Absence,
                            motif_a as Motif_Absence
                            From AutorisationAbsence
                            where date_d=date_f and date_d=:2"
        CMD.CommandType = CommandType.Text
        Dim sdr As OracleDataReader = CMD.ExecuteReader

        da = New OracleDataAdapter(CMD)
        cb = New OracleCommandBuilder(da)
        ds = New DataSet
        da.Fill(ds)
        DG_AN2.DataSource = ds.Tables(0)
        CN.Close()
        ' Unlike the department search, these buttons are enabled unconditionally, even when the
        ' result table has no rows.
        BT_Enregister2.Enabled = True
        BT_Export2.Enabled = True
        BT_annuler2.Enabled = True
        BT_imprimer2.Enabled = True
        DG_AN2_G.Columns(0).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(1).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(2).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(3).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(4).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(5).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(6).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(7).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(8).OptionsColumn.AllowEdit = False

    End Sub


    Private Sub BT_PERIODE2_Click(sender As Object, e As EventArgs) Handles BT_PERIODE2.Click
        CBOX_DEP2.SelectedIndex = -1
        TB_ID3.ResetText()
        Dim MYCONN As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"
        Dim CN As New OracleConnection(MYCONN)
        CN.Open()

        Dim Date2 As New OracleParameter
        Date2.OracleDbType = OracleDbType.Date
        Date2.Value = D22.Value.Date
        Dim Date3 As New OracleParameter
        Date3.OracleDbType = OracleDbType.Date
        Date3.Value = D33.Value.Date

        Dim CMD As New OracleCommand
        CMD.Connection = CN
        ' The order of Add decides binding: Date2 from D22 fills :2 as the range start and Date3
        ' from D33 fills :3 as the range end.
        CMD.Parameters.Add(Date2)
        CMD.Parameters.Add(Date3)
        ' BETWEEN includes both ends and tests only the departure date; if D22 is later than D33
        ' the range is empty and no rows come back.
        CMD.CommandText = "Select ID_employe AS ID,
                            date_d as Date_Sortie,
                            date_f as Date_Retour,
                            heure_d as Heure_Sortie,
                            min_d as Minute_Sortie,
                            heure_f as Heure_Retour,
                            min_f as Minute_Retour,
                            type_a as Type_Absence,
                            motif_a as Motif_Absence
                            From AutorisationAbsence
                            where date_d between :2 and :3"
        CMD.CommandType = CommandType.Text
        Dim sdr As OracleDataReader = CMD.ExecuteReader

        da = New OracleDataAdapter(CMD)
        cb = New OracleCommandBuilder(da)
        ds = New DataSet
        da.Fill(ds)
        DG_AN2.DataSource = ds.Tables(0)
        CN.Close()
        BT_Enregister2.Enabled = True
        BT_Export2.Enabled = True
        BT_annuler2.Enabled = True
        BT_imprimer2.Enabled = True
        DG_AN2_G.Columns(0).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(1).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(2).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(3).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(4).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(5).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(6).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(7).OptionsColumn.AllowEdit = False
        DG_AN2_G.Columns(8).OptionsColumn.AllowEdit = False

    End Sub

    Private Sub BT_annuler2_Click(sender As Object, e As EventArgs) Handles BT_annuler2.Click
        ' Unbinding empties the grid, while da, cb and ds still hold the objects from the last
        ' load.
        DG_AN2.DataSource = Nothing
        DG_AN2.Refresh()
        BT_Enregister2.Enabled = False
        BT_Export2.Enabled = False
        BT_annuler2.Enabled = False
        BT_imprimer2.Enabled = False
        CBOX_DEP2.SelectedIndex = -1
        TB_ID3.ResetText()

    End Sub

    '************************************************Conge *********************************************************************************************

    Private Sub BT_Charger3_Click(sender As Object, e As EventArgs) Handles BT_Charger3.Click
        ' Greys out Label17, which holds the balance shown by the ID search; its text is left as
        ' it was.
        BT_Export3.Enabled = True
        BT_annuler3.Enabled = True
        BT_imprimer3.Enabled = True
        Label17.Enabled = False

        Dim MYCONN As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"
        Dim CN As New OracleConnection(MYCONN)
        CN.Open()


        Dim CMD As New OracleCommand
        CMD.Connection = CN
        ' Loads every leave row with no filter; the four aliased columns match the four indexes
        ' locked below.
        CMD.CommandText = "Select ID_employe as ID,
                                date_depart as Date_de_depart,
                                date_reprise as Date_de_reprise,
                                nat_conge as Nature_du_congé                        
                                From conge"
        CMD.CommandType = CommandType.Text
        Dim sdr As OracleDataReader = CMD.ExecuteReader

        da = New OracleDataAdapter(CMD)
        cb = New OracleCommandBuilder(da)
        ds = New DataSet
        da.Fill(ds)
        DG_AN3.DataSource = ds.Tables(0)
        CN.Dispose()

        DG_AN3_G.Columns(0).OptionsColumn.AllowEdit = False
        DG_AN3_G.Columns(1).OptionsColumn.AllowEdit = False
        DG_AN3_G.Columns(2).OptionsColumn.AllowEdit = False
        DG_AN3_G.Columns(3).OptionsColumn.AllowEdit = False

    End Sub

    Public Sub ExportToExcel3()
        'saveFileDialog
        Using sfd As New SaveFileDialog
            ' Cancelling the dialog skips the export entirely.
            sfd.Filter = "Excel (.xlsx)|*.xlsx"
            If sfd.ShowDialog() = DialogResult.OK Then

                Dim ps As New DevExpress.XtraPrinting.PrintingSystemBase
                ' The grid is wrapped in a printable link inside a composite link tied to its own
                ' printing system, so the file holds the grid as it would print.
                Dim slink As New DevExpress.XtraPrintingLinks.CompositeLinkBase
                slink.PrintingSystemBase = ps
                Dim plink As New DevExpress.XtraPrintingLinks.PrintableComponentLinkBase
                plink.Component = DG_AN3
                slink.Links.Add(plink)
                Dim option1 As New DevExpress.XtraPrinting.XlsxExportOptions
                ' SingleFilePageByPage writes one workbook with each printed page on its own
                ' sheet.
                option1.ExportMode = DevExpress.XtraPrinting.XlsxExportMode.SingleFilePageByPage
                slink.CreatePageForEachLink()
                slink.ExportToXlsx(sfd.FileName, option1)
                ' Both objects are created per call and disposed after the export, so nothing
                ' carries over from one export to the next.
                slink.Dispose()
                ps.Dispose()

            End If
        End Using
    End Sub

    Private Sub BT_export3_Click(sender As Object, e As EventArgs) Handles BT_Export3.Click
        ExportToExcel3()
    End Sub

    Private Sub BT_annuler3_Click(sender As Object, e As EventArgs) Handles BT_annuler3.Click
        DG_AN3.DataSource = Nothing
        DG_AN3.Refresh()
        ' Also clears the ID box and the balance label, so an emptied grid is not left beside a
        ' stale balance.
        TB_ID4.ResetText()
        Label17.Text = ""
        BT_Export3.Enabled = False
        BT_annuler3.Enabled = False
        BT_imprimer3.Enabled = False
    End Sub

    Private Sub BT_iD_Click(sender As Object, e As EventArgs) Handles BT_iD.Click
        Dim MYCONN As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"
        Dim CN As New OracleConnection(MYCONN)
        Try

            CN.Open()


            Dim ID As New OracleParameter
            ' The box text is sent as a Decimal; text that is not a number, such as the
            ' placeholder Chercher put there when the tab is entered, fails conversion and ends in
            ' the Catch.
            ID.OracleDbType = OracleDbType.Decimal
            ID.Value = TB_ID4.Text

            Dim CMD As New OracleCommand
            CMD.Connection = CN
            CMD.Parameters.Add(ID)

            'RECUPERER LES DONNE EXISTANT

            CMD.CommandText = "Select conge.ID_employe as ID,
date_depart as Date_de_depart,
date_reprise as Date_de_reprise,
nat_conge as Nature_du_congé,
employe.nb_conge as Jour_de_congé
From conge,employe
where employe.id_employe=conge.id_employe and conge.id_employe=:1 "
            ' The join repeats employe.nb_conge on every leave row of the employee, so reading
            ' only the first row is enough to get the balance.
            CMD.CommandType = CommandType.Text
            Dim sdr As OracleDataReader = CMD.ExecuteReader
            ' If the employee has no leave rows, no balance is read and Label17 is emptied.
            If sdr.Read Then
                Label17.ForeColor = Color.Red
                Label17.Text = sdr("Jour_de_congé")
            Else
                Label17.Text = ""
            End If
            ' The adapter runs the same command a second time to fill the grid, independent of the
            ' single row read above.
            da = New OracleDataAdapter(CMD)
            cb = New OracleCommandBuilder(da)
            ds = New DataSet
            da.Fill(ds)
            DG_AN3.DataSource = ds.Tables(0)
            CN.Dispose()


            ' A second connection loads the whole calendar into DG_AN4, so a successful ID search
            ' fills both grids and enables both button sets.
            Dim MYCON As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"
            Dim CNN As New OracleConnection(MYCON)
            CNN.Open()

            Dim CMDD As New OracleCommand
            CMDD.Connection = CNN
            'RECUPERER LES DONNE EXISTANT
            CMDD.CommandText = "Select jour as Date_Jour,type_j as Type_du_jour,description_jr as Description From calendrier"
            CMDD.CommandType = CommandType.Text
            Dim drr As OracleDataReader = CMDD.ExecuteReader

            da = New OracleDataAdapter(CMDD)
            cb = New OracleCommandBuilder(da)
            ds = New DataSet
            da.Fill(ds)
            DG_AN4.DataSource = ds.Tables(0)
            CNN.Dispose()

            BT_Export3.Enabled = True
            BT_annuler3.Enabled = True
            BT_imprimer3.Enabled = True

            BT_Export4.Enabled = True
            BT_annuler4.Enabled = True
            BT_imprimer4.Enabled = True
            DG_AN3_G.Columns(0).OptionsColumn.AllowEdit = False
            DG_AN3_G.Columns(1).OptionsColumn.AllowEdit = False
            DG_AN3_G.Columns(2).OptionsColumn.AllowEdit = False
            DG_AN3_G.Columns(3).OptionsColumn.AllowEdit = False
            DG_AN4_G.Columns(0).OptionsColumn.AllowEdit = False
            DG_AN4_G.Columns(1).OptionsColumn.AllowEdit = False
            DG_AN4_G.Columns(2).OptionsColumn.AllowEdit = False
        Catch Ex As Exception
            CN.Dispose()
            ' Every failure in the block shows this same prompt, followed by the error, whether the
            ' ID is missing or the database call fails.
            MsgBox("Veuillez entrer l'ID de l'employé à chercher" & vbCrLf & Ex.Message)
        End Try

    End Sub

    Private Sub TB_ID4_Enter(sender As Object, e As EventArgs) Handles TB_ID4.Enter
        ' Entering the box wipes it, removing the placeholder before typing.
        TB_ID4.Text = ""
    End Sub

    Private Sub XtraTabPage3_Enter(sender As Object, e As EventArgs) Handles XtraTabPage3.Enter
        ' Entering the tab puts the placeholder back; until the box gets focus, that placeholder
        ' is what BT_iD would send.
        TB_ID4.Text = "Chercher"
    End Sub

    Private Sub footerLink_CreateDetailArea3(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs)

        ' The arguments give no border, width 0, a white border color, a gray background and navy
        ' text.
        Dim tb As New DevExpress.XtraPrinting.TextBrick(DevExpress.XtraPrinting.BorderSide.None, 0, Color.White, Color.Gray, Color.Navy)
        tb.Text = "BRIBENOR Version Beta 1.0"
        ' The text sits 100 units from the left on the top line of the footer area, 400 wide and
        ' 20 high.
        tb.Rect = New RectangleF(100, 0, 400, 20)
        e.Graph.DrawBrick(tb)
    End Sub


    Private Sub headerLink_CreateDetailArea3(sender As Object, e As DevExpress.XtraPrinting.CreateAreaEventArgs)
        ' The centered format and the font set next apply to the title drawn afterwards.
        e.Graph.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Center)

        e.Graph.Font = New Font("Times New Roman", 15)
        Dim rect As New RectangleF(0, 0, e.Graph.ClientPageSize.Width, 50)

        e.Graph.DrawString("FICHE GESTION CONGE", New RectangleF(100, 50, 400, 20))
        ' The page info brick prints the current date and time at the top left; AutoWidth lets it
        ' grow past its 20-unit width to fit that text.
        Dim pi3 As DevExpress.XtraPrinting.PageInfoBrick = e.Graph.DrawPageInfo(DevExpress.XtraPrinting.PageInfo.DateTime, "", Color.Black, New RectangleF(0, 0, 20, 20), DevExpress.XtraPrinting.BorderSide.All)

        pi3.LineAlignment = DevExpress.XtraPrinting.BrickAlignment.Center
        pi3.Alignment = DevExpress.XtraPrinting.BrickAlignment.Center
        pi3.AutoWidth = True
    End Sub
    Private Sub BT_imprimer3_Click(sender As Object, e As EventArgs) Handles BT_imprimer3.Click
        ' Link order sets page order as header, then grid, then footer; each plain Link draws only
        ' what its CreateDetailArea handler adds.
        Dim reportComposite2 As New DevExpress.XtraPrintingLinks.CompositeLink(New DevExpress.XtraPrinting.PrintingSystem())


        Dim plink As New DevExpress.XtraPrinting.PrintableComponentLink()

        plink.Component = DG_AN3

        Dim header2 As New DevExpress.XtraPrinting.Link()
        AddHandler header2.CreateDetailArea, AddressOf headerLink_CreateDetailArea3

        Dim footer2 As New DevExpress.XtraPrinting.Link()
        AddHandler footer2.CreateDetailArea, AddressOf footerLink_CreateDetailArea3

        reportComposite2.Links.Add(header2)
        reportComposite2.Links.Add(plink)
        reportComposite2.Links.Add(footer2)

        ' Opens a modal preview from which the user prints; nothing is sent to a printer directly.
        reportComposite2.ShowPreviewDialog()
    End Sub
    '************************************************Calendrier GCP *********************************************************************************************
    Private Sub BT_Charger4_Click(sender As Object, e As EventArgs) Handles BT_Charger4.Click
        ' Runs the same calendar query as the ID search, without any filter.
        Dim MYCONN As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"
        Dim CN As New OracleConnection(MYCONN)
        CN.Open()

        Dim CMD As New OracleCommand
        CMD.Connection = CN
        'RECUPERER LES DONNE EXISTANT
        CMD.CommandText = "Select jour as Date_Jour,type_j as Type_du_jour,description_jr as Description From calendrier"
        CMD.CommandType = CommandType.Text
        Dim sdr As OracleDataReader = CMD.ExecuteReader

        da = New OracleDataAdapter(CMD)
        cb = New OracleCommandBuilder(da)
        ds = New DataSet
        da.Fill(ds)
        DG_AN4.DataSource = ds.Tables(0)
        CN.Dispose()
        DG_AN4_G.Columns(0).OptionsColumn.AllowEdit = False
        DG_AN4_G.Columns(1).OptionsColumn.AllowEdit = False
        DG_AN4_G.Columns(2).OptionsColumn.AllowEdit = False
        BT_Export4.Enabled = True
        BT_annuler4.Enabled = True
        BT_imprimer4.Enabled = True
        ' Greys out Label17 as the leave load does, although the calendar query does not touch the
        ' balance.
        Label17.Enabled = False
    End Sub

    Public Sub ExportToExcel4()
        Using DiaSave As New SaveFileDialog()
            DiaSave.Filter = "Excel (.xlsx)|*.xlsx"
            If DiaSave.ShowDialog() = DialogResult.OK Then
                Dim PrinSys As New DevExpress.XtraPrinting.PrintingSystemBase()
                Dim SimpLink As New DevExpress.XtraPrintingLinks.CompositeLinkBase
                SimpLink.PrintingSystemBase = PrinSys
                Dim option1 As New DevExpress.XtraPrinting.XlsxExportOptions
                ' Mirrors ExportToExcel3, with DG_AN4 as the only link in the composite.
                Dim opt4 As New DevExpress.XtraPrintingLinks.PrintableComponentLinkBase()
                opt4.Component = DG_AN4
                SimpLink.Links.Add(opt4)
                option1.ExportMode = DevExpress.XtraPrinting.XlsxExportMode.SingleFilePageByPage
                SimpLink.CreatePageForEachLink()
                SimpLink.ExportToXlsx(DiaSave.FileName, option1)
                SimpLink.Dispose()
                PrinSys.Dispose()
            End If
        End Using
    End Sub

    Private Sub BT_export4_Click(sender As Object, e As EventArgs) Handles BT_Export4.Click
        ExportToExcel4()
    End Sub

    Private Sub BT_annuler4_Click(sender As Object, e As EventArgs) Handles BT_annuler4.Click
        DG_AN4.DataSource = Nothing
        DG_AN4.Refresh()
        ' Also clears TB_ID4 and Label17 from the leave section, since the ID search fills this
        ' grid as well.
        TB_ID4.ResetText()
        Label17.Text = ""
        BT_Export4.Enabled = False
        BT_annuler4.Enabled = False
        BT_imprimer4.Enabled = False
    End Sub


    '======================================================== Imprission de calendrier =============================
    Private Sub BT_imprimer4_Click(sender As Object, e As EventArgs) Handles BT_imprimer4.Click
        Dim reportComposite2 As New DevExpress.XtraPrintingLinks.CompositeLink(New DevExpress.XtraPrinting.PrintingSystem())


        Dim plink As New DevExpress.XtraPrinting.PrintableComponentLink()

        plink.Component = DG_AN4

        Dim header2 As New DevExpress.XtraPrinting.Link()
        ' Reuses the leave header and footer handlers, so the calendar printout carries the same
        ' title, FICHE GESTION CONGE, and the same footer text.
        AddHandler header2.CreateDetailArea, AddressOf headerLink_CreateDetailArea3

        Dim footer2 As New DevExpress.XtraPrinting.Link()
        AddHandler footer2.CreateDetailArea, AddressOf footerLink_CreateDetailArea3

        reportComposite2.Links.Add(header2)
        reportComposite2.Links.Add(plink)
        reportComposite2.Links.Add(footer2)

        reportComposite2.ShowPreviewDialog()
    End Sub

End Class
