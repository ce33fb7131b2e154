' Loads every row of the pointage attendance table from Oracle into the DG_AN grid, lets the user
' edit only the manual hour and minute columns, then writes the changes back or exports the grid
' to an Excel file. BT_Charger_Click fills the da, ds and cb fields, and BT_Enregister_Click saves
' through them, so loading must come first. The load handler disables the action buttons, Charger
' enables its four, and Annuler disables them again.
Imports Oracle.ManagedDataAccess.Client
Imports DevExpress.XtraPrinting

Partial Public Class F_AN
    Inherits System.Windows.Forms.Form

    ''''''CHARGER'''''''
    Private Sub BT_Charger_Click(sender As Object, e As EventArgs) Handles BT_Charger.Click

        ' Clears CBOX_DEP and TB_ID2 because this query reads every row with no condition, so no
        ' earlier selection should stay on screen.
        CBOX_DEP.SelectedIndex = -1
        TB_ID2.ResetText()

        Dim server_details As String = "Data Source=XE;User Id=system;Password=<password>;"
        Dim conn As OracleConnection = New OracleConnection(server_details)
        conn.Open()
        Dim cmd As OracleCommand = New OracleCommand()
        cmd.Connection = conn
        ' The aliases become the grid column captions, in this order, which the column locking
        ' below depends on.
        cmd.CommandText = "Select ID_employe as ID,
                            jour as Date_Jour,
                            heure_e_machine as Heure_Entrée_Machine,
                            min_e_machine as Minute_Entrée_Machine,
                            heure_s_machine as Heure_Sortie_Machine,
                            min_s_machine as Minute_Sortie_Machine ,
                            heure_e_manuelle as Heure_Entrée_Manuelle,
                            min_e_manuelle as Minute_Entrée_Manuelle,
                            heure_s_manuelle as Heure_Sortie_Manuelle,
                            min_s_manuelle as Minute_Sortie_Manuelle
                            From pointage"
        cmd.CommandType = CommandType.Text
        Dim dr As OracleDataReader = cmd.ExecuteReader()
        ' The adapter reuses this select command, and OracleCommandBuilder derives the save
        ' commands from it for Enregistrer.
        da = New OracleDataAdapter(cmd)
        cb = New OracleCommandBuilder(da)
        ds = New DataSet
        da.Fill(ds)
        DG_AN.DataSource = ds.Tables(0)
        ' Closed, not disposed: Enregistrer saves through da, which opens it again.
        conn.Close()
        ' Indexes 0 to 5 are the ID, date and four machine-time columns, so only the four manual
        ' columns stay editable; reordering the select changes which ones are locked.
        DG_AN_G.Columns(0).OptionsColumn.AllowEdit = False
        DG_AN_G.Columns(1).OptionsColumn.AllowEdit = False
        DG_AN_G.Columns(2).OptionsColumn.AllowEdit = False
        DG_AN_G.Columns(3).OptionsColumn.AllowEdit = False
        DG_AN_G.Columns(4).OptionsColumn.AllowEdit = False
        DG_AN_G.Columns(5).OptionsColumn.AllowEdit = False
        ' Enabled only here, because saving and exporting need the grid and the fields filled
        ' above.
        BT_Enregister.Enabled = True
        BT_Export.Enabled = True
        BT_annuler.Enabled = True
        BT_imprimer.Enabled = True


    End Sub
    '''''''''EXPORT'''''''''
    Sub ExportToExcel1()
        Using dialog = New SaveFileDialog
            dialog.Filter = "Excel (.xlsx)|*.xlsx"


            ' Nothing is created or written if the dialog is cancelled.
            If dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim ps As New DevExpress.XtraPrinting.PrintingSystemBase()

                Dim compositeLink As New DevExpress.XtraPrintingLinks.CompositeLinkBase()
                compositeLink.PrintingSystemBase = ps

                Dim mainPageLink As New DevExpress.XtraPrintingLinks.PrintableComponentLinkBase() With {
         .Component = DG_AN
           }

                compositeLink.Links.Add(mainPageLink)

                Dim optMain As DevExpress.XtraPrinting.XlsxExportOptions = New DevExpress.XtraPrinting.XlsxExportOptions
                optMain.ExportMode = DevExpress.XtraPrinting.XlsxExportMode.SingleFilePageByPage
                ' Builds the pages from the single grid link before export, and
                ' SingleFilePageByPage puts them all in one workbook.
                compositeLink.CreatePageForEachLink()

                compositeLink.ExportToXlsx(dialog.FileName, optMain)
                compositeLink.Dispose()
                ps.Dispose()
            End If

        End Using

    End Sub


    Private Sub BT_export_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BT_Export.Click

        ExportToExcel1()

    End Sub
    '''''''''Annuler'''''''''
    Private Sub BT_annuler_Click(sender As Object, e As EventArgs) Handles BT_annuler.Click
        ' Detaching the source empties the grid but leaves ds and da as they are; the next Charger
        ' replaces them.
        DG_AN.DataSource = Nothing
        DG_AN.Refresh()
        BT_Enregister.Enabled = False
        BT_Export.Enabled = False
        BT_annuler.Enabled = False
        BT_imprimer.Enabled = False
        CBOX_DEP.SelectedIndex = -1
        TB_ID2.ResetText()
    End Sub

    ''' <summary>
    ''' Each button group stays disabled until its own data has been loaded.
    ''' </summary>
    Private Sub F_AN_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Label16.Text = ""
        BT_Enregister.Enabled = False
        BT_Export.Enabled = False
        BT_annuler.Enabled = False
        BT_imprimer.Enabled = False

        MenuDep()

        BT_Enregister2.Enabled = False
        BT_Export2.Enabled = False
        BT_annuler2.Enabled = False
        BT_imprimer2.Enabled = False

        MenuDep1()

        BT_Export3.Enabled = False
        BT_annuler3.Enabled = False
        BT_imprimer3.Enabled = False

        BT_Export4.Enabled = False
        BT_annuler4.Enabled = False
        BT_imprimer4.Enabled = False

    End Sub

    '''''''''Enregister'''''''''
    Private Sub BT_Enregister_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BT_Enregister.Click

        ' Sends the rows edited since Fill back through the builder's commands; until Charger has
        ' run da is Nothing, which is why this button starts disabled.
        da.Update(ds.Tables(0))

    End Sub


End Class
