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

    ' Closes each message box with Reponse, keeping its text.
    Private Sub Repondre(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                f.DialogResult = Reponse
            End If
        Next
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
            cmd.Parameters.Add(New OracleParameter With {.Value = v})
        Next
        Dim r As OracleDataReader = cmd.ExecuteReader()
        Return If(r.Read(), r("V"), Nothing)
    End Function
End Module
