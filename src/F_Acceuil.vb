' On load, lays six labels over three picture boxes, then opens one Oracle connection and uses it
' for every count query on the form. The queries fill a men/women pie chart, a bar chart of
' employees per department, and three counter labels (all employees, employees on leave now,
' employees clocked in today). The men's count must be read before the women's, since women are
' computed from it. The connection is disposed only after the last reader has been read.
Imports Oracle.ManagedDataAccess.Client
Public Class F_Acceuil
    Private Sub F_Acceuil_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'pb1
        EM.Parent = PB1
        ' With the picture box as parent, the transparent background shows its image, and Location
        ' is measured from its corner.
        EM.BackColor = Color.Transparent
        EM.BringToFront()
        EM.Location = New Point(140, 60)

        NB_EMP.Parent = PB1
        NB_EMP.BackColor = Color.Transparent
        NB_EMP.BringToFront()
        NB_EMP.Location = New Point(130, 25)

        'pb2
        CON.Parent = PB2
        CON.BackColor = Color.Transparent
        CON.BringToFront()
        CON.Location = New Point(125, 53)

        NB_CON.Parent = PB2
        NB_CON.BackColor = Color.Transparent
        NB_CON.BringToFront()
        NB_CON.Location = New Point(115, 25)

        'pb3
        POIN.Parent = PB3
        POIN.BackColor = Color.Transparent
        POIN.BringToFront()
        POIN.Location = New Point(125, 53)

        NB_POIN.Parent = PB3
        NB_POIN.BackColor = Color.Transparent
        NB_POIN.BringToFront()
        NB_POIN.Location = New Point(115, 25)

        'CHF GRAPH
        Dim cs As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"
        Dim cnx As OracleConnection = New OracleConnection(cs)
        cnx.Open()

        Dim CMDH As OracleCommand = New OracleCommand
        CMDH.Connection = cnx
        CMDH.CommandText = "select COUNT(Distinct(id_Employe)) H from employe where sexe='H'"
        CMDH.CommandType = CommandType.Text
        Dim DRH As OracleDataReader = CMDH.ExecuteReader
        DRH.Read()
        LH.Text = DRH("H")

        Dim CMDF As OracleCommand = New OracleCommand
        CMDF.Connection = cnx
        CMDF.CommandText = "select COUNT(Distinct(id_Employe)) F from employe"
        CMDF.CommandType = CommandType.Text
        Dim DRF As OracleDataReader = CMDF.ExecuteReader
        DRF.Read()
        ' Women are the total minus men, so any sexe other than 'H', including null, counts here.
        ' For example, 40 employees with 15 'H' gives 25.
        LF.Text = DRF("F") - LH.Text

        ' Each slice shows its name and share as a whole percent, e.g. 15 of 40 shows "Hommes:
        ' 38%".
        CHF.Series("Series1").Label.TextPattern = "{A}: {VP:p0}"
        CHF.Series("Series1").Points.Add(New DevExpress.XtraCharts.SeriesPoint("Hommes", LH.Text))
        CHF.Series("Series1").Points.Add(New DevExpress.XtraCharts.SeriesPoint("Femmes", LF.Text))

        'DEP Bar
        Dim cmddep As OracleCommand = New OracleCommand
        cmddep.Connection = cnx
        cmddep.CommandText = "Select COUNT(Distinct(id_Employe)) D from employe group by departement order by departement"
        cmddep.CommandType = CommandType.Text
        Dim drd As OracleDataReader = cmddep.ExecuteReader

        Dim cmddepn As OracleCommand = New OracleCommand
        cmddepn.Connection = cnx
        cmddepn.CommandText = "Select COUNT(Distinct(id_Employe)) D,departement ND from employe group by departement order by departement"
        cmddepn.CommandType = CommandType.Text
        Dim drdn As OracleDataReader = cmddepn.ExecuteReader

        ' Both queries group and sort by departement identically, so row n of each is the same
        ' department. drd gives the count, drdn the name, and the loop stops when either reader
        ' ends.
        While drd.Read And drdn.Read

            DEP.Series("Series1").Points.Add(New DevExpress.XtraCharts.SeriesPoint(drdn("ND"), drd("D")))
        End While

        ' LBL EMP
        Dim cmd As OracleCommand = New OracleCommand
        cmd.Connection = cnx
        cmd.CommandText = "Select COUNT(Distinct(id_Employe)) from employe"
        cmd.CommandType = CommandType.Text


        Dim dr As OracleDataReader = cmd.ExecuteReader
        dr.Read()
        ' The query has no alias, so the column is looked up by its expression text.
        NB_EMP.Text = dr("COUNT(Distinct(id_Employe))")

        'LBL Conge
        Dim cmdcon As OracleCommand = New OracleCommand
        cmdcon.Connection = cnx
        ' BETWEEN includes both ends, so leave starting or ending at sysdate still counts.
        cmdcon.CommandText = "Select COUNT(Distinct(id_Employe)) from conge where sysdate between date_depart and date_reprise"
        cmdcon.CommandType = CommandType.Text

        Dim drcon As OracleDataReader = cmdcon.ExecuteReader
        drcon.Read()
        NB_CON.Text = drcon("COUNT(Distinct(id_Employe))")

        'LBL POINTE
        Dim cmdpoint As OracleCommand = New OracleCommand
        cmdpoint.Connection = cnx
        ' Counts employees whose machine and manual entry hours are both 8 on today's date. If
        ' calendrier has no rows, the subquery gives no date and the count is 0.
        cmdpoint.CommandText = "Select COUNT(Distinct(id_Employe)) from pointage where (heure_e_machine=8 And heure_e_manuelle=8) And jour=(select distinct(to_date(sysdate)) from calendrier)"
        cmdpoint.CommandType = CommandType.Text

        Dim drpoint As OracleDataReader = cmdpoint.ExecuteReader
        drpoint.Read()
        NB_POIN.Text = drpoint("COUNT(Distinct(id_Employe))")

        ' Disposing closes the connection that every reader above depends on, so it must stay
        ' last.
        cnx.Dispose()
    End Sub
End Class
