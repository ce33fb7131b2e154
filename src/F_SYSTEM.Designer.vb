<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_SYSTEM
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_SYSTEM))
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.LB_FSYSTEM = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Activer = New ns1.BunifuFlatButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.PB_PHOTO_FSYS = New System.Windows.Forms.PictureBox()
        Me.BT_PARCOURIR = New ns1.BunifuThinButton2()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.CB_COULEUR = New MetroFramework.Controls.MetroComboBox()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LB_CHANGER_MDAVIC = New MetroFramework.Controls.MetroLabel()
        Me.TB_MDAVIC = New MetroFramework.Controls.MetroTextBox()
        Me.BunifuGradientPanel1 = New ns1.BunifuGradientPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LB_MDAVIC_FACCEUIL = New System.Windows.Forms.Label()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.PB_PHOTO_FSYS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.BunifuGradientPanel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(12, 56)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(686, 26)
        Me.SeparatorControl1.TabIndex = 93
        '
        'LB_FSYSTEM
        '
        Me.LB_FSYSTEM.AutoSize = True
        Me.LB_FSYSTEM.Font = New System.Drawing.Font("Kozuka Gothic Pro R", 30.0!)
        Me.LB_FSYSTEM.ForeColor = System.Drawing.Color.DarkCyan
        Me.LB_FSYSTEM.Location = New System.Drawing.Point(20, 9)
        Me.LB_FSYSTEM.Name = "LB_FSYSTEM"
        Me.LB_FSYSTEM.Size = New System.Drawing.Size(663, 54)
        Me.LB_FSYSTEM.TabIndex = 92
        Me.LB_FSYSTEM.Text = "CONFIGURATION DE L'APPLICATION"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.BunifuGradientPanel1)
        Me.PanelControl1.Controls.Add(Me.GroupControl1)
        Me.PanelControl1.Controls.Add(Me.GroupControl3)
        Me.PanelControl1.Controls.Add(Me.GroupControl4)
        Me.PanelControl1.Controls.Add(Me.GroupControl2)
        Me.PanelControl1.Controls.Add(Me.SeparatorControl1)
        Me.PanelControl1.Controls.Add(Me.LB_FSYSTEM)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(827, 596)
        Me.PanelControl1.TabIndex = 2
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Controls.Add(Me.Activer)
        Me.GroupControl1.Location = New System.Drawing.Point(627, 177)
        Me.GroupControl1.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(172, 76)
        Me.GroupControl1.TabIndex = 98
        '
        'Activer
        '
        Me.Activer.Activecolor = System.Drawing.Color.DarkCyan
        Me.Activer.BackColor = System.Drawing.Color.DarkCyan
        Me.Activer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Activer.BorderRadius = 0
        Me.Activer.ButtonText = "   Activer"
        Me.Activer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Activer.DisabledColor = System.Drawing.Color.Gray
        Me.Activer.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Activer.Iconcolor = System.Drawing.Color.Transparent
        Me.Activer.Iconimage = CType(resources.GetObject("Activer.Iconimage"), System.Drawing.Image)
        Me.Activer.Iconimage_right = Nothing
        Me.Activer.Iconimage_right_Selected = Nothing
        Me.Activer.Iconimage_Selected = Nothing
        Me.Activer.IconMarginLeft = 0
        Me.Activer.IconMarginRight = 0
        Me.Activer.IconRightVisible = True
        Me.Activer.IconRightZoom = 0.0R
        Me.Activer.IconVisible = True
        Me.Activer.IconZoom = 90.0R
        Me.Activer.IsTab = False
        Me.Activer.Location = New System.Drawing.Point(5, 23)
        Me.Activer.Name = "Activer"
        Me.Activer.Normalcolor = System.Drawing.Color.DarkCyan
        Me.Activer.OnHovercolor = System.Drawing.Color.DarkCyan
        Me.Activer.OnHoverTextColor = System.Drawing.Color.White
        Me.Activer.selected = False
        Me.Activer.Size = New System.Drawing.Size(162, 45)
        Me.Activer.TabIndex = 95
        Me.Activer.Text = "   Activer"
        Me.Activer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Activer.Textcolor = System.Drawing.Color.White
        Me.Activer.TextFont = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.MetroLabel1)
        Me.GroupControl3.Controls.Add(Me.PB_PHOTO_FSYS)
        Me.GroupControl3.Controls.Add(Me.BT_PARCOURIR)
        Me.GroupControl3.Location = New System.Drawing.Point(58, 259)
        Me.GroupControl3.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(553, 180)
        Me.GroupControl3.TabIndex = 97
        '
        'MetroLabel1
        '
        Me.MetroLabel1.BackColor = System.Drawing.Color.DarkCyan
        Me.MetroLabel1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.MetroLabel1.Location = New System.Drawing.Point(16, 47)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(318, 23)
        Me.MetroLabel1.TabIndex = 101
        Me.MetroLabel1.Text = "Changer le logo de l'application"
        Me.MetroLabel1.UseCustomBackColor = True
        Me.MetroLabel1.UseCustomForeColor = True
        Me.MetroLabel1.UseStyleColors = True
        Me.MetroLabel1.UseWaitCursor = True
        Me.MetroLabel1.WrapToLine = True
        '
        'PB_PHOTO_FSYS
        '
        Me.PB_PHOTO_FSYS.BackColor = System.Drawing.Color.DimGray
        Me.PB_PHOTO_FSYS.BackgroundImage = My.Resources.Resources.General_Electrics_Filled_500
        Me.PB_PHOTO_FSYS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PB_PHOTO_FSYS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PB_PHOTO_FSYS.Location = New System.Drawing.Point(392, 28)
        Me.PB_PHOTO_FSYS.Name = "PB_PHOTO_FSYS"
        Me.PB_PHOTO_FSYS.Size = New System.Drawing.Size(122, 104)
        Me.PB_PHOTO_FSYS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_PHOTO_FSYS.TabIndex = 93
        Me.PB_PHOTO_FSYS.TabStop = False
        '
        'BT_PARCOURIR
        '
        Me.BT_PARCOURIR.ActiveBorderThickness = 2
        Me.BT_PARCOURIR.ActiveCornerRadius = 20
        Me.BT_PARCOURIR.ActiveFillColor = System.Drawing.Color.DarkCyan
        Me.BT_PARCOURIR.ActiveForecolor = System.Drawing.Color.White
        Me.BT_PARCOURIR.ActiveLineColor = System.Drawing.Color.DarkCyan
        Me.BT_PARCOURIR.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.BT_PARCOURIR.BackgroundImage = CType(resources.GetObject("BT_PARCOURIR.BackgroundImage"), System.Drawing.Image)
        Me.BT_PARCOURIR.ButtonText = "Parcourir"
        Me.BT_PARCOURIR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_PARCOURIR.Font = New System.Drawing.Font("Century Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_PARCOURIR.ForeColor = System.Drawing.Color.DarkCyan
        Me.BT_PARCOURIR.IdleBorderThickness = 1
        Me.BT_PARCOURIR.IdleCornerRadius = 20
        Me.BT_PARCOURIR.IdleFillColor = System.Drawing.Color.White
        Me.BT_PARCOURIR.IdleForecolor = System.Drawing.Color.DarkCyan
        Me.BT_PARCOURIR.IdleLineColor = System.Drawing.Color.DarkCyan
        Me.BT_PARCOURIR.Location = New System.Drawing.Point(401, 139)
        Me.BT_PARCOURIR.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BT_PARCOURIR.Name = "BT_PARCOURIR"
        Me.BT_PARCOURIR.Size = New System.Drawing.Size(107, 34)
        Me.BT_PARCOURIR.TabIndex = 92
        Me.BT_PARCOURIR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.MetroLabel3)
        Me.GroupControl4.Controls.Add(Me.CB_COULEUR)
        Me.GroupControl4.Location = New System.Drawing.Point(58, 182)
        Me.GroupControl4.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(553, 71)
        Me.GroupControl4.TabIndex = 97
        '
        'MetroLabel3
        '
        Me.MetroLabel3.BackColor = System.Drawing.Color.DarkCyan
        Me.MetroLabel3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.MetroLabel3.Location = New System.Drawing.Point(16, 29)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(318, 23)
        Me.MetroLabel3.TabIndex = 100
        Me.MetroLabel3.Text = "Changer la couleur de la bordure de l'application"
        Me.MetroLabel3.UseCustomBackColor = True
        Me.MetroLabel3.UseCustomForeColor = True
        Me.MetroLabel3.UseStyleColors = True
        Me.MetroLabel3.UseWaitCursor = True
        Me.MetroLabel3.WrapToLine = True
        '
        'CB_COULEUR
        '
        Me.CB_COULEUR.FormattingEnabled = True
        Me.CB_COULEUR.ItemHeight = 23
        Me.CB_COULEUR.Items.AddRange(New Object() {"Par défaut", "Noir", "Gris", "Rouge", "Jaune", "Vert", "Bleu"})
        Me.CB_COULEUR.Location = New System.Drawing.Point(351, 29)
        Me.CB_COULEUR.Name = "CB_COULEUR"
        Me.CB_COULEUR.PromptText = "Selectionner"
        Me.CB_COULEUR.Size = New System.Drawing.Size(189, 29)
        Me.CB_COULEUR.TabIndex = 99
        Me.CB_COULEUR.UseSelectable = True
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LB_CHANGER_MDAVIC)
        Me.GroupControl2.Controls.Add(Me.TB_MDAVIC)
        Me.GroupControl2.Location = New System.Drawing.Point(58, 88)
        Me.GroupControl2.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(553, 88)
        Me.GroupControl2.TabIndex = 96
        '
        'LB_CHANGER_MDAVIC
        '
        Me.LB_CHANGER_MDAVIC.BackColor = System.Drawing.Color.DarkCyan
        Me.LB_CHANGER_MDAVIC.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LB_CHANGER_MDAVIC.Location = New System.Drawing.Point(16, 35)
        Me.LB_CHANGER_MDAVIC.Name = "LB_CHANGER_MDAVIC"
        Me.LB_CHANGER_MDAVIC.Size = New System.Drawing.Size(318, 23)
        Me.LB_CHANGER_MDAVIC.TabIndex = 26
        Me.LB_CHANGER_MDAVIC.Text = "Changer le nom de l'application"
        Me.LB_CHANGER_MDAVIC.UseCustomBackColor = True
        Me.LB_CHANGER_MDAVIC.UseCustomForeColor = True
        Me.LB_CHANGER_MDAVIC.UseStyleColors = True
        Me.LB_CHANGER_MDAVIC.UseWaitCursor = True
        Me.LB_CHANGER_MDAVIC.WrapToLine = True
        '
        'TB_MDAVIC
        '
        Me.TB_MDAVIC.Lines = New String(-1) {}
        Me.TB_MDAVIC.Location = New System.Drawing.Point(351, 35)
        Me.TB_MDAVIC.MaxLength = 32767
        Me.TB_MDAVIC.Name = "TB_MDAVIC"
        Me.TB_MDAVIC.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_MDAVIC.PromptText = "MDAVIC"
        Me.TB_MDAVIC.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TB_MDAVIC.SelectedText = ""
        Me.TB_MDAVIC.Size = New System.Drawing.Size(189, 23)
        Me.TB_MDAVIC.TabIndex = 25
        Me.TB_MDAVIC.UseSelectable = True
        '
        'BunifuGradientPanel1
        '
        Me.BunifuGradientPanel1.BackgroundImage = CType(resources.GetObject("BunifuGradientPanel1.BackgroundImage"), System.Drawing.Image)
        Me.BunifuGradientPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BunifuGradientPanel1.Controls.Add(Me.Label5)
        Me.BunifuGradientPanel1.Controls.Add(Me.PictureBox2)
        Me.BunifuGradientPanel1.Controls.Add(Me.Label4)
        Me.BunifuGradientPanel1.Controls.Add(Me.LB_MDAVIC_FACCEUIL)
        Me.BunifuGradientPanel1.GradientBottomLeft = System.Drawing.SystemColors.AppWorkspace
        Me.BunifuGradientPanel1.GradientBottomRight = System.Drawing.SystemColors.ControlLightLight
        Me.BunifuGradientPanel1.GradientTopLeft = System.Drawing.Color.Transparent
        Me.BunifuGradientPanel1.GradientTopRight = System.Drawing.Color.WhiteSmoke
        Me.BunifuGradientPanel1.Location = New System.Drawing.Point(21, 459)
        Me.BunifuGradientPanel1.Name = "BunifuGradientPanel1"
        Me.BunifuGradientPanel1.Quality = 10
        Me.BunifuGradientPanel1.Size = New System.Drawing.Size(778, 125)
        Me.BunifuGradientPanel1.TabIndex = 99
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Kozuka Gothic Pro EL", 15.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(581, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(178, 78)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Jean Dupont" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Paul Martin"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = My.Resources.Resources.General_Electrics_Filled_500
        Me.PictureBox2.Location = New System.Drawing.Point(8, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(70, 65)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 15
        Me.PictureBox2.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Kozuka Gothic Pro R", 12.0!)
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Location = New System.Drawing.Point(84, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(452, 77)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Application de Reporting et de pilotage pour la GRH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version Beta 1." & _
    "0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copyright ©" & Global.Microsoft.VisualBasic.ChrW(32) & "2017-2018 "
        '
        'LB_MDAVIC_FACCEUIL
        '
        Me.LB_MDAVIC_FACCEUIL.AutoSize = True
        Me.LB_MDAVIC_FACCEUIL.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LB_MDAVIC_FACCEUIL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LB_MDAVIC_FACCEUIL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_MDAVIC_FACCEUIL.ForeColor = System.Drawing.Color.Transparent
        Me.LB_MDAVIC_FACCEUIL.Location = New System.Drawing.Point(86, 8)
        Me.LB_MDAVIC_FACCEUIL.Name = "LB_MDAVIC_FACCEUIL"
        Me.LB_MDAVIC_FACCEUIL.Size = New System.Drawing.Size(91, 25)
        Me.LB_MDAVIC_FACCEUIL.TabIndex = 12
        Me.LB_MDAVIC_FACCEUIL.Text = "MDAVIC"
        '
        'F_SYSTEM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(827, 596)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "F_SYSTEM"
        Me.Text = "F_SYSTEM"
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.PB_PHOTO_FSYS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.BunifuGradientPanel1.ResumeLayout(False)
        Me.BunifuGradientPanel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents LB_FSYSTEM As System.Windows.Forms.Label
    Friend WithEvents MetroLabel2 As MetroFramework.Controls.MetroLabel
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Activer As ns1.BunifuFlatButton
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CB_COULEUR As MetroFramework.Controls.MetroComboBox
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LB_CHANGER_MDAVIC As MetroFramework.Controls.MetroLabel
    Friend WithEvents TB_MDAVIC As MetroFramework.Controls.MetroTextBox
    Friend WithEvents PB_PHOTO_FSYS As PictureBox
    Friend WithEvents BT_PARCOURIR As ns1.BunifuThinButton2
    Friend WithEvents MetroLabel3 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BunifuGradientPanel1 As ns1.BunifuGradientPanel
    Friend WithEvents Label5 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label4 As Label
    Friend WithEvents LB_MDAVIC_FACCEUIL As Label
End Class
