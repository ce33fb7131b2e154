' Backs the anomaly and absence sections of F_AN. Each search handler opens an Oracle connection
' and binds the user's criterion to a select on pointage or AutorisationAbsence. It fills a new
' DataSet through an adapter, shows table 0 in the DG_AN or DG_AN2 grid, then locks columns and
' enables the save, export, cancel and print buttons. The adapter, command builder and DataSet are
' form fields that every search in both sections replaces, so a save writes back the result of
' whichever search ran last. Printing places a grid between a header link and a footer link in one
' composite preview, and the absences grid can also be exported to an xlsx file.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports Oracle.ManagedDataAccess.Client
Imports Oracle.ManagedDataAccess.Types
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraScheduler
Partial Public Class F_AN
    Inherits System.Windows.Forms.Form



#Region " Gestion Anomalies "
    ''' <summary>
    ''' Loads the pointage rows of one employee into DG_AN. The ID text is sent as NVarchar2 and
    ''' bound by position, so the name :1 plays no part. An ID that matches nothing fills an empty
    ''' table and still enables the buttons.
    ''' </summary>
    Private Sub BT_RECH_Click(sender As Object, e As EventArgs) Handles BT_RECH.Click
        Dim constr As String
        constr = ("Data Source=XE;User Id=system;Password=YOUR_PASSWORD;")
        Dim con As New OracleConnection(constr)
        con.Open()
        ' con.Open runs before the Try, so a connection failure is not caught here. Any failure
        ' inside the Try, including in binding or column setup, shows the "enter the ID" message
        ' followed by the error.
        Try
            Dim prm As New OracleParameter
            prm.OracleDbType = OracleDbType.NVarchar2
            prm.Value = TB_ID2.Text
            Dim com As New OracleCommand
            com.Connection = con
            com.Parameters.Add(prm)
            com.CommandText = "Select ID_employe as ID,
                                jour as Date_Jour,
                                heure_e_machine as Heure_Entrée_Machine,
                                min_e_machine as Minute_Entrée_Machine,
                                heure_s_machine as Heure_Sortie_Machine,
                                min_s_machine as Minute_Sortie_Machine ,
                                heure_e_manuelle as Heure_Entrée_Manuelle,
                                min_e_manuelle as Minute_Entrée_Manuelle,
                                heure_s_manuelle as Heure_Sortie_Manuelle,
                                min_s_manuelle as Minute_Sortie_Manuelle
                                From pointage where id_employe=:1 "
            com.CommandType = CommandType.Text
            Dim rd As OracleDataReader = com.ExecuteReader
            ' The adapter is built on the same command and its parameter, so Fill runs the query
            ' again. The command builder attached to it derives the update statements from this
            ' select when Update is later called.
            da = New OracleDataAdapter(com)
            cb = New OracleCommandBuilder(da)
            ds = New DataSet
            da.Fill(ds)
            ' Fill creates a single table from the one select, and binding it makes grid edits
            ' change the rows of ds directly.
            DG_AN.DataSource = ds.Tables(0)
            ' The connection is released once the table is filled, because the bound grid reads
            ' from ds and needs no open connection.
            con.Dispose()


            ' These buttons are reached only after binding succeeds, so an exception earlier in
            ' the Try leaves them as they were.
            BT_Enregister.Enabled = True
            BT_Export.Enabled = True
            BT_annuler.Enabled = True
            BT_imprimer.Enabled = True


            ' Column indexes follow the select order: ID, Date_Jour and the four machine hour and
            ' minute columns become read-only, while the four manual columns 6 to 9 stay editable.
            ' Reordering the select list would change which columns are locked.
            Me.DG_AN_G.Columns(0).OptionsColumn.AllowEdit = False
            Me.DG_AN_G.Columns(1).OptionsColumn.AllowEdit = False
            Me.DG_AN_G.Columns(2).OptionsColumn.AllowEdit = False
            Me.DG_AN_G.Columns(3).OptionsColumn.AllowEdit = False
            Me.DG_AN_G.Columns(4).OptionsColumn.AllowEdit = False
            Me.DG_AN_G.Columns(5).OptionsColumn.AllowEdit = False
        Catch ex As Exception
            con.Dispose()
            MsgBox("Veuillez entrer l'ID de l'employé à chercher" & vbCrLf & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Loads the pointage rows of every employee in the department named by the combo text. The
    ''' buttons are enabled only when an item is selected, but the query runs either way. An empty
    ''' text is NULL to Oracle, so the equality then matches no employee and the grid comes back
    ''' empty.
    ''' </summary>
    Private Sub BT_DEP_Click(sender As Object, e As EventArgs) Handles BT_DEP.Click
        If CBOX_DEP.SelectedIndex <> -1 Then
            BT_Enregister.Enabled = True
            BT_Export.Enabled = True
            BT_annuler.Enabled = True
            BT_imprimer.Enabled = True
        Else

            BT_Enregister.Enabled = False
            BT_Export.Enabled = False
            BT_annuler.Enabled = False
            BT_imprimer.Enabled = False

        End If


        Dim constr As String
        constr = ("Data Source=XE;User Id=system;Password=YOUR_PASSWORD;")
        Dim con As New OracleConnection(constr)
        con.Open()
        Dim prm As New OracleParameter
        prm.OracleDbType = OracleDbType.NVarchar2
        prm.Value = CBOX_DEP.Text
        Dim com As New OracleCommand
        com.Connection = con
        com.Parameters.Add(prm)
        ' The single parameter fills :6 by position. A pointage row is kept when its id_employe
        ' appears among the employe rows of that department.
        com.CommandText = "Select ID_employe as ID,
                            jour as Date_Jour,
                            heure_e_machine as Heure_Entrée_Machine,
                            min_e_machine as Minute_Entrée_Machine,
                            heure_s_machine as Heure_Sortie_Machine,
                            min_s_machine as Minute_Sortie_Machine ,
                            heure_e_manuelle as Heure_Entrée_Manuelle,
                            min_e_manuelle as Minute_Entrée_Manuelle,
                            heure_s_manuelle as Heure_Sortie_Manuelle,
                            min_s_manuelle as Minute_Sortie_Manuelle
                            From pointage Where id_employe = ANY(select id_employe from employe where departement=:6) "
        com.CommandType = CommandType.Text
        Dim rd As OracleDataReader = com.ExecuteReader
        da = New OracleDataAdapter(com)
        cb = New OracleCommandBuilder(da)
        ds = New DataSet
        da.Fill(ds)
        DG_AN.DataSource = ds.Tables(0)
        con.Dispose()
        ' Locks the same six leading columns as the ID search, since the select list is identical.
        Me.DG_AN_G.Columns(0).OptionsColumn.AllowEdit = False
        Me.DG_AN_G.Columns(1).OptionsColumn.AllowEdit = False
        Me.DG_AN_G.Columns(2).OptionsColumn.AllowEdit = False
        Me.DG_AN_G.Columns(3).OptionsColumn.AllowEdit = False
        Me.DG_AN_G.Columns(4).OptionsColumn.AllowEdit = False
        Me.DG_AN_G.Columns(5).OptionsColumn.AllowEdit = False

    End Sub

    ''' <summary>
    ''' Refills CBOX_DEP with each distinct department value from employe. Clearing first keeps
    ''' repeated calls from adding the same entries twice. The alias D is the column name read back
    ''' from the reader.
    ''' </summary>
    Private Sub MenuDep()
        CBOX_DEP.Items.Clear()
        Dim constr As String
        constr = ("Data Source=XE;User Id=system;Password=YOUR_PASSWORD;")
        Dim con As New OracleConnection(constr)
        con.Open()
        Dim com As New OracleCommand
        com.Connection = con
        com.CommandText = "select Distinct departement D from employe"
        com.CommandType = CommandType.Text
        Dim rd3 As OracleDataReader = com.ExecuteReader
        While rd3.Read = True
            CBOX_DEP.Items.Add(rd3.Item("D").ToString)
        End While
        con.Dispose()

    End Sub
    ''' <summary>
    ''' Loads the pointage rows of the single day picked in D1, after clearing the department and ID
    ''' criteria so only the filter in use is shown. Value.Date drops the time, so a picker set to
    ''' 14:30 on a day still sends that day at midnight, and jour is compared with that value.
    ''' </summary>
    Private Sub BT_DATE_Click(sender As Object, e As EventArgs) Handles BT_DATE.Click
        CBOX_DEP.SelectedIndex = -1
        TB_ID2.ResetText()
        Dim constr As String
        constr = ("Data Source=XE;User Id=system;Password=YOUR_PASSWORD;")
        Dim con As New OracleConnection(constr)
        con.Open()
        Dim prm As New OracleParameter
        prm.OracleDbType = OracleDbType.Date
        prm.Value = D1.Value.Date
        Dim com As New OracleCommand
        com.Connection = con
        com.Parameters.Add(prm)
        com.CommandText = "Select ID_employe as ID,
                            jour as Date_Jour,
                            heure_e_machine as Heure_Entrée_Machine,
                            min_e_machine as Minute_Entrée_Machine,
                            heure_s_machine as Heure_Sortie_Machine,
                            min_s_machine as Minute_Sortie_Machine ,
                            heure_e_manuelle as Heure_Entrée_Manuelle,
                            min_e_manuelle as Minute_Entrée_Manuelle,
                            heure_s_manuelle as Heure_Sortie_Manuelle,
                            min_s_manuelle as Minute_Sortie_Manuelle
                            From pointage where jour=:2"
        com.CommandType = CommandType.Text
        Dim rd As OracleDataReader = com.ExecuteReader
        da = New OracleDataAdapter(com)
        cb = New OracleCommandBuilder(da)
        ds = New DataSet
        da.Fill(ds)
        DG_AN.DataSource = ds.Tables(0)
        con.Dispose()
        BT_Enregister.Enabled = True
        BT_Export.Enabled = True
        BT_annuler.Enabled = True
        BT_imprimer.Enabled = True


        ' Same read-only set as the other pointage searches: columns 0 to 5 locked, manual columns
        ' left editable.
        Me.DG_AN_G.Columns(0).OptionsColumn.AllowEdit = False
        Me.DG_AN_G.Columns(1).OptionsColumn.AllowEdit = False
        Me.DG_AN_G.Columns(2).OptionsColumn.AllowEdit = False
        Me.DG_AN_G.Columns(3).OptionsColumn.AllowEdit = False
        Me.DG_AN_G.Columns(4).OptionsColumn.AllowEdit = False
        Me.DG_AN_G.Columns(5).OptionsColumn.AllowEdit = False
    End Sub

    ''' <summary>
    ''' Loads the pointage rows whose jour lies between D2 and D3, after clearing the other criteria
    ''' of this section. The parameters bind by position, so prm (D2) fills :1 and prm1 (D3) fills
    ''' :2. Adding them in the other order would swap the bounds.
    ''' </summary>
    Private Sub BT_PERIODE_Click(sender As Object, e As EventArgs) Handles BT_PERIODE.Click
        CBOX_DEP.SelectedIndex = -1
        TB_ID2.ResetText()
        Dim constr As String
        constr = ("Data Source=XE;User Id=system;Password=YOUR_PASSWORD;")
        Dim con As New OracleConnection(constr)
        con.Open()
        Dim prm As New OracleParameter
        prm.OracleDbType = OracleDbType.Date
        prm.Value = D2.Value.Date
        Dim prm1 As New OracleParameter
        prm1.OracleDbType = OracleDbType.Date
        prm1.Value = D3.Value.Date
        Dim com As New OracleCommand
        com.Connection = con
        com.Parameters.Add(prm)
        com.Parameters.Add(prm1)

        ' BETWEEN includes both bounds, so a row dated exactly D3 is kept. If D2 is later than D3,
        ' no row can satisfy it and the grid is empty.
        com.CommandText = "Select ID_employe as ID,
                        jour as Date_Jour,
                        heure_e_machine as Heure_Entrée_Machine,
                        min_e_machine as Minute_Entrée_Machine,
                        heure_s_machine as Heure_Sortie_Machine,
                        min_s_machine as Minute_Sortie_Machine ,
                        heure_e_manuelle as Heure_Entrée_Manuelle,
                        min_e_manuelle as Minute_Entrée_Manuelle,
                            heure_s_manuelle as Heure_Sortie_Manuelle,
                        min_s_manuelle as Minute_Sortie_Manuelle
                        From pointage
                        where jour between :1 and :2"

        com.CommandType = CommandType.Text
        Dim rd As OracleDataReader = com.ExecuteReader
        da = New OracleDataAdapter(com)
        cb = New OracleCommandBuilder(da)
        ds = New DataSet
        da.Fill(ds)
        DG_AN.DataSource = ds.Tables(0)
        con.Close()

        BT_Enregister.Enabled = True
        BT_Export.Enabled = True
        BT_annuler.Enabled = True
        BT_imprimer.Enabled = True

        Me.DG_AN_G.Columns(0).OptionsColumn.AllowEdit = False
        Me.DG_AN_G.Columns(1).OptionsColumn.AllowEdit = False
        Me.DG_AN_G.Columns(2).OptionsColumn.AllowEdit = False
        Me.DG_AN_G.Columns(3).OptionsColumn.AllowEdit = False
        Me.DG_AN_G.Columns(4).OptionsColumn.AllowEdit = False
        Me.DG_AN_G.Columns(5).OptionsColumn.AllowEdit = False
    End Sub

    ''' <summary>
    ''' Draws the footer text once, in the detail area of the link it is attached to. The brick is
    ''' 400 by 20 units and starts 100 units from the left edge, with navy text on a gray background
    ''' and a zero-width white border.
    ''' </summary>
    Private Sub footerLink_CreateDetailArea1(ByVal sender As Object, ByVal e As CreateAreaEventArgs)

        Dim footer As New TextBrick(BorderSide.None, 0, Color.White, Color.Gray, Color.Navy)
        footer.Text = "BRIBENOR Version Beta 1.0"
        footer.Rect = New RectangleF(100, 0, 400, 20)
        e.Graph.DrawBrick(footer)
    End Sub

    ''' <summary>
    ''' Sets centered alignment and a 15-point Times New Roman font before drawing, so the title is
    ''' centered in its 400 by 20 box at (100, 50). It then adds a date-time page-info brick at the
    ''' top left, and AutoWidth lets that brick grow past its 20-unit width to fit the printed text.
    ''' </summary>
    Private Sub headerLink_CreateDetailArea1(ByVal sender As Object, ByVal e As CreateAreaEventArgs)
        e.Graph.StringFormat = New BrickStringFormat(StringAlignment.Center)
        e.Graph.Font = New Font("Times New Roman", 15)
        Dim r As RectangleF = New RectangleF(0, 0, e.Graph.ClientPageSize.Width, 50)
        e.Graph.DrawString("FICHE GESTION ANOMALIES", New RectangleF(100, 50, 400, 20))

        Dim info As PageInfoBrick = e.Graph.DrawPageInfo(PageInfo.DateTime, "", Color.Black, New RectangleF(0, 0, 20, 20), BorderSide.All)
        info.LineAlignment = BrickAlignment.Center
        info.Alignment = BrickAlignment.Center
        info.AutoWidth = True
    End Sub

    ''' <summary>
    ''' Opens a preview of DG_AN framed by a header and a footer. The composite link prints its
    ''' links in the order they are added, so head, grid, foot puts the title before the grid rows
    ''' and the footer after the last row. Each click builds a new PrintingSystem and new links, so
    ''' handlers never pile up on an earlier link.
    ''' </summary>
    Private Sub BT_imprimer_Click(sender As Object, e As EventArgs) Handles BT_imprimer.Click


        Dim s As New CompositeLink(New PrintingSystem())
        Dim link As New PrintableComponentLink()

        link.Component = DG_AN
        Dim head As New Link()
        AddHandler head.CreateDetailArea, AddressOf headerLink_CreateDetailArea1
        Dim foot As New Link()
        AddHandler foot.CreateDetailArea, AddressOf footerLink_CreateDetailArea1
        s.Links.Add(head)
        s.Links.Add(link)
        s.Links.Add(foot)
        s.ShowPreviewDialog()
    End Sub
#End Region
#Region " Gestion Absences"
    ''' <summary>
    ''' Loads every AutorisationAbsence row into DG_AN2 with no filter, after clearing this
    ''' section's department and ID criteria. Unlike the pointage grid, all nine columns are then
    ''' locked, so no cell can be edited through the grid columns.
    ''' </summary>
    Private Sub BT_Charger2_Click(sender As Object, e As EventArgs) Handles BT_Charger2.Click
        CBOX_DEP2.SelectedIndex = -1
        TB_ID3.ResetText()

        Dim constr As String
        constr = ("Data Source=XE;User Id=system;Password=YOUR_PASSWORD;")
        Dim con As New OracleConnection(constr)
        con.Open()
        Dim com As New OracleCommand
        com.Connection = con
        com.CommandText = "Select ID_employe AS ID,
                            date_d as Date_Sortie,
                            date_f as Date_Retour,
                            heure_d as Heure_Sortie,
                            min_d as Minute_Sortie,
                            heure_f as Heure_Retour,
                            min_f as Minute_Retour,
                            type_a as Type_Absence,
                            motif_a as Motif_Absence
                            From AutorisationAbsence"

        com.CommandType = CommandType.Text
        Dim rd3 As OracleDataReader = com.ExecuteReader
        da = New OracleDataAdapter(com)
        cb = New OracleCommandBuilder(da)
        ds = New DataSet
        da.Fill(ds)
        DG_AN2.DataSource = ds.Tables(0)
        con.Close()

        Me.DG_AN2_G.Columns(0).OptionsColumn.AllowEdit = False
        Me.DG_AN2_G.Columns(1).OptionsColumn.AllowEdit = False
        Me.DG_AN2_G.Columns(2).OptionsColumn.AllowEdit = False
        Me.DG_AN2_G.Columns(3).OptionsColumn.AllowEdit = False
        Me.DG_AN2_G.Columns(4).OptionsColumn.AllowEdit = False
        Me.DG_AN2_G.Columns(5).OptionsColumn.AllowEdit = False
        Me.DG_AN2_G.Columns(6).OptionsColumn.AllowEdit = False
        Me.DG_AN2_G.Columns(7).OptionsColumn.AllowEdit = False
        Me.DG_AN2_G.Columns(8).OptionsColumn.AllowEdit = False

        BT_Enregister2.Enabled = True
        BT_Export2.Enabled = True
        BT_annuler2.Enabled = True
        BT_imprimer2.Enabled = True

    End Sub

    ''' <summary>
    ''' Exports DG_AN2 to an xlsx file chosen by the user, and cancelling the dialog exports
    ''' nothing. The grid is wrapped in a composite link on its own PrintingSystemBase, and pages
    ''' are created before the export. SingleFilePageByPage writes each page of that document to its
    ''' own sheet within one file. The link and the printing system are disposed once the file is
    ''' written.
    ''' </summary>
    Sub ExportToExcel2()
        Using saveFile As New SaveFileDialog()
            saveFile.Filter = "Excel (.xlsx)|*.xlsx"
            If saveFile.ShowDialog() = DialogResult.OK Then
                Dim printingsystem As New PrintingSystemBase()
                Dim cl As New CompositeLinkBase()
                cl.PrintingSystemBase = printingsystem
                Dim pcl As New PrintableComponentLinkBase()
                pcl.Component = DG_AN2
                cl.Links.Add(pcl)

                Dim xlsxOptions As New XlsxExportOptions()
                xlsxOptions.ExportMode = XlsxExportMode.SingleFilePageByPage
                cl.CreatePageForEachLink()
                cl.ExportToXlsx(saveFile.FileName, xlsxOptions)
                cl.Dispose()
                printingsystem.Dispose()

            End If
        End Using

    End Sub
    Private Sub BT_export2_Click(sender As Object, e As EventArgs) Handles BT_Export2.Click
        ExportToExcel2()

    End Sub

    ''' <summary>
    ''' Sends the changes in ds.Tables(0) through da, whose insert, update and delete commands the
    ''' command builder derives from the last select. The anomaly and absence searches both replace
    ''' da and ds, so this writes back whichever result was loaded most recently in either grid.
    ''' </summary>
    Private Sub BT_Enregister2_Click(sender As Object, e As EventArgs) Handles BT_Enregister2.Click

        da.Update(ds.Tables(0))
    End Sub


    ''' <summary>
    ''' Same footer brick as the anomaly report, attached to the absence print.
    ''' </summary>
    Private Sub footerLink_CreateDetailArea2(ByVal sender As Object, ByVal e As CreateAreaEventArgs)

        Dim footer As New TextBrick(BorderSide.None, 0, Color.White, Color.Gray, Color.Navy)
        footer.Text = "BRIBENOR Version Beta 1.0"
        footer.Rect = New RectangleF(100, 0, 400, 20)
        e.Graph.DrawBrick(footer)
    End Sub

    ''' <summary>
    ''' Same layout as the anomaly header: a centered title at (100, 50) and a date-time brick at
    ''' the top left, here with the absences title.
    ''' </summary>
    Private Sub headerLink_CreateDetailArea2(ByVal sender As Object, ByVal e As CreateAreaEventArgs)
        e.Graph.StringFormat = New BrickStringFormat(StringAlignment.Center)
        e.Graph.Font = New Font("Times New Roman", 15)
        Dim r As RectangleF = New RectangleF(0, 0, e.Graph.ClientPageSize.Width, 50)
        e.Graph.DrawString("FICHE GESTION ABSENCES", New RectangleF(100, 50, 400, 20))

        Dim info As PageInfoBrick = e.Graph.DrawPageInfo(PageInfo.DateTime, "", Color.Black, New RectangleF(0, 0, 20, 20), BorderSide.All)
        info.LineAlignment = BrickAlignment.Center
        info.Alignment = BrickAlignment.Center
        info.AutoWidth = True
    End Sub

    ''' <summary>
    ''' Same head, grid, foot composition as the anomaly print, using DG_AN2 and the absence header
    ''' and footer handlers.
    ''' </summary>
    Private Sub BT_imprimer2_Click(sender As Object, e As EventArgs) Handles BT_imprimer2.Click

        Dim s As New CompositeLink(New PrintingSystem())
        Dim link As New PrintableComponentLink()

        link.Component = DG_AN2
        Dim head As New Link()
        AddHandler head.CreateDetailArea, AddressOf headerLink_CreateDetailArea2
        Dim foot As New Link()
        AddHandler foot.CreateDetailArea, AddressOf footerLink_CreateDetailArea2
        s.Links.Add(head)
        s.Links.Add(link)
        s.Links.Add(foot)
        s.ShowPreviewDialog()
    End Sub
    ''' <summary>
    ''' Same flow as the anomaly search: the ID in TB_ID3 binds positionally to :1, an empty box
    ''' returns no rows, and failures inside the Try show the same message and the error.
    ''' </summary>
    Private Sub BT_RECH2_Click(sender As Object, e As EventArgs) Handles BT_RECH2.Click
        Dim constr As String
        constr = ("Data Source=XE;User Id=system;Password=YOUR_PASSWORD;")
        Dim con As New OracleConnection(constr)
        con.Open()
        Try
            Dim prm As New OracleParameter
            prm.OracleDbType = OracleDbType.NVarchar2
            prm.Value = TB_ID3.Text
            Dim com As New OracleCommand
            com.Connection = con
            com.Parameters.Add(prm)
            com.CommandText = "Select ID_employe AS ID,
                            date_d as Date_Sortie,
                            date_f as Date_Retour,
                            heure_d as Heure_Sortie,
                            min_d as Minute_Sortie,
                            heure_f as Heure_Retour,
                            min_f as Minute_Retour,
                            type_a as Type_Absence,
                            motif_a as Motif_Absence
                            From AutorisationAbsence
                            where id_employe=:1 "
            com.CommandType = CommandType.Text
            Dim rd As OracleDataReader = com.ExecuteReader
            da = New OracleDataAdapter(com)
            cb = New OracleCommandBuilder(da)
            ds = New DataSet
            da.Fill(ds)
            DG_AN2.DataSource = ds.Tables(0)
            ' Closing after Fill is enough, because the adapter reopens a closed connection on its
            ' own when it later needs one.
            con.Close()

            BT_Enregister2.Enabled = True
            BT_Export2.Enabled = True
            BT_annuler2.Enabled = True
            BT_imprimer2.Enabled = True

            ' All nine absence columns are locked, which matches the full load in
            ' BT_Charger2_Click.
            Me.DG_AN2_G.Columns(0).OptionsColumn.AllowEdit = False
            Me.DG_AN2_G.Columns(1).OptionsColumn.AllowEdit = False
            Me.DG_AN2_G.Columns(2).OptionsColumn.AllowEdit = False
            Me.DG_AN2_G.Columns(3).OptionsColumn.AllowEdit = False
            Me.DG_AN2_G.Columns(4).OptionsColumn.AllowEdit = False
            Me.DG_AN2_G.Columns(5).OptionsColumn.AllowEdit = False
            Me.DG_AN2_G.Columns(6).OptionsColumn.AllowEdit = False
            Me.DG_AN2_G.Columns(7).OptionsColumn.AllowEdit = False
            Me.DG_AN2_G.Columns(8).OptionsColumn.AllowEdit = False

        Catch ex As Exception
            con.Close()
            MsgBox("Veuillez entrer l'ID de l'employé à chercher" & vbCrLf & ex.Message)
        End Try
    End Sub

#End Region

End Class
