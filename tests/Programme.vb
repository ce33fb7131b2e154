Imports Oracle.ManagedDataAccess.Client

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Runs the program's forms on one UI thread, as the program does (My.Forms default instances
' belong to a thread), answers its message boxes and reaches its database.
Public Module Programme
    Private pompe As Control
    ' Texts of the message boxes shown, in order.
    Public ReadOnly Messages As New List(Of String)
    ' Button pressed on the next message boxes.
    Public Reponse As DialogResult = DialogResult.OK
    ' File chosen in the next file dialog (Nothing: the dialog is cancelled).
    Public Fichier As String
    ' Document of the last print preview shown.
    Public Apercu As Drawing.Printing.PrintDocument

    Private Sub Demarrer()
        If pompe IsNot Nothing Then Return
        Dim pret As New Threading.ManualResetEvent(False)
        Dim t As New Threading.Thread(
            Sub()
                pompe = New Control()
                pompe.CreateControl()
                Dim minuteur As New Timer With {.Interval = 150}
                AddHandler minuteur.Tick, AddressOf Repondre
                minuteur.Start()
                pret.Set()
                Application.Run()
            End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        pret.WaitOne()
    End Sub

    ' Closes each message box with Reponse, keeping its text, answers each file dialog with Fichier and
    ' each print dialog with OK, and closes each print preview, keeping its document in Apercu.
    Private Sub Repondre(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(Champ(f, "msgbox_text")))
                f.DialogResult = Reponse
            ElseIf TypeOf f Is PrintPreviewDialog Then
                Apercu = CType(f, PrintPreviewDialog).Document
                f.Close()
            ElseIf f.GetType().Name = "DialogForm" AndAlso TypeOf Champ(f, "owner") Is PrintDialog Then
                CType(f.AcceptButton, Button).PerformClick()
            ElseIf f.GetType().Name = "DialogForm" AndAlso Fichier Is Nothing Then
                f.DialogResult = DialogResult.Cancel
            ElseIf f.GetType().Name = "DialogForm" Then
                Dim dialogue As Object = Champ(f, "owner")
                CType(Champ(dialogue, "fileNameComboBox"), ComboBox).Text = Fichier
                Fichier = Nothing
                CType(Champ(dialogue, "openSaveButton"), Button).PerformClick()
            End If
        Next
    End Sub

    ' A private field of Mono's dialogs.
    Private Function Champ(o As Object, nom As String) As Object
        Dim t As Type = o.GetType()
        Do Until t.GetField(nom, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) IsNot Nothing
            t = t.BaseType
        Loop
        Return t.GetField(nom, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(o)
    End Function

    ' Types a text into a field as a user does: the field gets the focus first (its Enter handler runs).
    Public Sub Saisir(champ As Control, texte As String)
        champ.FindForm().Activate()
        champ.Focus()
        champ.Text = texte
    End Sub

    ' Clicks a control as a user does: the pointer over its middle, then its Click.
    Public Sub Cliquer(c As Control)
        Cursor.Position = c.PointToScreen(New Point(c.Width \ 2, c.Height \ 2))
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ' Signs in through the login screen, as the program starts it.
    Public Sub Connecter(identifiant As String, passe As String)
        Ui(Sub()
               ' As in the program, login shows while Acceuil is closed.
               Forms.Acceuil.Hide()
               Forms.login.Show()
               Saisir(Forms.login.TB_LOGIN, identifiant)
               Saisir(Forms.login.TB_PASS, passe)
               Forms.login.BT_CONNEXION.PerformClick()
           End Sub)
    End Sub

    ' Runs a on the UI thread; its exceptions come back to the test.
    Public Sub Ui(a As Action)
        Demarrer()
        pompe.Invoke(a)
    End Sub

    Public Function Ui(Of T)(f As Func(Of T)) As T
        Demarrer()
        Return CType(pompe.Invoke(f), T)
    End Function

    ' Lets the UI thread handle what is pending (timers, modal boxes) for ms milliseconds.
    Public Sub Attendre(ms As Integer)
        Threading.Thread.Sleep(ms)
        Ui(Sub() Application.DoEvents())
    End Sub

    ' Runs SQL on the program's database (the XE alias of App.config); gives the column V of the first row.
    Public Function Sql(texte As String, ParamArray valeurs() As Object) As Object
        Dim con As New OracleConnection("Data Source=XE")
        con.Open()
        Dim cmd As New OracleCommand With {.Connection = con, .CommandText = texte}
        For Each v In valeurs
            cmd.Parameters.Add(New OracleParameter With {.Value = v, .OracleDbType = If(TypeOf v Is Date, OracleDbType.Date, OracleDbType.Varchar2)})
        Next
        Dim r As OracleDataReader = cmd.ExecuteReader()
        Return If(r.Read(), r("V"), Nothing)
    End Function

    ' A count in the database: the column V of a SELECT.
    Public Function Compte(texte As String, ParamArray valeurs() As Object) As Integer
        Return CInt(Sql(texte, valeurs))
    End Function

    ' Removes employees premier to dernier with their leave, clockings and absence authorisations.
    Public Sub EffacerEmployes(premier As Integer, dernier As Integer)
        For Each t In {"employe", "conge", "pointage", "autorisationabsence"}
            Sql("delete from " & t & " where id_employe between :1 and :2", premier, dernier)
        Next
    End Sub

    ' The points of a chart's series: argument -> value.
    Public Function Points(c As DevExpress.XtraCharts.ChartControl) As Dictionary(Of String, Double)
        Return c.Series("Series1").Points.ToDictionary(Function(p) p.Argument, Function(p) p.Values(0))
    End Function
End Module
