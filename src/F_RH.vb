' Loads rows of the Oracle employe table into a DevExpress grid, where the user can edit them and
' write the edits back, export them to an Excel file or print them between a title header and a
' footer. Each of the three load handlers (all rows, one ID, one department) runs its own query
' and replaces the shared adapter, command builder and DataSet fields. Saving therefore writes
' through whichever query ran last, and needs a load first because da and ds stay Nothing until
' then. The department list is filled once, when the form loads.
Imports Oracle.ManagedDataAccess.Client
Imports System.Data
Imports Bunifu
Imports DevExpress.XtraCharts

Public Class F_RH
    ''' <summary>
    ''' Replaced by every load handler. cb is kept in a field so the command builder stays attached
    ''' to da and supplies the insert, update and delete commands that da.Update needs when
    ''' Enregistrer is clicked.
    ''' </summary>
    Dim da As OracleDataAdapter
    Dim cb As OracleCommandBuilder
    Dim ds As DataSet          'defini un objet DataSet
    Public Property printingSystem1 As Object
    ''' <summary>
    ''' Loads every employee. The column aliases become the grid's column captions. It then clears
    ''' the department choice and the ID box so that neither suggests a filter is active.
    ''' </summary>
    Private Sub BT_Charger_Click(sender As Object, e As EventArgs) Handles BT_Charger.Click
        Dim constr As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"

        Dim dbcon As New OracleConnection(constr)
        dbcon.Open()

        Dim TABLE As New OracleCommand()
        TABLE.Connection = dbcon


        TABLE.CommandText = "Select 
                id_employe as ID,
                nom_e Nom,
                prenom_e Prénom,
                date_ns As Date_Naissance ,
                sexe Sexe,
                departement Département,
                type_contrat as Type_contrat,
                date_debut_contrat As Début_contrat,
                date_fin_contrat as Fin_contrat ,
                nb_conge  as Jour_Congé
                From employe"
        TABLE.CommandType = CommandType.Text
        Dim redear As OracleDataReader
        redear = TABLE.ExecuteReader()

        ' The adapter reuses the same command, so Fill runs the query again on the connection that
        ' is already open and leaves it open until the Close below.
        da = New OracleDataAdapter(TABLE)
        cb = New OracleCommandBuilder(da)

        ds = New DataSet()
        da.Fill(ds)
        DG_EMP.DataSource = ds.Tables(0)
        ' Closed, not disposed: Enregistrer saves through da, which opens it again.
        dbcon.Close()
        ' Column 0 is ID, the first column in the select, so it is made read-only in the grid
        ' after every load.
        GridView1.Columns(0).OptionsColumn.AllowEdit = False

        CBOX_DEP.SelectedIndex = -1
        TB_ID.ResetText()
        BT_Enregister.Enabled = True
        BT_export.Enabled = True
        BT_annuler.Enabled = True
        BT_imprimer.Enabled = True
    End Sub
    ''' <summary>
    ''' Wraps the grid in a composite link and exports it to one xlsx file, page by page. If the
    ''' save dialog is cancelled, nothing is written.
    ''' </summary>
    Public Sub ExportToExcel()
        Using sfd As New SaveFileDialog()
            sfd.Filter = "Excel (.xlsx)|*.xlsx"
            If sfd.ShowDialog() = DialogResult.OK Then
                Dim currentSystem As New DevExpress.XtraPrinting.PrintingSystemBase()
                Dim currentLink As New DevExpress.XtraPrintingLinks.CompositeLinkBase()
                currentLink.PrintingSystemBase = currentSystem
                Dim currentComponent As New DevExpress.XtraPrintingLinks.PrintableComponentLinkBase()
                currentComponent.Component = DG_EMP
                currentLink.Links.Add(currentComponent)
                Dim xlsxExportOptions As New DevExpress.XtraPrinting.XlsxExportOptions()
                xlsxExportOptions.ExportMode = DevExpress.XtraPrinting.XlsxExportMode.SingleFilePageByPage
                currentLink.CreatePageForEachLink()
                currentLink.ExportToXlsx(sfd.FileName, xlsxExportOptions)
                currentLink.Dispose()
                currentSystem.Dispose()
            End If
        End Using
    End Sub
    Private Sub BT_export_Click(sender As Object, e As EventArgs) Handles BT_export.Click
        ExportToExcel()
    End Sub
    ''' <summary>
    ''' Sends rows added, changed or deleted in the grid to employe, using the commands cb derived
    ''' from the last load query. It relies on a load having set da and ds; the buttons stay
    ''' disabled until one does.
    ''' </summary>
    Private Sub BT_Enregister_Click(sender As Object, e As EventArgs) Handles BT_Enregister.Click
        da.Update(ds.Tables(0)) ' Update_DataBase
    End Sub
    ''' <summary>
    ''' Only unbinds the grid; da and ds keep the last load. Disabling the four buttons stops
    ''' Enregistrer, export and print from acting on data that is no longer shown.
    ''' </summary>
    Private Sub BT_annuler_Click(sender As Object, e As EventArgs) Handles BT_annuler.Click
        DG_EMP.DataSource = Nothing ' reset_DataSource_Grid
        DG_EMP.Refresh()
        BT_Enregister.Enabled = False
        BT_export.Enabled = False
        BT_annuler.Enabled = False
        BT_imprimer.Enabled = False
        CBOX_DEP.SelectedIndex = -1  ' reset_ListB_index
        TB_ID.ResetText()  ' reset_Text
    End Sub
    ''' <summary>
    ''' Clicking the form background puts the gray "Chercher" placeholder back, but only when the
    ''' box holds text.
    ''' </summary>
    Private Sub F_RH_Click(sender As Object, e As EventArgs) Handles Me.Click
        If (TB_ID.Text <> "") Then
            TB_ID.ForeColor = Color.Gray
            TB_ID.Text = "Chercher"
        End If
    End Sub
    ''' <summary>
    ''' Clears the placeholder or any typed ID so the user can type straight away.
    ''' </summary>
    Private Sub TB_ID_Click(sender As Object, e As EventArgs) Handles TB_ID.Click ' vider_cas_Clique
        TB_ID.Text = ""
        TB_ID.ForeColor = Color.DimGray
    End Sub
    Private Sub F_RH_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        BT_Enregister.Enabled = False
        BT_export.Enabled = False
        BT_annuler.Enabled = False
        BT_imprimer.Enabled = False
        Call MenuDep()
    End Sub
    ''' <summary>
    ''' Clears the items first so that a repeated call does not add duplicates, then adds one entry
    ''' per distinct department in employe.
    ''' </summary>
    Private Sub MenuDep()
        Me.CBOX_DEP.Items.Clear()
        Dim constr As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"

        Dim dbcon As New OracleConnection(constr)
        dbcon.Open()
        Dim TABLE As New OracleCommand()
        TABLE.Connection = dbcon
        TABLE.CommandText = "select Distinct departement D from employe"
        TABLE.CommandType = CommandType.Text


        Dim dataread As OracleDataReader
        dataread = TABLE.ExecuteReader()
        While dataread.Read
            Me.CBOX_DEP.Items.Add(dataread("D").ToString)
        End While
        dbcon.Dispose()

    End Sub
    ''' <summary>
    ''' Looks up one employee by the ID typed in TB_ID. If the ID matches nothing, the grid is empty
    ''' but the buttons are still enabled. Any exception closes the connection and shows a prompt
    ''' for the ID together with the Oracle message.
    ''' </summary>
    Private Sub BT_Chercher_Click(sender As Object, e As EventArgs) Handles BT_Chercher.Click
        Dim constr As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"

        Dim dbcon As New OracleConnection(constr)
        dbcon.Open()
        Try


            ' ODP.NET binds parameters by position by default, so this single unnamed parameter
            ' fills :1 whatever its name. The text is passed as NVarchar2.
            Dim reqid As New OracleParameter
            reqid.OracleDbType = OracleDbType.NVarchar2
            reqid.Value = TB_ID.Text

            Dim TABLE As New OracleCommand()
            TABLE.Connection = dbcon
            TABLE.Parameters.Add(reqid)
            TABLE.CommandText = "Select 
                id_employe as ID,
                nom_e Nom,
                prenom_e Prénom,
                date_ns As Date_Naissance ,
                sexe Sexe,
                departement Département,
                type_contrat as Type_contrat,
                date_debut_contrat As Début_contrat,
                date_fin_contrat as Fin_contrat ,
                nb_conge  as Jour_Congé
                From employe
                where id_employe=:1 "

            TABLE.CommandType = CommandType.Text
            Dim redear As OracleDataReader
            redear = TABLE.ExecuteReader()

            da = New OracleDataAdapter(TABLE)
            cb = New OracleCommandBuilder(da)

            ds = New DataSet()
            da.Fill(ds)
            DG_EMP.DataSource = ds.Tables(0)
            dbcon.Close()
            GridView1.Columns(0).OptionsColumn.AllowEdit = False
            BT_Enregister.Enabled = True
            BT_export.Enabled = True
            BT_annuler.Enabled = True
            BT_imprimer.Enabled = True
        Catch ex As Exception
            dbcon.Close()
            MsgBox("Veuillez entrer l'ID de l'employé à chercher" & vbCrLf & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Filters by the department in the combo. The buttons are enabled only when an entry from the
    ''' list is selected. The query still runs with whatever text the combo holds, and the grid is
    ''' rebound either way.
    ''' </summary>
    Private Sub BT_AFFICHER_Click(sender As Object, e As EventArgs) Handles BT_AFFICHER.Click
        If CBOX_DEP.SelectedIndex <> -1 Then
            BT_Enregister.Enabled = True
            BT_export.Enabled = True
            BT_annuler.Enabled = True
            BT_imprimer.Enabled = True
        Else
            BT_Enregister.Enabled = False
            BT_export.Enabled = False
            BT_annuler.Enabled = False
            BT_imprimer.Enabled = False
        End If

        Dim constr As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"

        Dim dbcon As New OracleConnection(constr)
        dbcon.Open()

        ' Bound by position like the ID search, so the placeholder name :6 has no meaning of its
        ' own.
        Dim reqdep As New OracleParameter
        reqdep.OracleDbType = OracleDbType.NVarchar2
        reqdep.Value = CBOX_DEP.Text

        Dim TABLE As New OracleCommand()
        TABLE.Connection = dbcon
        TABLE.Parameters.Add(reqdep)
        TABLE.CommandText = "Select 
                            id_employe as ID,
                            nom_e Nom,
                            prenom_e Prénom,
                            date_ns As Date_Naissance ,
                            sexe Sexe,
                            departement Département,
                            type_contrat as Type_contrat,
                            date_debut_contrat As Début_contrat,
                            date_fin_contrat as Fin_contrat ,
                nb_conge  as Jour_Congé
                            From employe
                            where departement=:6 "
        TABLE.CommandType = CommandType.Text
        Dim redear As OracleDataReader
        redear = TABLE.ExecuteReader()

        da = New OracleDataAdapter(TABLE)
        cb = New OracleCommandBuilder(da)

        ds = New DataSet()
        da.Fill(ds)
        DG_EMP.DataSource = ds.Tables(0)
        dbcon.Close()
        GridView1.Columns(0).OptionsColumn.AllowEdit = False

    End Sub
    ''' <summary>
    ''' Footer content: one text brick with a white border, gray background and navy text, drawn in
    ''' a 400 by 20 box starting 100 units from the left.
    ''' </summary>
    Private Sub footerLink_CreateDetailArea(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs)
        Dim tb As New DevExpress.XtraPrinting.TextBrick(DevExpress.XtraPrinting.BorderSide.None, 0, Color.White, Color.Gray, Color.Navy)
        tb.Text = "BRIBENOR Version Beta 1.0"
        tb.Rect = New RectangleF(100, 0, 400, 20)
        e.Graph.DrawBrick(tb)

    End Sub
    ''' <summary>
    ''' Header content: the title is centred in Times New Roman 15 inside a 400 by 20 box at (100,
    ''' 50). A bordered date-time brick sits at the top left; AutoWidth lets it widen past its
    ''' 20-unit box to fit the date.
    ''' </summary>
    Private Sub headerLink_CreateDetailArea(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs)
        Dim rec As RectangleF
        e.Graph.StringFormat = New DevExpress.XtraPrinting.BrickStringFormat(StringAlignment.Center)
        e.Graph.Font = New Font("Times New Roman", 15)
        rec = New RectangleF(0, 0, e.Graph.ClientPageSize.Width, 50)
        e.Graph.DrawString("FICHE GESTION EMPLOYE", New RectangleF(100, 50, 400, 20))
        Dim brick As DevExpress.XtraPrinting.PageInfoBrick = e.Graph.DrawPageInfo(DevExpress.XtraPrinting.PageInfo.DateTime, "", Color.Black, New RectangleF(0, 0, 20, 20), DevExpress.XtraPrinting.BorderSide.All)
        brick.LineAlignment = DevExpress.XtraPrinting.BrickAlignment.Center
        brick.Alignment = DevExpress.XtraPrinting.BrickAlignment.Center
        brick.AutoWidth = True
    End Sub
    ''' <summary>
    ''' Links are added as header, grid, footer, and the composite link lays them out in that order,
    ''' so the title comes before the rows and the footer text after them. The user prints from the
    ''' preview window.
    ''' </summary>
    Private Sub BT_imprimer_Click(sender As Object, e As EventArgs) Handles BT_imprimer.Click
        Dim compositeLink As New DevExpress.XtraPrintingLinks.CompositeLink(New DevExpress.XtraPrinting.PrintingSystem)
        Dim link1 As New DevExpress.XtraPrinting.PrintableComponentLink()
        link1.Component = DG_EMP

        Dim headerLink As New DevExpress.XtraPrinting.Link
        AddHandler headerLink.CreateDetailArea, AddressOf headerLink_CreateDetailArea
        Dim footerLink As New DevExpress.XtraPrinting.Link
        AddHandler footerLink.CreateDetailArea, AddressOf footerLink_CreateDetailArea
        compositeLink.Links.Add(headerLink)
        compositeLink.Links.Add(link1)
        compositeLink.Links.Add(footerLink)

        compositeLink.ShowPreviewDialog()
    End Sub
End Class
