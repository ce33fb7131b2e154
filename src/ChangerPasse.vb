Imports Oracle.ManagedDataAccess.Client

''' <summary>
''' A form that changes the signed-in manager's password. The button handler turns each empty field
''' into a red prompt and compares the current password with the one held by the login form. It then
''' writes the confirmed new password to the connectionresponsable table. Red text marks a field
''' that holds a prompt, not input. The Enter handlers clear a field and the KeyPress handlers
''' switch it back to masked gray text.
''' </summary>
Public Class ChangerPasse
    Private Sub BT_MODIF_PASS_Click(sender As Object, e As EventArgs) Handles BT_MODIF_PASS.Click
        ' The error labels show this attempt's faults only.
        LB_PASS_DIFF.Visible = False
        LB_PASS_INCORRECT.Visible = False
        ' A field whose text is already red still holds a prompt, so it counts as empty just like
        ' a blank one.
        If TB_PASS_NV.Text = "" Or TB_PASS_NV.ForeColor = Color.Red Then
            TB_PASS_NV.isPassword = False
            TB_PASS_NV.ForeColor = Color.Red
            TB_PASS_NV.Text = "*Nouveau mot de passe"
        End If
        If TB_PASS_CONFIRM.Text = "" Or TB_PASS_CONFIRM.ForeColor = Color.Red Then
            TB_PASS_CONFIRM.isPassword = False
            TB_PASS_CONFIRM.ForeColor = Color.Red
            TB_PASS_CONFIRM.Text = "*Confirmer le mot de passe"
        End If
        ' This runs after the prompts are set. If both fields are left blank, they become
        ' "*Nouveau mot de passe" and "*Confirmer le mot de passe", which differ, so LB_PASS_DIFF
        ' is shown as well.
        If TB_PASS_NV.Text <> TB_PASS_CONFIRM.Text Then
            LB_PASS_DIFF.Visible = True
        End If
        If TB_PASS_ACTUEL.Text = "" Or TB_PASS_ACTUEL.ForeColor = Color.Red Then
            TB_PASS_ACTUEL.isPassword = False
            TB_PASS_ACTUEL.ForeColor = Color.Red
            TB_PASS_ACTUEL.Text = "*Mot de passe actuel"

        Else
            If TB_PASS_ACTUEL.Text <> login.motPasse Then
                LB_PASS_INCORRECT.Visible = True
            ElseIf TB_PASS_NV.Text = TB_PASS_CONFIRM.Text And TB_PASS_CONFIRM.ForeColor <> Color.Red Then
                Dim con As New OracleConnection("Data Source=XE;User Id=system;Password=<password>;")
                con.Open()
                Dim pass As New OracleParameter()
                pass.OracleDbType = OracleDbType.NVarchar2
                pass.Value = TB_PASS_CONFIRM.Text

                Dim identifiant As New OracleParameter()
                identifiant.OracleDbType = OracleDbType.NVarchar2
                identifiant.Value = login.identifiant
                Dim cmd As New OracleCommand
                cmd.Connection = con
                ' The parameters bind in the order they are added, not by their names, so pass
                ' fills :3 and identifiant fills :2.
                cmd.Parameters.Add(pass)
                cmd.Parameters.Add(identifiant)
                cmd.CommandText = "update connectionresponsable set mot_passe=:3 where id_employe=(select id_employe from connectionresponsable where identifiant=:2) "

                cmd.CommandType = CommandType.Text
                Dim reader As OracleDataReader
                reader = cmd.ExecuteReader
                reader.Read()
                MessageBox.Show("Votre mot de passe est modifié avec succés ", "Changement effectué", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' After the update, the fields are emptied, Acceuil is hidden and the login form
                ' is shown again.
                Me.Hide()
                TB_PASS_NV.Text = ""
                TB_PASS_CONFIRM.Text = ""
                TB_PASS_ACTUEL.Text = ""
                Acceuil.Hide()
                login.Show()
                con.Close()

            End If


        End If

    End Sub

    Private Sub TB_PASS_ACTUEL_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_PASS_ACTUEL.KeyPress
        TB_PASS_ACTUEL.isPassword = True
        TB_PASS_ACTUEL.ForeColor = Color.Gray
    End Sub
    Private Sub TB_PASS_NV_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_PASS_NV.KeyPress
        TB_PASS_NV.isPassword = True
        TB_PASS_NV.ForeColor = Color.Gray
    End Sub
    Private Sub TB_PASS_CONFIRM_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_PASS_CONFIRM.KeyPress
        TB_PASS_CONFIRM.isPassword = True
        TB_PASS_CONFIRM.ForeColor = Color.Gray
    End Sub

    ''' <summary>
    ''' The field is cleared on each entry, so typed text is lost as well when the user leaves and
    ''' comes back.
    ''' </summary>
    Private Sub TB_PASS_ACTUEL_Enter(sender As Object, e As EventArgs) Handles TB_PASS_ACTUEL.Enter
        TB_PASS_ACTUEL.Text = ""

    End Sub

    Private Sub TB_PASS_NV_Enter(sender As Object, e As EventArgs) Handles TB_PASS_NV.Enter
        TB_PASS_NV.Text = ""

    End Sub

    Private Sub TB_PASS_CONFIRM_Enter(sender As Object, e As EventArgs) Handles TB_PASS_CONFIRM.Enter
        TB_PASS_CONFIRM.Text = ""

    End Sub

End Class
