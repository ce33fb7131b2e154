' Lets a user look up, add, change, delete and print employee records kept in an Oracle table
' named employe, using one form whose controls switch between a locked view mode and an editable
' mode. A lookup, by typed number or by choice from EMP_Menu, fills the controls from one row and
' enables Modifier, Supprimer and Imprimer. A lookup that finds nothing enables Ajouter instead.
' Enregistrer then reads BT_Ajouter.Enabled to choose between INSERT and UPDATE. The path field
' carries the photo location between the browse button, the lookups and the save, and printing
' reads every value back from the controls rather than from the database.
Imports System.Drawing.Printing
Imports Oracle.ManagedDataAccess.Client

Public Class F_GE
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Path of the photo currently shown. It is set by the browse button and by each lookup, and
    ''' cleared by Ajouter.
    ''' </summary>
    Public path As String = ""
    ''' <summary>
    ''' Lets the user pick an image file to show and to save with the record. The button is visible
    ''' and enabled only in the editable mode set by Ajouter or Modifier; a cancelled dialog leaves
    ''' both the picture and path unchanged.
    ''' </summary>
    Private Sub BT_Photo_Click(sender As Object, e As EventArgs) Handles BT_Photo.Click
        Dim open1 As New OpenFileDialog()
        open1.Title = "Browse Picture"
        open1.Filter = "Image Files(*.BMP;*.JPG;*.GIF;*.PNG)|*.BMP;*.JPG;*.GIF;*.PNG"
        If open1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Image.FromFile keeps the chosen file open for as long as the loaded image is alive.
            PB_Photo.Image = Image.FromFile(open1.FileName)
            PB_Photo.BackgroundImageLayout = ImageLayout.Tile
            path = open1.FileName

        End If
    End Sub
    ''' <summary>
    ''' Walks the whole control tree depth first and clears every RadioButton it finds at any level,
    ''' including H and F. Clearing them directly leaves no button of a group checked, which a click
    ''' alone could not do.
    ''' </summary>
    Private Sub UncheckAllRadio(ByVal ContainerControl As Control)
        For Each c As Control In ContainerControl.Controls
            If c.Controls.Count > 0 Then
                UncheckAllRadio(c)
            End If
            If TypeOf c Is RadioButton Then
                DirectCast(c, RadioButton).Checked = False
            End If
        Next
    End Sub
    ''' <summary>
    ''' Puts the form in its starting state, where only TB_ID can be edited and a lookup must come
    ''' first. It then fills EMP_Menu from the database.
    ''' </summary>
    Private Sub F_GE_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PB_Photo.Image = Nothing
        UncheckAllRadio(Me)
        TB_ID.ResetText()

        TB_nom.ResetText()
        TB_prenom.ResetText()
        TB_type_contrat.ResetText()
        TB_conge.ResetText()

        ' ResetText on a DateTimePicker sets its value back to the current date, so the pickers
        ' show today rather than a blank.
        DateTimePicker1.ResetText()
        DateTimePicker2.ResetText()
        DateTimePicker3.ResetText()

        TB_ID.Enabled = True
        TB_nom.Enabled = False
        TB_prenom.Enabled = False
        TB_type_contrat.Enabled = False
        TB_depart.Enabled = False
        TB_conge.Enabled = False


        DateTimePicker1.Enabled = False
        DateTimePicker2.Enabled = False
        DateTimePicker3.Enabled = False

        ' The photo button stays hidden until Ajouter or Modifier brings it back.
        BT_Photo.Enabled = False
        BT_Photo.Visible = False

        MenuEmploye()
    End Sub

    ''' <summary>
    ''' Rebuilds EMP_Menu with the id_employe of every row, as text, in the order the query returns
    ''' them. It runs at load and after each successful delete, update and insert, so the menu
    ''' follows the table.
    ''' </summary>
    Private Sub MenuEmploye()
        ' Clearing first keeps repeated calls from adding the same numbers again.
        Me.EMP_Menu.Items.Clear()
        Dim Connstr As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"

        Dim conn As OracleConnection = New OracleConnection(Connstr)
        conn.Open()

        Dim cmd As New OracleCommand
        cmd.Connection = conn
        cmd.CommandText = "select * from employe"
        cmd.CommandType = CommandType.Text
        Dim DR As OracleDataReader = cmd.ExecuteReader()

        While DR.Read()
            Me.EMP_Menu.Items.Add(DR("id_employe").ToString())
        End While

        ' All rows have been read by this point, so disposing the connection closes it once the
        ' menu is full.
        conn.Dispose()
    End Sub

    ''' <summary>
    ''' Looks up the number typed in TB_ID. A found row fills the controls and puts the form in view
    ''' mode; a missing row clears the fields and offers Ajouter for that number.
    ''' </summary>
    Private Sub BT_Chercher_Click(sender As Object, e As EventArgs) Handles BT_Chercher.Click
        Dim Connstr As String
        Connstr = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"
        Dim conn As OracleConnection = New OracleConnection(Connstr)
        Try
            conn.Open()

            ' The typed text is bound as a Decimal, so text that is not a number fails when the
            ' command runs and ends in the Catch below. Parameters are bound by position, and this
            ' one fills :1.
            Dim Cherch As New OracleParameter
            Cherch.OracleDbType = OracleDbType.Decimal
            Cherch.Value = TB_ID.Text

            Dim cmd As New OracleCommand
            cmd.Connection = conn
            cmd.Parameters.Add(Cherch)
            cmd.CommandText = "select * from employe where id_employe=:1"
            cmd.CommandType = CommandType.Text

            Dim DR As OracleDataReader = cmd.ExecuteReader()
            If DR.Read() Then
                ' Any exception in this block is caught below. That includes a NULL column that
                ' cannot convert to the control's text, a date the picker rejects, or a photo file
                ' that cannot be read. A photo path with no file behind it shows no picture. The
                ' buttons of the previous record were disabled when TB_ID changed.
                TB_nom.Text = DR("nom_e")
                TB_prenom.Text = DR("prenom_e")
                ' Only a sexe value equal to the string "H" selects H. Any other value, including
                ' NULL, selects F.
                If DR("sexe").Equals("H") Then
                    H.PerformClick()
                Else : F.PerformClick()
                End If
                TB_depart.Text = DR("departement")
                TB_type_contrat.Text = DR("type_contrat")
                TB_conge.Text = DR("nb_conge")
                DateTimePicker1.Value = DR("date_debut_contrat")
                DateTimePicker2.Value = DR("date_fin_contrat")
                DateTimePicker3.Value = DR("date_ns")
                ' Reading the file only when it exists means a stored path to a missing file shows
                ' an empty picture instead of failing the lookup.
                PB_Photo.Image = If(IO.File.Exists(DR("Photo").ToString()), Image.FromFile((DR("Photo")).ToString()), Nothing)
                PB_Photo.BackgroundImageLayout = ImageLayout.Tile
                path = DR("Photo").ToString()

                ' Every column has been copied into the controls, so the connection is no longer
                ' needed.
                conn.Dispose()

                ' View mode: the record can be changed, deleted or printed, but nothing can be
                ' edited until Modifier is clicked.
                BT_Modifier.Enabled = True
                BT_Supprimer.Enabled = True
                BT_Imprimer.Enabled = True
                BT_Enregistrer.Enabled = False
                ' Leaving Ajouter disabled is what later makes Enregistrer run an UPDATE rather
                ' than an INSERT.
                BT_Ajouter.Enabled = False

                BT_Photo.Enabled = False
                BT_Photo.Visible = False

                TB_ID.Enabled = True
                TB_nom.Enabled = False
                TB_prenom.Enabled = False
                TB_type_contrat.Enabled = False
                TB_depart.Enabled = False
                TB_conge.Enabled = False

                DateTimePicker1.Enabled = False
                DateTimePicker2.Enabled = False
                DateTimePicker3.Enabled = False
            Else
                ' No row has this number. Take 42 typed and not found: TB_ID keeps 42, Ajouter
                ' becomes available, and a new record created from here is inserted under 42.
                conn.Dispose()

                BT_Modifier.Enabled = False
                BT_Supprimer.Enabled = False
                BT_Enregistrer.Enabled = False
                BT_Imprimer.Enabled = False
                BT_Ajouter.Enabled = True

                PB_Photo.Image = Nothing
                UncheckAllRadio(Me)
                TB_nom.ResetText()
                TB_prenom.ResetText()
                TB_type_contrat.ResetText()
                TB_depart.ResetText()
                TB_conge.ResetText()

                DateTimePicker1.ResetText()
                DateTimePicker2.ResetText()
                DateTimePicker3.ResetText()
            End If
        Catch ex As Exception
            ' The same Catch covers a failed connection, a number that does not convert, and any
            ' column that cannot be shown.
            conn.Dispose()
            ' The error itself follows the prompt, since not every failure is a wrong number.
            MessageBox.Show("Veuillez entrer le numéro de l'employé" & vbCrLf & ex.Message, "Employé inexistant",
            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' A changed number no longer matches the record shown, so Modifier, Supprimer and Imprimer
    ''' wait for its lookup.
    ''' </summary>
    Private Sub TB_ID_TextChanged(sender As Object, e As EventArgs) Handles TB_ID.TextChanged
        BT_Modifier.Enabled = False
        BT_Supprimer.Enabled = False
        BT_Imprimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Opens the editable mode for a new record under the number already in TB_ID. The button
    ''' leaves itself enabled, and Enregistrer takes that as the sign that an INSERT is wanted.
    ''' </summary>
    Private Sub BT_Ajouter_Click(sender As Object, e As EventArgs) Handles BT_Ajouter.Click
        BT_Enregistrer.Enabled = True
        BT_Modifier.Enabled = False
        BT_Supprimer.Enabled = False
        BT_Imprimer.Enabled = False

        BT_Photo.Enabled = True
        BT_Photo.Visible = True

        ' Locking TB_ID keeps the number the one that was just looked up and not found.
        TB_ID.Enabled = False
        TB_nom.Enabled = True
        TB_prenom.Enabled = True
        H.Enabled = True
        F.Enabled = True
        TB_type_contrat.Enabled = True
        TB_depart.Enabled = True
        TB_conge.Enabled = True
        DateTimePicker1.Enabled = True
        DateTimePicker2.Enabled = True
        DateTimePicker3.Enabled = True

        ' Clearing path makes a new record that never used the browse button save an empty photo
        ' path instead of the previous employee's.
        PB_Photo.Image = Nothing
        path = ""
        UncheckAllRadio(Me)
        TB_nom.ResetText()
        TB_prenom.ResetText()
        TB_type_contrat.ResetText()
        TB_depart.ResetText()
        TB_conge.ResetText()
        DateTimePicker1.ResetText()
        DateTimePicker2.ResetText()
        DateTimePicker3.ResetText()
    End Sub

    ''' <summary>
    ''' Unlocks the fields of the record on screen while keeping their values and path. Ajouter was
    ''' disabled by the lookup, so Enregistrer will update this row. Imprimer stays enabled and
    ''' prints whatever is being edited.
    ''' </summary>
    Private Sub BT_Modifier_Click(sender As Object, e As EventArgs) Handles BT_Modifier.Click
        BT_Enregistrer.Enabled = True

        BT_Photo.Enabled = True
        BT_Photo.Visible = True

        TB_ID.Enabled = False
        TB_nom.Enabled = True
        TB_prenom.Enabled = True
        H.Enabled = True
        F.Enabled = True
        TB_type_contrat.Enabled = True
        TB_depart.Enabled = True
        TB_conge.Enabled = True

        DateTimePicker1.Enabled = True
        DateTimePicker2.Enabled = True
        DateTimePicker3.Enabled = True
    End Sub

    ''' <summary>
    ''' Deletes the row whose number is in TB_ID, but only after the user answers Yes. Supprimer is
    ''' enabled only by a successful lookup and is disabled again on any edit of TB_ID, so the
    ''' number here is always the row on screen.
    ''' </summary>
    Private Sub BT_Supprimer_Click(sender As Object, e As EventArgs) Handles BT_Supprimer.Click
        If (MsgBox("Etes vous sûr de vouloir supprimer?", MsgBoxStyle.YesNo, "Suppression") = MsgBoxResult.Yes) Then
            Dim connstr As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"
            Dim conn2 As OracleConnection = New OracleConnection(connstr)
            Try
                conn2.Open()

                Dim p1 As New OracleParameter
                p1.OracleDbType = OracleDbType.Decimal
                p1.Value = TB_ID.Text

                Dim cmd3 As New OracleCommand
                cmd3.Connection = conn2
                cmd3.Parameters.Add(p1)
                cmd3.CommandText = "DELETE FROM employe where id_employe= :1"
                cmd3.CommandType = CommandType.Text
                ' ExecuteReader runs the DELETE; no rows are read back.
                Dim DR As OracleDataReader = cmd3.ExecuteReader()

                BT_Enregistrer.Enabled = False
                BT_Modifier.Enabled = False
                BT_Supprimer.Enabled = False
                BT_Imprimer.Enabled = False

                BT_Photo.Enabled = False
                BT_Photo.Visible = False

                ' After the delete the form goes back to its empty starting state, with every
                ' action button off until the next lookup.
                PB_Photo.BackgroundImageLayout = ImageLayout.Center
                PB_Photo.Image = Nothing
                UncheckAllRadio(Me)
                TB_ID.ResetText()
                TB_nom.ResetText()
                TB_prenom.ResetText()
                TB_type_contrat.ResetText()
                TB_depart.ResetText()
                TB_conge.ResetText()
                DateTimePicker1.ResetText()
                DateTimePicker2.ResetText()
                DateTimePicker3.ResetText()

                conn2.Dispose()
                ' Refreshing the menu removes the deleted number from EMP_Menu.
                MenuEmploye()
            Catch
                conn2.Dispose()
                MessageBox.Show("Impossible de supprimer ce employé. Veuillez contacter l’administrateur de la base de données", "Erreur de suppression",
                     MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Saves the fields either as a change to the row on screen or as a new row. A disabled
    ''' Ajouter, left so by a successful lookup, means UPDATE; an enabled one, left so after a
    ''' lookup that found nothing, means INSERT.
    ''' </summary>
    Private Sub BT_Enregistrer_Click(sender As Object, e As EventArgs) Handles BT_Enregistrer.Click
        Dim connstr As String = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"
        If Not (BT_Ajouter.Enabled) Then
            Dim conn As OracleConnection = New OracleConnection(connstr)
            Try
                conn.Open()

                Dim cmd As New OracleCommand
                cmd.Connection = conn

                Dim p1 As New OracleParameter
                p1.OracleDbType = OracleDbType.Decimal
                p1.Value = TB_ID.Text

                Dim p2 As New OracleParameter
                p2.OracleDbType = OracleDbType.NVarchar2
                p2.Value = TB_nom.Text

                Dim p3 As New OracleParameter
                p3.OracleDbType = OracleDbType.NVarchar2
                p3.Value = TB_prenom.Text

                Dim p4 As New OracleParameter
                p4.OracleDbType = OracleDbType.NVarchar2
                p4.Value = TB_type_contrat.Text

                Dim p5 As New OracleParameter
                p5.OracleDbType = OracleDbType.NVarchar2
                p5.Value = TB_depart.Text

                Dim p6 As New OracleParameter
                p6.OracleDbType = OracleDbType.Date
                ' The dates are parsed from each picker's displayed text with the current culture,
                ' not read from its Value.
                p6.Value = Convert.ToDateTime(DateTimePicker3.Text)

                Dim p7 As New OracleParameter
                p7.OracleDbType = OracleDbType.Date
                p7.Value = Convert.ToDateTime(DateTimePicker1.Text)

                Dim p8 As New OracleParameter
                p8.OracleDbType = OracleDbType.Date
                p8.Value = Convert.ToDateTime(DateTimePicker2.Text)

                ' Sex defaults to "F" and becomes "H" only when H is checked, so a form with
                ' neither button checked saves "F".
                Dim p9 As New OracleParameter
                p9.OracleDbType = OracleDbType.NVarchar2
                p9.Value = "F"
                If (H.Checked = True) Then
                    p9.Value = "H"
                End If

                Dim p10 As New OracleParameter
                p10.OracleDbType = OracleDbType.NVarchar2
                ' path holds the photo chosen in this session, or the one loaded by the last
                ' lookup when the browse button was not used.
                p10.Value = path

                Dim p11 As New OracleParameter
                p11.OracleDbType = OracleDbType.Decimal
                p11.Value = TB_conge.Text

                Dim p12 As New OracleParameter
                p12.OracleDbType = OracleDbType.Decimal
                ' p12 repeats the number for the WHERE clause's :1.
                p12.Value = TB_ID.Text

                ' Binding is by position, so each value fills the next placeholder as it appears
                ' in the text. The order id, nom, prenom, birth date, sex, department, contract
                ' type, start, end, leave, photo, id must match the SET list followed by the WHERE
                ' clause.
                cmd.Parameters.Add(p1)
                cmd.Parameters.Add(p2)
                cmd.Parameters.Add(p3)
                cmd.Parameters.Add(p6)
                cmd.Parameters.Add(p9)
                cmd.Parameters.Add(p5)
                cmd.Parameters.Add(p4)
                cmd.Parameters.Add(p7)
                cmd.Parameters.Add(p8)
                cmd.Parameters.Add(p11)
                cmd.Parameters.Add(p10)
                cmd.Parameters.Add(p12)

                ' id_employe is set to its own value because TB_ID is locked during editing, so
                ' the key is never changed by this statement.
                cmd.CommandText = "UPDATE employe SET id_employe=:1,nom_e=:2, prenom_e=:3,date_ns=:4, sexe=:5,departement=:6,type_contrat=:7,date_debut_contrat=:8,date_fin_contrat=:9,nb_conge=:10,photo=:11 where id_employe=:1"
                cmd.CommandType = CommandType.Text
                Dim DR As OracleDataReader = cmd.ExecuteReader()

                ' After an update the fields stay on screen but are locked, and every action
                ' button is off until a new lookup.
                TB_ID.Enabled = True
                TB_nom.Enabled = False
                TB_prenom.Enabled = False
                TB_type_contrat.Enabled = False
                TB_depart.Enabled = False
                TB_conge.Enabled = False

                DateTimePicker1.Enabled = False
                DateTimePicker2.Enabled = False
                DateTimePicker3.Enabled = False

                BT_Modifier.Enabled = False
                BT_Enregistrer.Enabled = False
                BT_Ajouter.Enabled = False
                BT_Imprimer.Enabled = False
                BT_Supprimer.Enabled = False

                BT_Photo.Enabled = False
                BT_Photo.Visible = False

                ' This message follows a statement that ran without an exception; a number
                ' matching no row would also reach it.
                MessageBox.Show("Employé a éte modifié ", "Modification réussie",
                           MessageBoxButtons.OK, MessageBoxIcon.Information)

                conn.Dispose()
                MenuEmploye()
            Catch
                conn.Dispose()
                MessageBox.Show("Erreur de modification,veuillez réessayer", "Erreur de modification",
                         MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            ' INSERT branch, reached only after Ajouter was used for a number that had no row.
            Dim conn As OracleConnection = New OracleConnection(connstr)
            Try
                conn.Open()

                Dim cmd As New OracleCommand
                cmd.Connection = conn

                Dim p1 As New OracleParameter
                p1.OracleDbType = OracleDbType.Decimal
                p1.Value = TB_ID.Text

                Dim p2 As New OracleParameter
                p2.OracleDbType = OracleDbType.NVarchar2
                p2.Value = TB_nom.Text

                Dim p3 As New OracleParameter
                p3.OracleDbType = OracleDbType.NVarchar2
                p3.Value = TB_prenom.Text

                Dim p4 As New OracleParameter
                p4.OracleDbType = OracleDbType.NVarchar2
                p4.Value = TB_type_contrat.Text

                Dim p5 As New OracleParameter
                p5.OracleDbType = OracleDbType.NVarchar2
                p5.Value = TB_depart.Text

                Dim p6 As New OracleParameter
                p6.OracleDbType = OracleDbType.Date
                p6.Value = Convert.ToDateTime(DateTimePicker3.Text)

                Dim p7 As New OracleParameter
                p7.OracleDbType = OracleDbType.Date
                p7.Value = Convert.ToDateTime(DateTimePicker1.Text)

                Dim p8 As New OracleParameter
                p8.OracleDbType = OracleDbType.Date
                p8.Value = Convert.ToDateTime(DateTimePicker2.Text)

                Dim p9 As New OracleParameter
                p9.OracleDbType = OracleDbType.NVarchar2
                p9.Value = "F"
                If (H.Checked = True) Then
                    p9.Value = "H"
                End If

                Dim p10 As New OracleParameter
                p10.OracleDbType = OracleDbType.Decimal
                p10.Value = TB_conge.Text

                Dim p11 As New OracleParameter
                p11.OracleDbType = OracleDbType.NVarchar2
                p11.Value = path

                ' The statement names no columns, so the values must follow the table's own column
                ' order: id, nom, prenom, birth date, sex, department, contract type, contract
                ' start, contract end, leave days, photo.
                cmd.Parameters.Add(p1)
                cmd.Parameters.Add(p2)
                cmd.Parameters.Add(p3)
                cmd.Parameters.Add(p6)
                cmd.Parameters.Add(p9)
                cmd.Parameters.Add(p5)
                cmd.Parameters.Add(p4)
                cmd.Parameters.Add(p7)
                cmd.Parameters.Add(p8)
                cmd.Parameters.Add(p10)
                cmd.Parameters.Add(p11)
                cmd.CommandText = "INSERT INTO employe VALUES(:1,:2,:3,:4,:5,:6,:7,:8,:9,:10,:11)"

                cmd.CommandType = CommandType.Text
                ' A duplicate number or a value the table rejects raises here and leaves the
                ' entered fields in place under the Catch.
                Dim DR As OracleDataReader = cmd.ExecuteReader()
                TB_ID.Enabled = True
                TB_nom.Enabled = False
                TB_prenom.Enabled = False
                TB_type_contrat.Enabled = False
                TB_depart.Enabled = False
                TB_conge.Enabled = False

                DateTimePicker1.Enabled = False
                DateTimePicker2.Enabled = False
                DateTimePicker3.Enabled = False

                BT_Modifier.Enabled = False
                BT_Enregistrer.Enabled = False
                BT_Ajouter.Enabled = False
                BT_Supprimer.Enabled = False
                BT_Imprimer.Enabled = False

                BT_Photo.Visible = False

                ' After a successful insert the form is emptied back to its starting state.
                PB_Photo.BackgroundImageLayout = ImageLayout.Center
                PB_Photo.Image = Nothing

                UncheckAllRadio(Me)
                TB_ID.ResetText()
                TB_nom.ResetText()
                TB_prenom.ResetText()
                TB_type_contrat.ResetText()

                TB_depart.ResetText()
                TB_conge.ResetText()

                DateTimePicker1.ResetText()
                DateTimePicker2.ResetText()
                DateTimePicker3.ResetText()

                conn.Dispose()

                ' The menu is refreshed before the message, so the new number is already listed
                ' when the user reads it.
                MenuEmploye()
                MessageBox.Show("Employé a éte ajouté", "Ajout réussie",
                   MessageBoxButtons.OK, MessageBoxIcon.Information)

            Catch
                conn.Dispose()
                MessageBox.Show("Erreur d'insertion,veuillez réessayer", "Erreur d’insertion",
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Loads the record chosen in EMP_Menu, following the same steps and mode changes as the
    ''' Chercher button.
    ''' </summary>
    Private Sub EMP_Menu_SelectedIndexChanged(sender As Object, e As EventArgs) Handles EMP_Menu.SelectedIndexChanged
        ' Writing TB_ID raises TB_ID_TextChanged, which disables Modifier, Supprimer and Imprimer
        ' until the lookup below succeeds.
        TB_ID.Text = Me.EMP_Menu.SelectedItem
        Dim Connstr As String
        Connstr = "Data Source=XE;User Id=system;Password=YOUR_PASSWORD;"
        Dim conn As OracleConnection = New OracleConnection(Connstr)
        Try

            conn.Open()

            Dim Cherch As New OracleParameter
            Cherch.OracleDbType = OracleDbType.Decimal
            ' The number comes from the menu's text, so the query does not depend on TB_ID.
            Cherch.Value = EMP_Menu.Text

            Dim cmd As New OracleCommand
            cmd.Connection = conn
            cmd.Parameters.Add(Cherch)
            cmd.CommandText = "select * from employe where id_employe=:1"
            cmd.CommandType = CommandType.Text

            Dim DR As OracleDataReader = cmd.ExecuteReader()
            If DR.Read() Then
                TB_nom.Text = DR("nom_e")
                TB_prenom.Text = DR("prenom_e")
                If DR("sexe").Equals("H") Then
                    H.PerformClick()
                Else : F.PerformClick()
                End If
                TB_depart.Text = DR("departement")
                TB_type_contrat.Text = DR("type_contrat")
                TB_conge.Text = DR("nb_conge")
                DateTimePicker1.Value = DR("date_debut_contrat")
                DateTimePicker2.Value = DR("date_fin_contrat")
                DateTimePicker3.Value = DR("date_ns")
                PB_Photo.Image = If(IO.File.Exists(DR("Photo").ToString()), Image.FromFile((DR("Photo")).ToString()), Nothing)
                ' Unlike the Chercher path, this one stretches the photo to fill the picture box.
                PB_Photo.SizeMode = PictureBoxSizeMode.StretchImage
                path = DR("Photo").ToString()

                conn.Dispose()

                BT_Modifier.Enabled = True
                BT_Supprimer.Enabled = True
                BT_Imprimer.Enabled = True
                BT_Enregistrer.Enabled = False
                BT_Ajouter.Enabled = False

                BT_Photo.Enabled = False
                BT_Photo.Visible = False

                TB_ID.Enabled = True
                TB_nom.Enabled = False
                TB_prenom.Enabled = False
                TB_type_contrat.Enabled = False
                TB_depart.Enabled = False
                TB_conge.Enabled = False

                DateTimePicker1.Enabled = False
                DateTimePicker2.Enabled = False
                DateTimePicker3.Enabled = False
            Else
                conn.Dispose()

                BT_Modifier.Enabled = False
                BT_Supprimer.Enabled = False
                BT_Enregistrer.Enabled = False
                BT_Imprimer.Enabled = False
                BT_Ajouter.Enabled = True

                PB_Photo.Image = Nothing
                UncheckAllRadio(Me)
                ' This branch also empties TB_ID, unlike the Chercher button, which keeps the
                ' typed number.
                TB_ID.ResetText()
                TB_nom.ResetText()
                TB_prenom.ResetText()
                TB_type_contrat.ResetText()
                TB_depart.ResetText()
                TB_conge.ResetText()
                DateTimePicker1.ResetText()
                DateTimePicker2.ResetText()
                DateTimePicker3.ResetText()
            End If
        Catch ex As Exception
            conn.Dispose()
            MessageBox.Show("Veuillez entrer le numéro de l'employé" & vbCrLf & ex.Message, "Employé inexistant",
            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ' Imprimer ===================================================================================================================
    Private Sub BT_Imprimer_Click(sender As Object, e As EventArgs) Handles BT_Imprimer.Click
        ' The dialog starts from the document's printer settings and hands the user's choices back
        ' before printing. PrintPage never sets HasMorePages, so each print produces one page.
        PrintDialog1.Document = PrintDocument1
        PrintDialog1.PrinterSettings = PrintDocument1.PrinterSettings
        PrintDialog1.AllowSomePages = True
        If (PrintDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK) Then
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' Draws one employee sheet from what the controls show at print time, which can include
    ''' unsaved edits made after Modifier.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        'printing fonts
        Dim printFont As New Font("Century Gothic", 12)
        Dim printFont1 As New Font("Kozuka Gothic Pro R", 40, FontStyle.Bold)
        Dim printFont2 As New Font("Century Gothic", 14)
        Dim printFont3 As New Font("Century Gothic", 10)


        ' The values are read from the controls, not the database, and dates are printed exactly
        ' as the pickers display them.
        Dim val1 As String = TB_ID.Text
        Dim val2 As String = TB_nom.Text
        Dim val3 As String = TB_prenom.Text
        Dim val4 As String

        ' With neither radio button checked the sheet prints F's text.
        If (H.Checked = True) Then
            val4 = H.Text
        Else : val4 = F.Text
        End If

        Dim val5 As String = DateTimePicker3.Text
        Dim val6 As String = TB_type_contrat.Text
        Dim val7 As String = DateTimePicker1.Text
        Dim val8 As String = DateTimePicker2.Text
        Dim val9 As String = TB_conge.Text
        Dim val10 As String = TB_depart.Text


        'Obtains properties of the printer (shown in Print dialog box) 
        'claasifies them as variables
        Dim pagesetup As PageSettings = PrintDocument1.DefaultPageSettings
        ' Printable area: the paper size minus the margins, in hundredths of an inch, with the
        ' top-left corner at the margins.
        Dim Height As Integer = pagesetup.PaperSize.Height - pagesetup.Margins.Top - pagesetup.Margins.Bottom
        Dim Width As Integer = pagesetup.PaperSize.Width - pagesetup.Margins.Left - pagesetup.Margins.Right
        Dim x As Integer = pagesetup.Margins.Left
        Dim y As Integer = pagesetup.Margins.Top
        pagesetup = Nothing

        'Swaps height and width when the page is in landscape orientation
        If PrintDocument1.DefaultPageSettings.Landscape = True Then
            Dim dummy As Integer = Height
            Height = Width
            Width = dummy
        End If

        ' scaled copy of the photo
        Dim factor As Single

        ' The photo prints at half its pixel size; a 400 by 300 image becomes a 200 by 150 bitmap.
        factor = 0.5F
        ' An employee without a photo prints without one.
        Dim bmp As Bitmap = Nothing
        If PB_Photo.Image IsNot Nothing Then
            ' A new Bitmap copy of the shown image is drawn from, so disposing it does not affect
            ' the picture box.
            Dim bmp2 As Bitmap = New Bitmap(PB_Photo.Image)
            bmp = New Bitmap(CInt(bmp2.Width * factor), CInt(bmp2.Height * factor))
            Dim g As Graphics = Graphics.FromImage(bmp)
            ' The source is stretched one pixel past the bitmap on each side, so the copy covers
            ' the last row and column as well.
            g.DrawImage(bmp2, 0, 0, bmp.Width + 1, bmp.Height + 1)
            g.Dispose()
            bmp2.Dispose()
        End If


        'Drawing Header


        e.Graphics.DrawString("Fiche Personnel", printFont1, System.Drawing.Brushes.Navy, 250, 125)

        ' Labels sit at x 250 and values at x 500, one row every 45 units starting at 300, so the
        ' tenth row lands at 300 plus 9 times 45, which is 705.
        e.Graphics.DrawString("1) Identifiant Employe :", printFont2, System.Drawing.Brushes.Navy, 250, 300)
        e.Graphics.DrawString(val1, printFont, System.Drawing.Brushes.Black, 500, 300)

        e.Graphics.DrawString("2) Nom :", printFont2, System.Drawing.Brushes.Navy, 250, 345)
        e.Graphics.DrawString(val2, printFont, System.Drawing.Brushes.Black, 500, 345)

        e.Graphics.DrawString("3) Prenom:", printFont2, System.Drawing.Brushes.Navy, 250, 390)
        e.Graphics.DrawString(val3, printFont, System.Drawing.Brushes.Black, 500, 390)

        e.Graphics.DrawString("4) Sexe:", printFont2, System.Drawing.Brushes.Navy, 250, 435)
        e.Graphics.DrawString(val4, printFont, System.Drawing.Brushes.Black, 500, 435)

        e.Graphics.DrawString("5) Date du naissance :", printFont2, System.Drawing.Brushes.Navy, 250, 480)
        e.Graphics.DrawString(val5, printFont, System.Drawing.Brushes.Black, 500, 480)

        e.Graphics.DrawString("6) Type du contrat :", printFont2, System.Drawing.Brushes.Navy, 250, 525)
        e.Graphics.DrawString(val6, printFont, System.Drawing.Brushes.Black, 500, 525)

        e.Graphics.DrawString("7) Date debut contrat :", printFont2, System.Drawing.Brushes.Navy, 250, 570)
        e.Graphics.DrawString(val7, printFont, System.Drawing.Brushes.Black, 500, 570)

        e.Graphics.DrawString("8) Date fin contrat :", printFont2, System.Drawing.Brushes.Navy, 250, 615)
        e.Graphics.DrawString(val8, printFont, System.Drawing.Brushes.Black, 500, 615)

        e.Graphics.DrawString("9) Jours du conge :", printFont2, System.Drawing.Brushes.Navy, 250, 660)
        e.Graphics.DrawString(val9, printFont, System.Drawing.Brushes.Black, 500, 660)

        e.Graphics.DrawString("10) Département :", printFont2, System.Drawing.Brushes.Navy, 250, 705)
        e.Graphics.DrawString(val10, printFont, System.Drawing.Brushes.Black, 500, 705)

        ' Date.Today joined to a string uses the current culture's date format.
        Dim dt As Date = Date.Today
        e.Graphics.DrawString("BRIBENOR 2017-2018", printFont3, System.Drawing.Brushes.DimGray, 640, 10)
        e.Graphics.DrawString("Date d'impression: " & dt, printFont3, System.Drawing.Brushes.Navy, 610, 26)

        ' The scaled photo goes at the upper left and is disposed once drawn, because each printed
        ' page makes a fresh copy.
        If bmp IsNot Nothing Then
            e.Graphics.DrawImage(bmp, 100, 100)
            bmp.Dispose()
        End If
        ' All four fonts are created for every page, so they are released here at its end.
        printFont.Dispose()
        printFont1.Dispose()
        printFont2.Dispose()
        printFont3.Dispose()

    End Sub

End Class
