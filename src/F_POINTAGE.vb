' Lists today's flagged employees (machine entry minute above 15, or a manual entry with no
' machine entry), deducts one leave day from each at most once a day, and exports or prints that
' list. Load enables the deduction button only in the 9 o'clock hour and sets nb only at 9:00
' exactly. The deduction click then reads nb and the shared deduit date. Loading the list enables
' export, print and clear, and clearing disables them again.
Imports Oracle.ManagedDataAccess.Client
Imports DevExpress.XtraPrinting

Public Class F_POINTAGE
    Dim da As OracleDataAdapter
    Dim cb As OracleCommandBuilder
    Dim ds As DataSet
    ''' <summary>
    ''' Set to 1 only when Load or a deduction click happens at 9:00 exactly; while it is 0, a
    ''' deduction click does nothing and shows no message.
    ''' </summary>
    Public nb As Integer = 0
    ' Day of the last deduction, for every instance of the screen: one deduction a day.
    Shared deduit As Date
    ''' <summary>
    ''' Example: open the screen at 9:00 and click at 9:40, and nb is 1 from Load, so the update
    ''' runs. Open it at 9:10 and click at 9:20, and nb stays 0, so nothing happens.
    ''' </summary>
    Private Sub BT_ACTUALISER_Click(sender As Object, e As EventArgs) Handles BT_ACTUALISER.Click

        Dim d As Date = Date.Now
        Dim heure = d.Hour
        Dim min As Integer = d.Minute
        If (heure = 9 And min = 0) Then
            nb = 1
        End If

        ' nb can also be 1 from Load at 9:00, so a click later in the nine o'clock hour still runs
        ' the deduction once. A day already deducted is not deducted again.
        If (nb = 1 And deduit <> Date.Today) Then
            Dim ch As String = "Data Source=XE;User Id=system;Password=<password>;"
            Dim cn As New OracleConnection(ch)
            cn.Open()

            Dim cmd As New OracleCommand
            cmd.Connection = cn
            ' AND binds tighter than OR, so this matches the same rows as the bracketed filter in
            ' BT_Charger_FPOINT_Click. Each matching employee loses one from nb_conge.
            cmd.CommandText = "update employe set nb_conge=nb_conge-1 where id_employe=any(select id_employe from pointage where jour=(select distinct(to_date(sysdate)) from calendrier) and (min_e_machine>15 or heure_e_machine is null and heure_e_manuelle is not null))"
            cmd.CommandType = CommandType.Text
            Dim dr As OracleDataReader
            dr = cmd.ExecuteReader
            dr.Read()
            cn.Dispose()
            ' Clearing nb stops later clicks in the hour from deducting again; deduit stops the
            ' clicks within the 9:00 minute and a screen opened again that day.
            nb = 0
            deduit = Date.Today
            MessageBox.Show("Mise à jour effectué", "La base de données est mise à jour", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End If
    End Sub

    Private Sub BT_Charger_FPOINT_Click(sender As Object, e As EventArgs) Handles BT_Charger_FPOINT.Click


        Dim ch As String = "Data Source=XE;User Id=system;Password=<password>;"
        Dim cn As New OracleConnection(ch)
        cn.Open()

        Dim cmd As New OracleCommand
        cmd.Connection = cn
        ' The aliases become the grid's column headings.
        cmd.CommandText = "select id_employe as ID, nom_e Nom,prenom_e Prénom, date_ns As Date_Naissance ,sexe Sexe,departement Département,type_contrat as Type_contrat,date_debut_contrat As Début_contrat,date_fin_contrat as Fin_contrat ,nb_conge  as Jour_Congé from employe where id_employe=any(select id_employe from pointage where jour=(select distinct(to_date(sysdate)) from calendrier) and (min_e_machine>15 or (heure_e_machine is null and heure_e_manuelle is not null)))"
        cmd.CommandType = CommandType.Text
        Dim r As OracleDataReader
        r = cmd.ExecuteReader
        r.Read()


        ' The adapter runs the same command again on the still-open connection to fill the
        ' dataset, and the grid shows its first table.
        da = New OracleDataAdapter(cmd)
        cb = New OracleCommandBuilder(da)

        ds = New DataSet

        da.Fill(ds)
        DG_FPOINT.DataSource = ds.Tables(0)

        cn.Dispose()
        BT_EXPORT_FPOINT.Enabled = True
        BT_annuler_FPOINT.Enabled = True
        BT_IMPRIMER_FPOINT.Enabled = True
    End Sub

    Sub ExportToExcel()
        Using o As New SaveFileDialog()
            o.Filter = "Excel (.xlsx)|*.xlsx"
            If o.ShowDialog() = DialogResult.OK Then

                Dim ps As New PrintingSystemBase()

                Dim cl As New DevExpress.XtraPrintingLinks.CompositeLinkBase()
                cl.PrintingSystemBase = ps

                Dim l As New DevExpress.XtraPrintingLinks.PrintableComponentLinkBase()
                l.Component = DG_FPOINT

                cl.Links.Add(l)

                Dim xo As New XlsxExportOptions()
                ' SingleFilePageByPage writes the grid's printed pages into one workbook.
                ' CreatePageForEachLink must build those pages before ExportToXlsx is called, and
                ' nothing is written if the dialog is cancelled.
                xo.ExportMode = XlsxExportMode.SingleFilePageByPage

                cl.CreatePageForEachLink()
                cl.ExportToXlsx(o.FileName, xo)
                cl.Dispose()
                ps.Dispose()
            End If
        End Using


    End Sub

    Private Sub BT_EXPORT_FPOINT_Click(sender As Object, e As EventArgs) Handles BT_EXPORT_FPOINT.Click
        ExportToExcel()
    End Sub

    Private Sub F_POINTAGE_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim d As Date = Date.Now
        Dim heure = d.Hour
        Dim min As Integer = d.Minute

        If (heure = 9 And min = 0) Then
            nb = 1
        End If

        ' The button stays enabled for the whole 9 o'clock hour, although nb is set only at 9:00
        ' exactly.
        If (heure = 9) Then
            BT_ACTUALISER.Enabled = True
        Else
            BT_ACTUALISER.Enabled = False
        End If

        ' Export, clear and print stay off until a list has been loaded.
        BT_EXPORT_FPOINT.Enabled = False
        BT_annuler_FPOINT.Enabled = False
        BT_IMPRIMER_FPOINT.Enabled = False
    End Sub

    ''' <summary>
    ''' Puts the three list buttons back to the state Load left them in.
    ''' </summary>
    Private Sub BT_annuler_FPOINT_Click(sender As Object, e As EventArgs) Handles BT_annuler_FPOINT.Click
        DG_FPOINT.DataSource = Nothing
        DG_FPOINT.Refresh()
        BT_EXPORT_FPOINT.Enabled = False
        BT_annuler_FPOINT.Enabled = False
        BT_IMPRIMER_FPOINT.Enabled = False
    End Sub
    ''' <summary>
    ''' Draws the footer text in gray on white, 400 by 20 units, starting 100 units from the left.
    ''' </summary>
    Private Sub footerLink_CreateDetailArea(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs)
        Dim tb As New DevExpress.XtraPrinting.TextBrick(BorderSide.None, 0, Color.White, Color.Gray, Color.Navy)
        tb.Text = "BRIBENOR Version Beta 1.0"
        tb.Rect = New RectangleF(100, 0, 400, 20)
        e.Graph.DrawBrick(tb)
    End Sub

    ''' <summary>
    ''' Draws a centred 15-point title and a bordered top-left box holding the print date and time,
    ''' widened to fit its text.
    ''' </summary>
    Private Sub headerLink_CreateDetailArea(ByVal sender As Object, ByVal e As DevExpress.XtraPrinting.CreateAreaEventArgs)

        e.Graph.StringFormat = New BrickStringFormat(StringAlignment.Center)
        e.Graph.Font = New Font("Times New Roman", 15)
        Dim r As New RectangleF(0, 0, e.Graph.ClientPageSize.Width, 50)

        e.Graph.DrawString("FICHE EMPLOYES CONDAMNES ", New RectangleF(100, 50, 400, 20))

        Dim brick As PageInfoBrick = e.Graph.DrawPageInfo(DevExpress.XtraPrinting.PageInfo.DateTime, "", Color.Black, New RectangleF(0, 0, 20, 20), BorderSide.All)
        brick.LineAlignment = BrickAlignment.Center
        brick.Alignment = BrickAlignment.Center
        brick.AutoWidth = True
    End Sub

    ''' <summary>
    ''' The composite link renders the header, the grid and then the footer in the order they are
    ''' added, and opens a preview from which the user prints.
    ''' </summary>
    Private Sub BT_IMPRIMER_FPOINT_Click(sender As Object, e As EventArgs) Handles BT_IMPRIMER_FPOINT.Click
        Dim link As New DevExpress.XtraPrintingLinks.CompositeLink(New DevExpress.XtraPrinting.PrintingSystem())
        Dim link0 As New DevExpress.XtraPrinting.PrintableComponentLink()

        link0.Component = Me.DG_FPOINT

        Dim headerLink As New DevExpress.XtraPrinting.Link()
        AddHandler headerLink.CreateDetailArea, AddressOf headerLink_CreateDetailArea
        Dim footerLink As New DevExpress.XtraPrinting.Link()
        AddHandler footerLink.CreateDetailArea, AddressOf footerLink_CreateDetailArea

        link.Links.Add(headerLink)
        link.Links.Add(link0)
        link.Links.Add(footerLink)
        link.ShowPreviewDialog()

    End Sub

End Class
