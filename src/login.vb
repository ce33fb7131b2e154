''' <summary>
''' Checks a typed identifier and password against an Oracle account table and, on a match, fills
''' the home form Acceuil with the linked employee's photo and name before showing it in place of
''' this form. The connect click runs two parameterized queries on one connection: one confirms the
''' pair, the other fetches the employee row. Both text boxes use gray text for a placeholder and
''' red for a prompt. The Enter handlers clear either, a click on the form restores gray
''' placeholders, and the connect click turns empty or placeholder fields red. motPasse and
''' identifiant keep the accepted credentials.
''' </summary>
Public Class login
    Public motPasse As String
    Public identifiant As String
    Private Sub LINK_OUBLIE_MouseHover(sender As Object, e As EventArgs) Handles LINK_OUBLIE.MouseHover
        LINK_OUBLIE.ForeColor = Color.Blue
    End Sub

    Private Sub BT_CONNEXION_Click(sender As Object, e As EventArgs) Handles BT_CONNEXION.Click, BTN_CONNECTION.Click


        Dim con As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"
        Dim vcon As New Oracle.ManagedDataAccess.Client.OracleConnection(con) ' vcon represente la Connexion vers la Base 
        vcon.Open()

        ' Oracle binds by position here, so :2 and :3 take Param1 and Param2 in the order they are
        ' added, not by their numbers.
        Dim Param1 As New Oracle.ManagedDataAccess.Client.OracleParameter
        Param1.OracleDbType = Oracle.ManagedDataAccess.Client.OracleDbType.NVarchar2
        Param1.Value = TB_LOGIN.Text
        Dim Param2 As New Oracle.ManagedDataAccess.Client.OracleParameter
        Param2.OracleDbType = Oracle.ManagedDataAccess.Client.OracleDbType.NVarchar2
        Param2.Value = TB_PASS.Text


        'commande Y3ni requete 
        Dim Com As New Oracle.ManagedDataAccess.Client.OracleCommand
        Com.Connection = vcon
        Com.Parameters.Add(Param1)
        Com.Parameters.Add(Param2)
        Com.CommandText = "select Identifiant,mot_passe from ConnectionResponsable where Identifiant=:2 and Mot_passe=:3"
        Com.CommandType = CommandType.Text

        'c'est le Param

        Dim Param11 As New Oracle.ManagedDataAccess.Client.OracleParameter
        Param11.OracleDbType = Oracle.ManagedDataAccess.Client.OracleDbType.NVarchar2
        Param11.Value = TB_LOGIN.Text
        Dim Param22 As New Oracle.ManagedDataAccess.Client.OracleParameter
        Param22.OracleDbType = Oracle.ManagedDataAccess.Client.OracleDbType.NVarchar2
        Param22.Value = TB_PASS.Text

        'c'est la commande 

        Dim Com1 As New Oracle.ManagedDataAccess.Client.OracleCommand
        Com1.Connection = vcon
        Com1.Parameters.Add(Param11)
        Com1.Parameters.Add(Param22)
        ' The subquery maps the account to its employee, so no matching account gives an empty
        ' result.
        Com1.CommandText = "select * from employe where id_employe=(select id_employe from connectionresponsable where Identifiant=:2 and Mot_passe=:3)"
        Com1.CommandType = CommandType.Text


        Dim dataR As Oracle.ManagedDataAccess.Client.OracleDataReader
        Dim DataT As Oracle.ManagedDataAccess.Client.OracleDataReader

        dataR = Com.ExecuteReader
        ' Both readers are opened before either is read.
        DataT = Com1.ExecuteReader


        ' Only the first reader decides success: a row means the identifier and password pair
        ' exists.
        If dataR.Read = True Then
            Acceuil.TEMPS.Start()
            ' Online, the weather page loads in Acceuil.WB. Offline, four Acceuil menu items are
            ' disabled instead.
            If My.Computer.Network.IsAvailable Then
                Acceuil.WB.Navigate("https://www.google.tn/search?site=&source=hp&q=weather+tunis&oq=weather+tunis&gs_l=hp.3..0l10.13232.17615.0.18811.13.9.0.4.4.0.431.1619.0j3j0j1j2.6.0....0...1c.1.64.hp..3.10.1698.XXiR6rlmc24")
            Else

                Acceuil.MCP.Enabled = False
                Acceuil.MDEG.Enabled = False
                Acceuil.MINF.Enabled = False
                Acceuil.MPIC.Enabled = False
            End If

            ' An account whose employee has no row or no photo file signs in without a photo.
            Dim employe As Boolean = DataT.Read()


            motPasse = TB_PASS.Text
            identifiant = TB_LOGIN.Text
            ' The Photo column is used as a file path, and the image is loaded only when that file
            ' exists.
            Acceuil.ID_PIC.Image = If(employe AndAlso IO.File.Exists(DataT("Photo").ToString()), Image.FromFile(DataT("Photo").ToString()), Nothing)
            Acceuil.UN.Text = If(employe, DataT("nom_e"), "")
            vcon.Dispose()
            Acceuil.Show()
            Me.Hide()
        Else
            LBPASS.Visible = True

            vcon.Dispose()

        End If

        ' This check runs after the query, even after a successful sign-in. Red text later lets
        ' the Enter handlers recognise and clear the prompt.
        If TB_LOGIN.Text = "" Or TB_LOGIN.ForeColor = Color.Gray Then
            TB_LOGIN.Text = "*Login"
            TB_LOGIN.ForeColor = Color.Red
            BT_CONNEXION.Focus()
        End If
        If TB_PASS.Text = "" Or TB_PASS.ForeColor = Color.Gray Then
            ' Masking is turned off so the prompt stays readable.
            TB_PASS.isPassword = False
            TB_PASS.Text = "*Mot de passe"
            TB_PASS.ForeColor = Color.Red
            BT_CONNEXION.Focus()
        End If

    End Sub

    Private Sub BT_QUITTER_Click(sender As Object, e As EventArgs) Handles BT_QUITTER.Click
        Application.Exit()
    End Sub

    Private Sub TB_LOGIN_Enter(sender As Object, e As EventArgs) Handles TB_LOGIN.Enter
        ' Only placeholder or prompt text is cleared. DimGray marks real input, so the
        ' connect-click checks no longer treat it as a placeholder.
        If TB_LOGIN.ForeColor = Color.Gray Or TB_LOGIN.ForeColor = Color.Red Then
            TB_LOGIN.ForeColor = Color.DimGray
            TB_LOGIN.Text = ""
        Else

        End If
    End Sub

    Private Sub TB_PASS_Enter(sender As Object, e As EventArgs) Handles TB_PASS.Enter
        If TB_PASS.ForeColor = Color.Gray Or TB_PASS.ForeColor = Color.Red Then
            TB_PASS.ForeColor = Color.DimGray
            TB_PASS.Text = ""

        Else

        End If
    End Sub

    Private Sub TB_PASS_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_PASS.KeyPress
        ' Any key press restores masking after a prompt or placeholder turned it off.
        TB_PASS.isPassword = True

    End Sub

    Private Sub LINK_OUBLIE_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LINK_OUBLIE.LinkClicked
        Recuperer.Show()
    End Sub

    Private Sub login_Click(sender As Object, e As EventArgs) Handles MyBase.Click
        ' Clicking the form background puts the gray placeholders back into empty boxes, unmasking
        ' the password box so its label shows.
        If TB_LOGIN.Text = "" Then
            TB_LOGIN.ForeColor = Color.Gray
            TB_LOGIN.Text = "Login"
        End If
        If TB_PASS.Text = "" Then
            TB_PASS.ForeColor = Color.Gray
            TB_PASS.isPassword = False
            TB_PASS.Text = "Mot de passe"
        End If

    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub BTN_INS_Click(sender As Object, e As EventArgs) Handles BTN_INS.Click
        Inscription.Show()
    End Sub
End Class
