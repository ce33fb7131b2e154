<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class login
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(login))
        Me.BunifuElipse1 = New ns1.BunifuElipse(Me.components)
        Me.LBPASS = New System.Windows.Forms.Label()
        Me.LINK_OUBLIE = New System.Windows.Forms.LinkLabel()
        Me.TB_LOGIN = New ns1.BunifuMaterialTextbox()
        Me.TB_PASS = New ns1.BunifuMaterialTextbox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BTN_INS = New ns1.BunifuFlatButton()
        Me.INF_INS = New System.Windows.Forms.Label()
        Me.VERSION = New System.Windows.Forms.Label()
        Me.LB_BRIBENOR_LOGIN = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BT_QUITTER = New ns1.BunifuFlatButton()
        Me.BTN_CONNECTION = New ns1.BunifuFlatButton()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.BT_CONNEXION = New ns1.BunifuFlatButton()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 7
        Me.BunifuElipse1.TargetControl = Me
        '
        'LBPASS
        '
        Me.LBPASS.AutoSize = True
        Me.LBPASS.BackColor = System.Drawing.Color.Transparent
        Me.LBPASS.Font = New System.Drawing.Font("Segoe UI Symbol", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBPASS.ForeColor = System.Drawing.Color.Red
        Me.LBPASS.Location = New System.Drawing.Point(471, 157)
        Me.LBPASS.Name = "LBPASS"
        Me.LBPASS.Size = New System.Drawing.Size(216, 19)
        Me.LBPASS.TabIndex = 26
        Me.LBPASS.Text = "* Login ou mot de passe incorrect"
        Me.LBPASS.Visible = False
        '
        'LINK_OUBLIE
        '
        Me.LINK_OUBLIE.ActiveLinkColor = System.Drawing.Color.DarkRed
        Me.LINK_OUBLIE.AutoSize = True
        Me.LINK_OUBLIE.BackColor = System.Drawing.Color.Transparent
        Me.LINK_OUBLIE.Font = New System.Drawing.Font("Gadugi", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LINK_OUBLIE.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LINK_OUBLIE.LinkColor = System.Drawing.Color.Gray
        Me.LINK_OUBLIE.Location = New System.Drawing.Point(598, 311)
        Me.LINK_OUBLIE.Name = "LINK_OUBLIE"
        Me.LINK_OUBLIE.Size = New System.Drawing.Size(120, 14)
        Me.LINK_OUBLIE.TabIndex = 17
        Me.LINK_OUBLIE.TabStop = True
        Me.LINK_OUBLIE.Text = "Mot de passe oublié ?"
        Me.LINK_OUBLIE.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'TB_LOGIN
        '
        Me.TB_LOGIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_LOGIN.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.TB_LOGIN.ForeColor = System.Drawing.Color.Gray
        Me.TB_LOGIN.HintForeColor = System.Drawing.Color.Empty
        Me.TB_LOGIN.HintText = ""
        Me.TB_LOGIN.isPassword = False
        Me.TB_LOGIN.LineFocusedColor = System.Drawing.Color.DarkMagenta
        Me.TB_LOGIN.LineIdleColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TB_LOGIN.LineMouseHoverColor = System.Drawing.Color.Gray
        Me.TB_LOGIN.LineThickness = 2
        Me.TB_LOGIN.Location = New System.Drawing.Point(458, 191)
        Me.TB_LOGIN.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_LOGIN.Name = "TB_LOGIN"
        Me.TB_LOGIN.Size = New System.Drawing.Size(257, 44)
        Me.TB_LOGIN.TabIndex = 28
        Me.TB_LOGIN.Text = "Login"
        Me.TB_LOGIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'TB_PASS
        '
        Me.TB_PASS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_PASS.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.TB_PASS.ForeColor = System.Drawing.Color.Gray
        Me.TB_PASS.HintForeColor = System.Drawing.Color.Empty
        Me.TB_PASS.HintText = ""
        Me.TB_PASS.isPassword = False
        Me.TB_PASS.LineFocusedColor = System.Drawing.Color.DarkMagenta
        Me.TB_PASS.LineIdleColor = System.Drawing.SystemColors.ControlDarkDark
        Me.TB_PASS.LineMouseHoverColor = System.Drawing.Color.Gray
        Me.TB_PASS.LineThickness = 2
        Me.TB_PASS.Location = New System.Drawing.Point(458, 261)
        Me.TB_PASS.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_PASS.Name = "TB_PASS"
        Me.TB_PASS.Size = New System.Drawing.Size(259, 44)
        Me.TB_PASS.TabIndex = 29
        Me.TB_PASS.Text = "Mot de passe"
        Me.TB_PASS.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Bazouk Light SSi", 30.0!)
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Location = New System.Drawing.Point(395, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(282, 40)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Authentification"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Gadugi", 8.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Gray
        Me.Label5.Location = New System.Drawing.Point(400, 105)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(294, 14)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Connexion obligatoire pour accéder à cette application."
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources._61cc64d646488be6b32ae77d3205df99
        Me.Panel1.Controls.Add(Me.BTN_INS)
        Me.Panel1.Controls.Add(Me.INF_INS)
        Me.Panel1.Controls.Add(Me.VERSION)
        Me.Panel1.Controls.Add(Me.LB_BRIBENOR_LOGIN)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(363, 453)
        Me.Panel1.TabIndex = 34
        '
        'BTN_INS
        '
        Me.BTN_INS.Activecolor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_INS.BackColor = System.Drawing.Color.White
        Me.BTN_INS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTN_INS.BorderRadius = 5
        Me.BTN_INS.ButtonText = "S'INSCRIRE"
        Me.BTN_INS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_INS.DisabledColor = System.Drawing.Color.Gray
        Me.BTN_INS.Iconcolor = System.Drawing.Color.Transparent
        Me.BTN_INS.Iconimage = Nothing
        Me.BTN_INS.Iconimage_right = Nothing
        Me.BTN_INS.Iconimage_right_Selected = Nothing
        Me.BTN_INS.Iconimage_Selected = Nothing
        Me.BTN_INS.IconMarginLeft = 0
        Me.BTN_INS.IconMarginRight = 0
        Me.BTN_INS.IconRightVisible = True
        Me.BTN_INS.IconRightZoom = 0.0R
        Me.BTN_INS.IconVisible = True
        Me.BTN_INS.IconZoom = 90.0R
        Me.BTN_INS.IsTab = False
        Me.BTN_INS.Location = New System.Drawing.Point(61, 340)
        Me.BTN_INS.Name = "BTN_INS"
        Me.BTN_INS.Normalcolor = System.Drawing.Color.White
        Me.BTN_INS.OnHovercolor = System.Drawing.SystemColors.Control
        Me.BTN_INS.OnHoverTextColor = System.Drawing.Color.DarkMagenta
        Me.BTN_INS.selected = False
        Me.BTN_INS.Size = New System.Drawing.Size(231, 46)
        Me.BTN_INS.TabIndex = 19
        Me.BTN_INS.Text = "S'INSCRIRE"
        Me.BTN_INS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BTN_INS.Textcolor = System.Drawing.Color.DarkMagenta
        Me.BTN_INS.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'INF_INS
        '
        Me.INF_INS.AutoSize = True
        Me.INF_INS.BackColor = System.Drawing.Color.Transparent
        Me.INF_INS.Font = New System.Drawing.Font("Gadugi", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INF_INS.ForeColor = System.Drawing.Color.White
        Me.INF_INS.Location = New System.Drawing.Point(67, 398)
        Me.INF_INS.Name = "INF_INS"
        Me.INF_INS.Size = New System.Drawing.Size(225, 14)
        Me.INF_INS.TabIndex = 18
        Me.INF_INS.Text = "* Inscription pour les employes seulement."
        '
        'VERSION
        '
        Me.VERSION.AutoSize = True
        Me.VERSION.BackColor = System.Drawing.Color.Transparent
        Me.VERSION.Font = New System.Drawing.Font("BabelSans", 7.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.VERSION.ForeColor = System.Drawing.Color.White
        Me.VERSION.Location = New System.Drawing.Point(171, 292)
        Me.VERSION.Name = "VERSION"
        Me.VERSION.Size = New System.Drawing.Size(81, 11)
        Me.VERSION.TabIndex = 16
        Me.VERSION.Text = "VERSION BETA : 1.0"
        '
        'LB_BRIBENOR_LOGIN
        '
        Me.LB_BRIBENOR_LOGIN.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_BRIBENOR_LOGIN.AutoSize = True
        Me.LB_BRIBENOR_LOGIN.BackColor = System.Drawing.Color.Transparent
        Me.LB_BRIBENOR_LOGIN.Font = New System.Drawing.Font("Weltron 2001", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_BRIBENOR_LOGIN.ForeColor = System.Drawing.Color.GhostWhite
        Me.LB_BRIBENOR_LOGIN.Location = New System.Drawing.Point(98, 218)
        Me.LB_BRIBENOR_LOGIN.Name = "LB_BRIBENOR_LOGIN"
        Me.LB_BRIBENOR_LOGIN.Size = New System.Drawing.Size(169, 85)
        Me.LB_BRIBENOR_LOGIN.TabIndex = 15
        Me.LB_BRIBENOR_LOGIN.Text = "BRIBENOR"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.General_Electrics_Filled_500
        Me.PictureBox1.Location = New System.Drawing.Point(60, 41)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(242, 175)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'BT_QUITTER
        '
        Me.BT_QUITTER.Activecolor = System.Drawing.Color.Transparent
        Me.BT_QUITTER.BackColor = System.Drawing.Color.DarkGray
        Me.BT_QUITTER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BT_QUITTER.BorderRadius = 3
        Me.BT_QUITTER.ButtonText = "Quitter"
        Me.BT_QUITTER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_QUITTER.DisabledColor = System.Drawing.Color.Gray
        Me.BT_QUITTER.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_QUITTER.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.BT_QUITTER.Iconcolor = System.Drawing.Color.Transparent
        Me.BT_QUITTER.Iconimage = CType(resources.GetObject("BT_QUITTER.Iconimage"), System.Drawing.Image)
        Me.BT_QUITTER.Iconimage_right = Nothing
        Me.BT_QUITTER.Iconimage_right_Selected = Nothing
        Me.BT_QUITTER.Iconimage_Selected = Nothing
        Me.BT_QUITTER.IconMarginLeft = 0
        Me.BT_QUITTER.IconMarginRight = 0
        Me.BT_QUITTER.IconRightVisible = True
        Me.BT_QUITTER.IconRightZoom = 0.0R
        Me.BT_QUITTER.IconVisible = True
        Me.BT_QUITTER.IconZoom = 50.0R
        Me.BT_QUITTER.IsTab = False
        Me.BT_QUITTER.Location = New System.Drawing.Point(574, 355)
        Me.BT_QUITTER.Name = "BT_QUITTER"
        Me.BT_QUITTER.Normalcolor = System.Drawing.Color.DarkGray
        Me.BT_QUITTER.OnHovercolor = System.Drawing.Color.Firebrick
        Me.BT_QUITTER.OnHoverTextColor = System.Drawing.Color.White
        Me.BT_QUITTER.selected = False
        Me.BT_QUITTER.Size = New System.Drawing.Size(127, 48)
        Me.BT_QUITTER.TabIndex = 31
        Me.BT_QUITTER.Text = "Quitter"
        Me.BT_QUITTER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_QUITTER.Textcolor = System.Drawing.Color.White
        Me.BT_QUITTER.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        '
        'BTN_CONNECTION
        '
        Me.BTN_CONNECTION.Activecolor = System.Drawing.Color.Transparent
        Me.BTN_CONNECTION.BackColor = System.Drawing.Color.DarkGray
        Me.BTN_CONNECTION.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BTN_CONNECTION.BorderRadius = 3
        Me.BTN_CONNECTION.ButtonText = "Connexion"
        Me.BTN_CONNECTION.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_CONNECTION.DisabledColor = System.Drawing.Color.Gray
        Me.BTN_CONNECTION.Iconcolor = System.Drawing.Color.Transparent
        Me.BTN_CONNECTION.Iconimage = CType(resources.GetObject("BTN_CONNECTION.Iconimage"), System.Drawing.Image)
        Me.BTN_CONNECTION.Iconimage_right = Nothing
        Me.BTN_CONNECTION.Iconimage_right_Selected = Nothing
        Me.BTN_CONNECTION.Iconimage_Selected = Nothing
        Me.BTN_CONNECTION.IconMarginLeft = 0
        Me.BTN_CONNECTION.IconMarginRight = 0
        Me.BTN_CONNECTION.IconRightVisible = True
        Me.BTN_CONNECTION.IconRightZoom = 0.0R
        Me.BTN_CONNECTION.IconVisible = True
        Me.BTN_CONNECTION.IconZoom = 50.0R
        Me.BTN_CONNECTION.IsTab = False
        Me.BTN_CONNECTION.Location = New System.Drawing.Point(425, 355)
        Me.BTN_CONNECTION.Margin = New System.Windows.Forms.Padding(4)
        Me.BTN_CONNECTION.Name = "BTN_CONNECTION"
        Me.BTN_CONNECTION.Normalcolor = System.Drawing.Color.DarkGray
        Me.BTN_CONNECTION.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.BTN_CONNECTION.OnHoverTextColor = System.Drawing.Color.White
        Me.BTN_CONNECTION.selected = False
        Me.BTN_CONNECTION.Size = New System.Drawing.Size(127, 48)
        Me.BTN_CONNECTION.TabIndex = 30
        Me.BTN_CONNECTION.Text = "Connexion"
        Me.BTN_CONNECTION.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_CONNECTION.Textcolor = System.Drawing.Color.White
        Me.BTN_CONNECTION.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(402, 261)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(55, 44)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 25
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(402, 191)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(55, 44)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        '
        'BT_CONNEXION
        '
        Me.BT_CONNEXION.Activecolor = System.Drawing.Color.Transparent
        Me.BT_CONNEXION.BackColor = System.Drawing.Color.Transparent
        Me.BT_CONNEXION.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BT_CONNEXION.BorderRadius = 0
        Me.BT_CONNEXION.ButtonText = "Connexion"
        Me.BT_CONNEXION.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_CONNEXION.DisabledColor = System.Drawing.Color.Gray
        Me.BT_CONNEXION.Iconcolor = System.Drawing.Color.Transparent
        Me.BT_CONNEXION.Iconimage = CType(resources.GetObject("BT_CONNEXION.Iconimage"), System.Drawing.Image)
        Me.BT_CONNEXION.Iconimage_right = Nothing
        Me.BT_CONNEXION.Iconimage_right_Selected = Nothing
        Me.BT_CONNEXION.Iconimage_Selected = Nothing
        Me.BT_CONNEXION.IconMarginLeft = 0
        Me.BT_CONNEXION.IconMarginRight = 0
        Me.BT_CONNEXION.IconRightVisible = True
        Me.BT_CONNEXION.IconRightZoom = 0.0R
        Me.BT_CONNEXION.IconVisible = True
        Me.BT_CONNEXION.IconZoom = 50.0R
        Me.BT_CONNEXION.IsTab = False
        Me.BT_CONNEXION.Location = New System.Drawing.Point(515, 469)
        Me.BT_CONNEXION.Margin = New System.Windows.Forms.Padding(4)
        Me.BT_CONNEXION.Name = "BT_CONNEXION"
        Me.BT_CONNEXION.Normalcolor = System.Drawing.Color.Transparent
        Me.BT_CONNEXION.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.BT_CONNEXION.OnHoverTextColor = System.Drawing.Color.White
        Me.BT_CONNEXION.selected = False
        Me.BT_CONNEXION.Size = New System.Drawing.Size(216, 63)
        Me.BT_CONNEXION.TabIndex = 18
        Me.BT_CONNEXION.Text = "Connexion"
        Me.BT_CONNEXION.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_CONNEXION.Textcolor = System.Drawing.Color.White
        Me.BT_CONNEXION.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(748, 453)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.BT_QUITTER)
        Me.Controls.Add(Me.BTN_CONNECTION)
        Me.Controls.Add(Me.TB_PASS)
        Me.Controls.Add(Me.TB_LOGIN)
        Me.Controls.Add(Me.LBPASS)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LINK_OUBLIE)
        Me.Controls.Add(Me.BT_CONNEXION)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Login"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BunifuElipse1 As ns1.BunifuElipse
    Friend WithEvents LBPASS As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LINK_OUBLIE As System.Windows.Forms.LinkLabel
    Friend WithEvents BT_CONNEXION As ns1.BunifuFlatButton
    Friend WithEvents TB_PASS As ns1.BunifuMaterialTextbox
    Friend WithEvents TB_LOGIN As ns1.BunifuMaterialTextbox
    Friend WithEvents BT_QUITTER As ns1.BunifuFlatButton
    Friend WithEvents BTN_CONNECTION As ns1.BunifuFlatButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents INF_INS As System.Windows.Forms.Label
    Friend WithEvents VERSION As System.Windows.Forms.Label
    Friend WithEvents LB_BRIBENOR_LOGIN As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents BTN_INS As ns1.BunifuFlatButton
End Class
