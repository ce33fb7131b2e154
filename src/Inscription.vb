Imports Oracle.ManagedDataAccess.Client

''' <summary>
''' Each text box keeps its state in its ForeColor: Gray is a placeholder, Red is a placeholder
''' marked with an asterisk after a failed submit, and DimGray is text the user typed.
''' </summary>
Public Class Inscription

    ''' <summary>
    ''' Marks every empty or placeholder field in red, then registers the employee as a responsable
    ''' only if all four fields hold typed text and the ID is numeric.
    ''' </summary>
    Private Sub BT_VALD_Click(sender As Object, e As EventArgs) Handles BT_VALD.Click
        If TB_ID.Text = "" Or TB_ID.ForeColor = Color.Gray Then
            TB_ID.Text = "*Matricule employe"
            TB_ID.ForeColor = Color.Red
        End If
        If TB_EMAIL.Text = "" Or TB_EMAIL.ForeColor = Color.Gray Then
            TB_EMAIL.Text = "*Adresse E-mail"
            TB_EMAIL.ForeColor = Color.Red
        End If
        If TB_LOGIN.Text = "" Or TB_LOGIN.ForeColor = Color.Gray Then
            TB_LOGIN.Text = "*Login"
            TB_LOGIN.ForeColor = Color.Red
        End If
        If TB_PASS.Text = "" Or TB_PASS.ForeColor = Color.Gray Then
            TB_PASS.Text = "*Mot de passe"
            TB_PASS.ForeColor = Color.Red
        End If
        ' A field entered and then left empty stays DimGray but has empty text, so the checks
        ' above have already turned it Red and this test fails.
        If TB_ID.ForeColor = Color.DimGray And TB_EMAIL.ForeColor = Color.DimGray And TB_LOGIN.ForeColor = Color.DimGray And TB_PASS.ForeColor = Color.DimGray Then
            ' For example, an ID of "12a" stops here with a message and never reaches the
            ' database.
            If Not IsNumeric(TB_ID.Text) Then
                MsgBox("ID de l'employé doit être numerique")
            Else
                Dim cs As String = "Data Source=XE;User Id=system;Password=<password>;"
                Dim Cnx As New OracleConnection(cs)
                Try
                    Cnx.Open()
                    Dim cm As New OracleCommand
                    cm.Connection = Cnx
                    ' Each command gets its own parameter object holding the same ID text.
                    Dim Param_ID As New OracleParameter
                    Param_ID.OracleDbType = OracleDbType.Decimal
                    Param_ID.Value = TB_ID.Text
                    Dim Param_ID1 As New OracleParameter
                    Param_ID1.OracleDbType = OracleDbType.Decimal
                    Param_ID1.Value = TB_ID.Text
                    Dim requette1 As New OracleCommand
                    requette1.Connection = Cnx
                    requette1.Parameters.Add(Param_ID)
                    requette1.CommandText = "select * from employe where id_employe=:1"
                    requette1.CommandType = CommandType.Text
                    Dim rdr1 As OracleDataReader = requette1.ExecuteReader
                    Dim requette2 As New OracleCommand
                    requette2.Connection = Cnx
                    requette2.Parameters.Add(Param_ID1)
                    requette2.CommandText = "select * from ConnectionResponsable where id_employe=:1"
                    requette2.CommandType = CommandType.Text
                    Dim rdr2 As OracleDataReader = requette2.ExecuteReader
                    ' The ConnectionResponsable lookup is tested first, so an ID that is already
                    ' registered is refused before anyone checks whether the employee exists.
                    If rdr2.Read Then
                        MsgBox("existe deja dans la systeme")
                    ElseIf rdr1.Read Then
                        Dim Param_ID2 As New OracleParameter
                        Param_ID2.OracleDbType = OracleDbType.Decimal
                        Param_ID2.Value = TB_ID.Text
                        Dim Param_MAIL As New OracleParameter
                        Param_MAIL.OracleDbType = OracleDbType.NVarchar2
                        Param_MAIL.Value = TB_EMAIL.Text
                        Dim Param_LOGIN As New OracleParameter
                        Param_LOGIN.OracleDbType = OracleDbType.NVarchar2
                        Param_LOGIN.Value = TB_LOGIN.Text
                        Dim Param_PASS As New OracleParameter
                        Param_PASS.OracleDbType = OracleDbType.NVarchar2
                        Param_PASS.Value = TB_PASS.Text
                        ' Parameters bind by position, so this Add order (ID, login, password,
                        ' email) fills :1 to :4, and because the INSERT has no column list, the
                        ' table's columns must be in that same order.
                        cm.Parameters.Add(Param_ID2)
                        cm.Parameters.Add(Param_LOGIN)
                        cm.Parameters.Add(Param_PASS)
                        cm.Parameters.Add(Param_MAIL)
                        cm.CommandText = "INSERT INTO connectionresponsable VALUES(:1,:2,:3,:4)"
                        cm.CommandType = CommandType.Text
                        ' ExecuteReader runs the INSERT here; the reader it returns is not read.
                        Dim rdr As OracleDataReader = cm.ExecuteReader
                        MessageBox.Show("Responsable ajouté", "Ajout effectué", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' Hiding the button after a successful insert stops the same data from
                        ' being submitted twice; loading the form shows it again.
                        BT_VALD.Visible = False
                    Else
                        MsgBox("ID employe n'existe pas!")
                    End If
                Catch
                    ' Any failure in opening the connection, running either query or the insert
                    ' lands here with the same generic message.
                    MessageBox.Show("Erreur d’insertion,veuillez réessayer", "Erreur d’insertion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Finally
                    ' The connection is disposed whatever the outcome, including after an early
                    ' message box.
                    Cnx.Dispose()
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Clicking the form background restores the gray placeholder in every field left empty, and
    ''' leaves typed text alone.
    ''' </summary>
    Private Sub Inscription_Click(sender As Object, e As EventArgs) Handles Me.Click
        If TB_ID.Text = "" Then
            TB_ID.Text = "Matricule employe"
            TB_ID.ForeColor = Color.Gray
        End If
        If TB_EMAIL.Text = "" Then
            TB_EMAIL.Text = "Adresse E-mail"
            TB_EMAIL.ForeColor = Color.Gray
        End If
        If TB_LOGIN.Text = "" Then
            TB_LOGIN.Text = "Login"
            TB_LOGIN.ForeColor = Color.Gray
        End If
        If TB_PASS.Text = "" Then
            TB_PASS.Text = "Mot de passe"
            TB_PASS.ForeColor = Color.Gray
        End If
    End Sub

    Private Sub TB_ID_Enter(sender As Object, e As EventArgs) Handles TB_ID.Enter
        ' Clearing happens only for Gray or Red text, so focusing a field that holds typed DimGray
        ' text never erases it.
        If TB_ID.ForeColor = Color.Gray Or TB_ID.ForeColor = Color.Red Then
            TB_ID.Text = ""
            TB_ID.ForeColor = Color.DimGray
        End If
    End Sub

    Private Sub TB_EMAIL_Enter(sender As Object, e As EventArgs) Handles TB_EMAIL.Enter
        ' Same placeholder clearing as the ID field, applied to the email box.
        If TB_EMAIL.ForeColor = Color.Gray Or TB_EMAIL.ForeColor = Color.Red Then
            TB_EMAIL.Text = ""
            TB_EMAIL.ForeColor = Color.DimGray
        End If
    End Sub

    Private Sub TB_LOGIN_Enter(sender As Object, e As EventArgs) Handles TB_LOGIN.Enter
        If TB_LOGIN.ForeColor = Color.Gray Or TB_LOGIN.ForeColor = Color.Red Then
            TB_LOGIN.Text = ""
            TB_LOGIN.ForeColor = Color.DimGray
        End If
    End Sub

    Private Sub TB_PASS_Enter(sender As Object, e As EventArgs) Handles TB_PASS.Enter
        ' Same placeholder clearing for the password box, which lets the validation see DimGray
        ' once the user types.
        If TB_PASS.ForeColor = Color.Gray Or TB_PASS.ForeColor = Color.Red Then
            TB_PASS.Text = ""
            TB_PASS.ForeColor = Color.DimGray
        End If
    End Sub

    Private Sub Inscription_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Makes the validate button visible again each time the form loads, since a successful
        ' registration hides it.
        BT_VALD.Visible = True
    End Sub
End Class
