' Lets the user pick an image file, shows it as a preview in PB_PHOTO_FSYS and remembers its path
' in the shared field path. Activer then pushes these settings onto the Acceuil form. It copies
' the TB_MDAVIC text into a label and reloads the same file into Acceuil.PictureBox1. It also
' paints the four-corner gradients of P1_MENU and P3_SLIDE from the colour chosen in CB_COULEUR.
' BT_PARCOURIR must succeed before Activer, otherwise the image load fails and only the error
' message appears.
Imports MetroFramework
Public Class F_SYSTEM
    ''' <summary>
    ''' Path of the last image that loaded in the preview; stays empty until a browse succeeds, and
    ''' Activer reads it to load the same file again.
    ''' </summary>
    Public path As String = ""

    Private Sub BT_PARCOURIR_Click(sender As Object, e As EventArgs) Handles BT_PARCOURIR.Click
        ' création d'une boite de dialogue qui permet de sélectionner une photo de la machine 
        Dim open As New OpenFileDialog()
        open.Title = "Browse Picture"
        open.Filter = "Image Files(*.BMP;*.JPG;*.GIF;*.PNG)|*.BMP;*.JPG;*.GIF;*.PNG"

        ' Cancelling the dialog leaves both the preview and path unchanged.
        If (open.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            '-------------------------Sélectionner le fichier --------------------------------------------
            Dim ancien As Image = PB_PHOTO_FSYS.Image
            ' Image.FromFile throws for a file it cannot read as an image; nothing catches that
            ' here, and path is then left unchanged.
            PB_PHOTO_FSYS.Image = Image.FromFile(open.FileName)
            If ancien IsNot Nothing Then ancien.Dispose()
            PB_PHOTO_FSYS.BackgroundImageLayout = ImageLayout.Tile
            ' Set only after the load succeeded, so path names a file that already opened once as
            ' an image.
            path = open.FileName
            '-------------------------Fin sélection fichier --------------------------------------------
        End If
    End Sub


    Private Sub Activer_Click(sender As Object, e As EventArgs) Handles Activer.Click
        Try
            ' An empty text box keeps the label's existing text instead of blanking it.
            If TB_MDAVIC.Text <> "" Then
                Acceuil.LB_MDAVIC.Text = TB_MDAVIC.Text
            End If
            '-----Page de chargement-------
            Dim ancien As Image = Acceuil.PictureBox1.Image
            ' With path still empty, FromFile throws and control jumps to the Catch. The label
            ' change made above stays applied, while the image and colours are left as they were.
            Acceuil.PictureBox1.Image = Image.FromFile(path)
            If ancien IsNot Nothing Then ancien.Dispose()
            Acceuil.PictureBox1.BackgroundImageLayout = ImageLayout.Tile
            ' The combo text is matched exactly against each colour name; every named branch gives
            ' P1_MENU and P3_SLIDE the same four corner colours.
            If CB_COULEUR.Text = "Jaune" Then
                Acceuil.P1_MENU.GradientBottomLeft = Color.Yellow
                Acceuil.P1_MENU.GradientBottomRight = Color.Turquoise
                Acceuil.P1_MENU.GradientTopLeft = Color.Violet
                Acceuil.P1_MENU.GradientTopRight = Color.Wheat
                '----------------------
                Acceuil.P3_SLIDE.GradientBottomLeft = Color.Yellow
                Acceuil.P3_SLIDE.GradientBottomRight = Color.Turquoise
                Acceuil.P3_SLIDE.GradientTopLeft = Color.Violet
                Acceuil.P3_SLIDE.GradientTopRight = Color.Wheat
            ElseIf CB_COULEUR.Text = "Rouge" Then

                Acceuil.P1_MENU.GradientBottomLeft = Color.DarkRed
                Acceuil.P1_MENU.GradientBottomRight = Color.Turquoise
                Acceuil.P1_MENU.GradientTopLeft = Color.AliceBlue
                Acceuil.P1_MENU.GradientTopRight = Color.WhiteSmoke
                '-------------------------
                Acceuil.P3_SLIDE.GradientBottomLeft = Color.DarkRed
                Acceuil.P3_SLIDE.GradientBottomRight = Color.Turquoise
                Acceuil.P3_SLIDE.GradientTopLeft = Color.AliceBlue
                Acceuil.P3_SLIDE.GradientTopRight = Color.WhiteSmoke
            ElseIf CB_COULEUR.Text = "Bleu" Then
                Acceuil.P1_MENU.GradientBottomLeft = Color.DarkBlue
                Acceuil.P1_MENU.GradientBottomRight = Color.CadetBlue
                Acceuil.P1_MENU.GradientTopLeft = Color.Beige
                Acceuil.P1_MENU.GradientTopRight = Color.WhiteSmoke
                '----
                Acceuil.P3_SLIDE.GradientBottomLeft = Color.DarkBlue
                Acceuil.P3_SLIDE.GradientBottomRight = Color.CadetBlue
                Acceuil.P3_SLIDE.GradientTopLeft = Color.Beige
                Acceuil.P3_SLIDE.GradientTopRight = Color.WhiteSmoke
            ElseIf CB_COULEUR.Text = "Noir" Then
                Acceuil.P1_MENU.GradientBottomLeft = Color.Black
                Acceuil.P1_MENU.GradientBottomRight = Color.AliceBlue
                Acceuil.P1_MENU.GradientTopLeft = Color.BlanchedAlmond
                Acceuil.P1_MENU.GradientTopRight = Color.Transparent
                '--------
                Acceuil.P3_SLIDE.GradientBottomLeft = Color.Black
                Acceuil.P3_SLIDE.GradientBottomRight = Color.AliceBlue
                Acceuil.P3_SLIDE.GradientTopLeft = Color.BlanchedAlmond
                Acceuil.P3_SLIDE.GradientTopRight = Color.Transparent
            ElseIf CB_COULEUR.Text = "Gris" Then
                Acceuil.P1_MENU.GradientBottomLeft = Color.DimGray
                Acceuil.P1_MENU.GradientBottomRight = Color.WhiteSmoke
                Acceuil.P1_MENU.GradientTopLeft = Color.AliceBlue
                Acceuil.P1_MENU.GradientTopRight = Color.LightGray
                '--
                Acceuil.P3_SLIDE.GradientBottomLeft = Color.DimGray
                Acceuil.P3_SLIDE.GradientBottomRight = Color.WhiteSmoke
                Acceuil.P3_SLIDE.GradientTopLeft = Color.AliceBlue
                Acceuil.P3_SLIDE.GradientTopRight = Color.LightGray
            ElseIf CB_COULEUR.Text = "Vert" Then
                Acceuil.P1_MENU.GradientBottomLeft = Color.Green
                Acceuil.P1_MENU.GradientBottomRight = Color.Tomato
                Acceuil.P1_MENU.GradientTopLeft = Color.White
                Acceuil.P1_MENU.GradientTopRight = Color.Lavender
                '---
                Acceuil.P3_SLIDE.GradientBottomLeft = Color.Green
                Acceuil.P3_SLIDE.GradientBottomRight = Color.Tomato
                Acceuil.P3_SLIDE.GradientTopLeft = Color.White
                Acceuil.P3_SLIDE.GradientTopRight = Color.Lavender
            Else
                ' Reached for any other text, including an empty combo; unlike the named colours,
                ' here P3_SLIDE gets a different set of corners from P1_MENU.
                Acceuil.P1_MENU.GradientBottomLeft = Color.Firebrick
                Acceuil.P1_MENU.GradientBottomRight = Color.BlueViolet
                Acceuil.P1_MENU.GradientTopLeft = Color.Blue
                Acceuil.P1_MENU.GradientTopRight = Color.Azure
                '--
                Acceuil.P3_SLIDE.GradientBottomLeft = Color.Brown
                Acceuil.P3_SLIDE.GradientBottomRight = Color.Firebrick
                Acceuil.P3_SLIDE.GradientTopLeft = Color.Azure
                Acceuil.P3_SLIDE.GradientTopRight = Color.Blue

            End If

        Catch
            ' Any exception in the block ends here, whatever its cause, and shows the same
            ' empty-fields message.
            MessageBox.Show("Il faut remplir tous les champs", "Champs vides", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


End Class
