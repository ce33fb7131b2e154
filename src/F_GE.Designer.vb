<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_GE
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_GE))
        Me.BT_Photo = New ns1.BunifuThinButton2()
        Me.TB_nom = New ns1.BunifuMaterialTextbox()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.BunifuSeparator12 = New ns1.BunifuSeparator()
        Me.BunifuSeparator11 = New ns1.BunifuSeparator()
        Me.BunifuSeparator10 = New ns1.BunifuSeparator()
        Me.BunifuSeparator9 = New ns1.BunifuSeparator()
        Me.BunifuSeparator8 = New ns1.BunifuSeparator()
        Me.BunifuSeparator7 = New ns1.BunifuSeparator()
        Me.BunifuSeparator6 = New ns1.BunifuSeparator()
        Me.BT_Imprimer = New ns1.BunifuFlatButton()
        Me.BT_Supprimer = New ns1.BunifuFlatButton()
        Me.BT_Chercher = New ns1.BunifuFlatButton()
        Me.BT_Enregistrer = New ns1.BunifuFlatButton()
        Me.BT_Modifier = New ns1.BunifuFlatButton()
        Me.BT_Ajouter = New ns1.BunifuFlatButton()
        Me.BunifuCustomLabel9 = New ns1.BunifuCustomLabel()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TB_type_contrat = New ns1.BunifuMaterialTextbox()
        Me.BunifuCustomLabel4 = New ns1.BunifuCustomLabel()
        Me.BunifuCustomLabel5 = New ns1.BunifuCustomLabel()
        Me.BunifuCustomLabel6 = New ns1.BunifuCustomLabel()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.TB_conge = New ns1.BunifuMaterialTextbox()
        Me.TB_depart = New ns1.BunifuMaterialTextbox()
        Me.BunifuCustomLabel8 = New ns1.BunifuCustomLabel()
        Me.TB_prenom = New ns1.BunifuMaterialTextbox()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.TB_ID = New MetroFramework.Controls.MetroTextBox()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.EMP_Menu = New MetroFramework.Controls.MetroComboBox()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.PB_Photo = New System.Windows.Forms.PictureBox()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.BunifuCustomLabel3 = New ns1.BunifuCustomLabel()
        Me.BunifuCustomLabel2 = New ns1.BunifuCustomLabel()
        Me.BunifuCustomLabel1 = New ns1.BunifuCustomLabel()
        Me.F = New MetroFramework.Controls.MetroRadioButton()
        Me.H = New MetroFramework.Controls.MetroRadioButton()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.PB_Photo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BT_Photo
        '
        Me.BT_Photo.ActiveBorderThickness = 2
        Me.BT_Photo.ActiveCornerRadius = 20
        Me.BT_Photo.ActiveFillColor = System.Drawing.Color.DarkGray
        Me.BT_Photo.ActiveForecolor = System.Drawing.Color.White
        Me.BT_Photo.ActiveLineColor = System.Drawing.Color.DarkGray
        Me.BT_Photo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.BT_Photo.BackgroundImage = CType(resources.GetObject("BT_Photo.BackgroundImage"), System.Drawing.Image)
        Me.BT_Photo.ButtonText = "Parcourir"
        Me.BT_Photo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Photo.Font = New System.Drawing.Font("Century Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_Photo.ForeColor = System.Drawing.Color.SeaGreen
        Me.BT_Photo.IdleBorderThickness = 1
        Me.BT_Photo.IdleCornerRadius = 20
        Me.BT_Photo.IdleFillColor = System.Drawing.Color.White
        Me.BT_Photo.IdleForecolor = System.Drawing.Color.SteelBlue
        Me.BT_Photo.IdleLineColor = System.Drawing.Color.SteelBlue
        Me.BT_Photo.Location = New System.Drawing.Point(25, 200)
        Me.BT_Photo.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.BT_Photo.Name = "BT_Photo"
        Me.BT_Photo.Size = New System.Drawing.Size(110, 33)
        Me.BT_Photo.TabIndex = 81
        Me.BT_Photo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_nom
        '
        Me.TB_nom.BackColor = System.Drawing.Color.LightGray
        Me.TB_nom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_nom.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.TB_nom.ForeColor = System.Drawing.Color.DimGray
        Me.TB_nom.HintForeColor = System.Drawing.Color.Empty
        Me.TB_nom.HintText = ""
        Me.TB_nom.isPassword = False
        Me.TB_nom.LineFocusedColor = System.Drawing.Color.White
        Me.TB_nom.LineIdleColor = System.Drawing.Color.SteelBlue
        Me.TB_nom.LineMouseHoverColor = System.Drawing.Color.White
        Me.TB_nom.LineThickness = 3
        Me.TB_nom.Location = New System.Drawing.Point(231, 79)
        Me.TB_nom.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_nom.Name = "TB_nom"
        Me.TB_nom.Size = New System.Drawing.Size(200, 23)
        Me.TB_nom.TabIndex = 78
        Me.TB_nom.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'GroupControl4
        '
        Me.GroupControl4.Appearance.BackColor = System.Drawing.Color.Olive
        Me.GroupControl4.Appearance.Options.UseBackColor = True
        Me.GroupControl4.Appearance.Options.UseBorderColor = True
        Me.GroupControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GroupControl4.Controls.Add(Me.BunifuSeparator12)
        Me.GroupControl4.Controls.Add(Me.BunifuSeparator11)
        Me.GroupControl4.Controls.Add(Me.BunifuSeparator10)
        Me.GroupControl4.Controls.Add(Me.BunifuSeparator9)
        Me.GroupControl4.Controls.Add(Me.BunifuSeparator8)
        Me.GroupControl4.Controls.Add(Me.BunifuSeparator7)
        Me.GroupControl4.Controls.Add(Me.BunifuSeparator6)
        Me.GroupControl4.Controls.Add(Me.BT_Imprimer)
        Me.GroupControl4.Controls.Add(Me.BT_Supprimer)
        Me.GroupControl4.Controls.Add(Me.BT_Chercher)
        Me.GroupControl4.Controls.Add(Me.BT_Enregistrer)
        Me.GroupControl4.Controls.Add(Me.BT_Modifier)
        Me.GroupControl4.Controls.Add(Me.BT_Ajouter)
        Me.GroupControl4.Location = New System.Drawing.Point(463, 220)
        Me.GroupControl4.LookAndFeel.SkinMaskColor = System.Drawing.Color.LightBlue
        Me.GroupControl4.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(340, 239)
        Me.GroupControl4.TabIndex = 74
        '
        'BunifuSeparator12
        '
        Me.BunifuSeparator12.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator12.ForeColor = System.Drawing.Color.SteelBlue
        Me.BunifuSeparator12.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BunifuSeparator12.LineThickness = 2
        Me.BunifuSeparator12.Location = New System.Drawing.Point(165, 32)
        Me.BunifuSeparator12.Margin = New System.Windows.Forms.Padding(6)
        Me.BunifuSeparator12.Name = "BunifuSeparator12"
        Me.BunifuSeparator12.Size = New System.Drawing.Size(10, 184)
        Me.BunifuSeparator12.TabIndex = 362
        Me.BunifuSeparator12.Transparency = 255
        Me.BunifuSeparator12.Vertical = True
        '
        'BunifuSeparator11
        '
        Me.BunifuSeparator11.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator11.ForeColor = System.Drawing.Color.SteelBlue
        Me.BunifuSeparator11.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BunifuSeparator11.LineThickness = 2
        Me.BunifuSeparator11.Location = New System.Drawing.Point(9, 213)
        Me.BunifuSeparator11.Margin = New System.Windows.Forms.Padding(6)
        Me.BunifuSeparator11.Name = "BunifuSeparator11"
        Me.BunifuSeparator11.Size = New System.Drawing.Size(321, 10)
        Me.BunifuSeparator11.TabIndex = 361
        Me.BunifuSeparator11.Transparency = 255
        Me.BunifuSeparator11.Vertical = False
        '
        'BunifuSeparator10
        '
        Me.BunifuSeparator10.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator10.ForeColor = System.Drawing.Color.SteelBlue
        Me.BunifuSeparator10.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BunifuSeparator10.LineThickness = 2
        Me.BunifuSeparator10.Location = New System.Drawing.Point(11, 25)
        Me.BunifuSeparator10.Margin = New System.Windows.Forms.Padding(6)
        Me.BunifuSeparator10.Name = "BunifuSeparator10"
        Me.BunifuSeparator10.Size = New System.Drawing.Size(322, 10)
        Me.BunifuSeparator10.TabIndex = 360
        Me.BunifuSeparator10.Transparency = 255
        Me.BunifuSeparator10.Vertical = False
        '
        'BunifuSeparator9
        '
        Me.BunifuSeparator9.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator9.ForeColor = System.Drawing.Color.SteelBlue
        Me.BunifuSeparator9.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BunifuSeparator9.LineThickness = 2
        Me.BunifuSeparator9.Location = New System.Drawing.Point(167, 85)
        Me.BunifuSeparator9.Margin = New System.Windows.Forms.Padding(6)
        Me.BunifuSeparator9.Name = "BunifuSeparator9"
        Me.BunifuSeparator9.Size = New System.Drawing.Size(166, 10)
        Me.BunifuSeparator9.TabIndex = 359
        Me.BunifuSeparator9.Transparency = 255
        Me.BunifuSeparator9.Vertical = False
        '
        'BunifuSeparator8
        '
        Me.BunifuSeparator8.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator8.ForeColor = System.Drawing.Color.SteelBlue
        Me.BunifuSeparator8.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BunifuSeparator8.LineThickness = 2
        Me.BunifuSeparator8.Location = New System.Drawing.Point(167, 149)
        Me.BunifuSeparator8.Margin = New System.Windows.Forms.Padding(6)
        Me.BunifuSeparator8.Name = "BunifuSeparator8"
        Me.BunifuSeparator8.Size = New System.Drawing.Size(166, 10)
        Me.BunifuSeparator8.TabIndex = 358
        Me.BunifuSeparator8.Transparency = 255
        Me.BunifuSeparator8.Vertical = False
        '
        'BunifuSeparator7
        '
        Me.BunifuSeparator7.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator7.ForeColor = System.Drawing.Color.SteelBlue
        Me.BunifuSeparator7.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BunifuSeparator7.LineThickness = 2
        Me.BunifuSeparator7.Location = New System.Drawing.Point(11, 149)
        Me.BunifuSeparator7.Margin = New System.Windows.Forms.Padding(6)
        Me.BunifuSeparator7.Name = "BunifuSeparator7"
        Me.BunifuSeparator7.Size = New System.Drawing.Size(164, 10)
        Me.BunifuSeparator7.TabIndex = 357
        Me.BunifuSeparator7.Transparency = 255
        Me.BunifuSeparator7.Vertical = False
        '
        'BunifuSeparator6
        '
        Me.BunifuSeparator6.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator6.ForeColor = System.Drawing.Color.SteelBlue
        Me.BunifuSeparator6.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.BunifuSeparator6.LineThickness = 2
        Me.BunifuSeparator6.Location = New System.Drawing.Point(11, 85)
        Me.BunifuSeparator6.Margin = New System.Windows.Forms.Padding(6)
        Me.BunifuSeparator6.Name = "BunifuSeparator6"
        Me.BunifuSeparator6.Size = New System.Drawing.Size(166, 10)
        Me.BunifuSeparator6.TabIndex = 356
        Me.BunifuSeparator6.Transparency = 255
        Me.BunifuSeparator6.Vertical = False
        '
        'BT_Imprimer
        '
        Me.BT_Imprimer.Activecolor = System.Drawing.Color.Gray
        Me.BT_Imprimer.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BT_Imprimer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BT_Imprimer.BorderRadius = 0
        Me.BT_Imprimer.ButtonText = "  Imprimer"
        Me.BT_Imprimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Imprimer.DisabledColor = System.Drawing.Color.Gray
        Me.BT_Imprimer.Enabled = False
        Me.BT_Imprimer.Iconcolor = System.Drawing.Color.Transparent
        Me.BT_Imprimer.Iconimage = CType(resources.GetObject("BT_Imprimer.Iconimage"), System.Drawing.Image)
        Me.BT_Imprimer.Iconimage_right = Nothing
        Me.BT_Imprimer.Iconimage_right_Selected = Nothing
        Me.BT_Imprimer.Iconimage_Selected = Nothing
        Me.BT_Imprimer.IconMarginLeft = 0
        Me.BT_Imprimer.IconMarginRight = 0
        Me.BT_Imprimer.IconRightVisible = True
        Me.BT_Imprimer.IconRightZoom = 0.0R
        Me.BT_Imprimer.IconVisible = True
        Me.BT_Imprimer.IconZoom = 60.0R
        Me.BT_Imprimer.IsTab = False
        Me.BT_Imprimer.Location = New System.Drawing.Point(184, 168)
        Me.BT_Imprimer.Name = "BT_Imprimer"
        Me.BT_Imprimer.Normalcolor = System.Drawing.Color.DarkSlateGray
        Me.BT_Imprimer.OnHovercolor = System.Drawing.Color.DarkSlateGray
        Me.BT_Imprimer.OnHoverTextColor = System.Drawing.Color.White
        Me.BT_Imprimer.selected = False
        Me.BT_Imprimer.Size = New System.Drawing.Size(146, 36)
        Me.BT_Imprimer.TabIndex = 355
        Me.BT_Imprimer.Text = "  Imprimer"
        Me.BT_Imprimer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_Imprimer.Textcolor = System.Drawing.Color.White
        Me.BT_Imprimer.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BT_Supprimer
        '
        Me.BT_Supprimer.Activecolor = System.Drawing.Color.Gray
        Me.BT_Supprimer.BackColor = System.Drawing.Color.Firebrick
        Me.BT_Supprimer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BT_Supprimer.BorderRadius = 0
        Me.BT_Supprimer.ButtonText = "  Supprimer"
        Me.BT_Supprimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Supprimer.DisabledColor = System.Drawing.Color.Gray
        Me.BT_Supprimer.Enabled = False
        Me.BT_Supprimer.Iconcolor = System.Drawing.Color.Transparent
        Me.BT_Supprimer.Iconimage = CType(resources.GetObject("BT_Supprimer.Iconimage"), System.Drawing.Image)
        Me.BT_Supprimer.Iconimage_right = Nothing
        Me.BT_Supprimer.Iconimage_right_Selected = Nothing
        Me.BT_Supprimer.Iconimage_Selected = Nothing
        Me.BT_Supprimer.IconMarginLeft = 0
        Me.BT_Supprimer.IconMarginRight = 0
        Me.BT_Supprimer.IconRightVisible = True
        Me.BT_Supprimer.IconRightZoom = 0.0R
        Me.BT_Supprimer.IconVisible = True
        Me.BT_Supprimer.IconZoom = 60.0R
        Me.BT_Supprimer.IsTab = False
        Me.BT_Supprimer.Location = New System.Drawing.Point(11, 168)
        Me.BT_Supprimer.Name = "BT_Supprimer"
        Me.BT_Supprimer.Normalcolor = System.Drawing.Color.Firebrick
        Me.BT_Supprimer.OnHovercolor = System.Drawing.Color.Firebrick
        Me.BT_Supprimer.OnHoverTextColor = System.Drawing.Color.White
        Me.BT_Supprimer.selected = False
        Me.BT_Supprimer.Size = New System.Drawing.Size(146, 36)
        Me.BT_Supprimer.TabIndex = 354
        Me.BT_Supprimer.Text = "  Supprimer"
        Me.BT_Supprimer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_Supprimer.Textcolor = System.Drawing.Color.White
        Me.BT_Supprimer.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BT_Chercher
        '
        Me.BT_Chercher.Activecolor = System.Drawing.Color.Gray
        Me.BT_Chercher.BackColor = System.Drawing.Color.OrangeRed
        Me.BT_Chercher.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BT_Chercher.BorderRadius = 0
        Me.BT_Chercher.ButtonText = "  Chercher"
        Me.BT_Chercher.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Chercher.DisabledColor = System.Drawing.Color.Gray
        Me.BT_Chercher.Iconcolor = System.Drawing.Color.Transparent
        Me.BT_Chercher.Iconimage = CType(resources.GetObject("BT_Chercher.Iconimage"), System.Drawing.Image)
        Me.BT_Chercher.Iconimage_right = Nothing
        Me.BT_Chercher.Iconimage_right_Selected = Nothing
        Me.BT_Chercher.Iconimage_Selected = Nothing
        Me.BT_Chercher.IconMarginLeft = 0
        Me.BT_Chercher.IconMarginRight = 0
        Me.BT_Chercher.IconRightVisible = True
        Me.BT_Chercher.IconRightZoom = 0.0R
        Me.BT_Chercher.IconVisible = True
        Me.BT_Chercher.IconZoom = 60.0R
        Me.BT_Chercher.IsTab = False
        Me.BT_Chercher.Location = New System.Drawing.Point(11, 44)
        Me.BT_Chercher.Name = "BT_Chercher"
        Me.BT_Chercher.Normalcolor = System.Drawing.Color.OrangeRed
        Me.BT_Chercher.OnHovercolor = System.Drawing.Color.OrangeRed
        Me.BT_Chercher.OnHoverTextColor = System.Drawing.Color.White
        Me.BT_Chercher.selected = False
        Me.BT_Chercher.Size = New System.Drawing.Size(146, 36)
        Me.BT_Chercher.TabIndex = 353
        Me.BT_Chercher.Text = "  Chercher"
        Me.BT_Chercher.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_Chercher.Textcolor = System.Drawing.Color.White
        Me.BT_Chercher.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BT_Enregistrer
        '
        Me.BT_Enregistrer.Activecolor = System.Drawing.Color.Gray
        Me.BT_Enregistrer.BackColor = System.Drawing.Color.DeepPink
        Me.BT_Enregistrer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BT_Enregistrer.BorderRadius = 0
        Me.BT_Enregistrer.ButtonText = "  Enregistrer"
        Me.BT_Enregistrer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Enregistrer.DisabledColor = System.Drawing.Color.Gray
        Me.BT_Enregistrer.Enabled = False
        Me.BT_Enregistrer.Iconcolor = System.Drawing.Color.Transparent
        Me.BT_Enregistrer.Iconimage = CType(resources.GetObject("BT_Enregistrer.Iconimage"), System.Drawing.Image)
        Me.BT_Enregistrer.Iconimage_right = Nothing
        Me.BT_Enregistrer.Iconimage_right_Selected = Nothing
        Me.BT_Enregistrer.Iconimage_Selected = Nothing
        Me.BT_Enregistrer.IconMarginLeft = 0
        Me.BT_Enregistrer.IconMarginRight = 0
        Me.BT_Enregistrer.IconRightVisible = True
        Me.BT_Enregistrer.IconRightZoom = 0.0R
        Me.BT_Enregistrer.IconVisible = True
        Me.BT_Enregistrer.IconZoom = 60.0R
        Me.BT_Enregistrer.IsTab = False
        Me.BT_Enregistrer.Location = New System.Drawing.Point(184, 104)
        Me.BT_Enregistrer.Name = "BT_Enregistrer"
        Me.BT_Enregistrer.Normalcolor = System.Drawing.Color.DeepPink
        Me.BT_Enregistrer.OnHovercolor = System.Drawing.Color.DeepPink
        Me.BT_Enregistrer.OnHoverTextColor = System.Drawing.Color.White
        Me.BT_Enregistrer.selected = False
        Me.BT_Enregistrer.Size = New System.Drawing.Size(146, 36)
        Me.BT_Enregistrer.TabIndex = 352
        Me.BT_Enregistrer.Text = "  Enregistrer"
        Me.BT_Enregistrer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_Enregistrer.Textcolor = System.Drawing.Color.White
        Me.BT_Enregistrer.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BT_Modifier
        '
        Me.BT_Modifier.Activecolor = System.Drawing.Color.Gray
        Me.BT_Modifier.BackColor = System.Drawing.Color.DarkTurquoise
        Me.BT_Modifier.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BT_Modifier.BorderRadius = 0
        Me.BT_Modifier.ButtonText = "  Modifier"
        Me.BT_Modifier.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Modifier.DisabledColor = System.Drawing.Color.Gray
        Me.BT_Modifier.Enabled = False
        Me.BT_Modifier.Iconcolor = System.Drawing.Color.Transparent
        Me.BT_Modifier.Iconimage = CType(resources.GetObject("BT_Modifier.Iconimage"), System.Drawing.Image)
        Me.BT_Modifier.Iconimage_right = Nothing
        Me.BT_Modifier.Iconimage_right_Selected = Nothing
        Me.BT_Modifier.Iconimage_Selected = Nothing
        Me.BT_Modifier.IconMarginLeft = 0
        Me.BT_Modifier.IconMarginRight = 0
        Me.BT_Modifier.IconRightVisible = True
        Me.BT_Modifier.IconRightZoom = 0.0R
        Me.BT_Modifier.IconVisible = True
        Me.BT_Modifier.IconZoom = 60.0R
        Me.BT_Modifier.IsTab = False
        Me.BT_Modifier.Location = New System.Drawing.Point(11, 104)
        Me.BT_Modifier.Name = "BT_Modifier"
        Me.BT_Modifier.Normalcolor = System.Drawing.Color.DarkTurquoise
        Me.BT_Modifier.OnHovercolor = System.Drawing.Color.DarkTurquoise
        Me.BT_Modifier.OnHoverTextColor = System.Drawing.Color.White
        Me.BT_Modifier.selected = False
        Me.BT_Modifier.Size = New System.Drawing.Size(146, 36)
        Me.BT_Modifier.TabIndex = 351
        Me.BT_Modifier.Text = "  Modifier"
        Me.BT_Modifier.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_Modifier.Textcolor = System.Drawing.Color.White
        Me.BT_Modifier.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BT_Ajouter
        '
        Me.BT_Ajouter.Activecolor = System.Drawing.Color.Gray
        Me.BT_Ajouter.BackColor = System.Drawing.Color.ForestGreen
        Me.BT_Ajouter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BT_Ajouter.BorderRadius = 0
        Me.BT_Ajouter.ButtonText = "  Ajouter"
        Me.BT_Ajouter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Ajouter.DisabledColor = System.Drawing.Color.Gray
        Me.BT_Ajouter.Enabled = False
        Me.BT_Ajouter.Iconcolor = System.Drawing.Color.Transparent
        Me.BT_Ajouter.Iconimage = CType(resources.GetObject("BT_Ajouter.Iconimage"), System.Drawing.Image)
        Me.BT_Ajouter.Iconimage_right = Nothing
        Me.BT_Ajouter.Iconimage_right_Selected = Nothing
        Me.BT_Ajouter.Iconimage_Selected = Nothing
        Me.BT_Ajouter.IconMarginLeft = 0
        Me.BT_Ajouter.IconMarginRight = 0
        Me.BT_Ajouter.IconRightVisible = True
        Me.BT_Ajouter.IconRightZoom = 0.0R
        Me.BT_Ajouter.IconVisible = True
        Me.BT_Ajouter.IconZoom = 60.0R
        Me.BT_Ajouter.IsTab = False
        Me.BT_Ajouter.Location = New System.Drawing.Point(184, 40)
        Me.BT_Ajouter.Name = "BT_Ajouter"
        Me.BT_Ajouter.Normalcolor = System.Drawing.Color.ForestGreen
        Me.BT_Ajouter.OnHovercolor = System.Drawing.Color.ForestGreen
        Me.BT_Ajouter.OnHoverTextColor = System.Drawing.Color.White
        Me.BT_Ajouter.selected = False
        Me.BT_Ajouter.Size = New System.Drawing.Size(146, 36)
        Me.BT_Ajouter.TabIndex = 350
        Me.BT_Ajouter.Text = "  Ajouter"
        Me.BT_Ajouter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_Ajouter.Textcolor = System.Drawing.Color.White
        Me.BT_Ajouter.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BunifuCustomLabel9
        '
        Me.BunifuCustomLabel9.AutoSize = True
        Me.BunifuCustomLabel9.BackColor = System.Drawing.Color.SteelBlue
        Me.BunifuCustomLabel9.Font = New System.Drawing.Font("Kozuka Gothic Pro L", 9.0!)
        Me.BunifuCustomLabel9.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel9.Location = New System.Drawing.Point(20, 52)
        Me.BunifuCustomLabel9.Name = "BunifuCustomLabel9"
        Me.BunifuCustomLabel9.Size = New System.Drawing.Size(93, 16)
        Me.BunifuCustomLabel9.TabIndex = 326
        Me.BunifuCustomLabel9.Text = "Jours de congé :"
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.DateTimePicker2)
        Me.GroupControl5.Controls.Add(Me.DateTimePicker1)
        Me.GroupControl5.Controls.Add(Me.TB_type_contrat)
        Me.GroupControl5.Controls.Add(Me.BunifuCustomLabel4)
        Me.GroupControl5.Controls.Add(Me.BunifuCustomLabel5)
        Me.GroupControl5.Controls.Add(Me.BunifuCustomLabel6)
        Me.GroupControl5.Location = New System.Drawing.Point(13, 470)
        Me.GroupControl5.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(444, 164)
        Me.GroupControl5.TabIndex = 75
        Me.GroupControl5.Text = "Détail des contrats"
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(231, 120)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(200, 21)
        Me.DateTimePicker2.TabIndex = 332
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(231, 81)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 21)
        Me.DateTimePicker1.TabIndex = 331
        '
        'TB_type_contrat
        '
        Me.TB_type_contrat.BackColor = System.Drawing.Color.LightGray
        Me.TB_type_contrat.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_type_contrat.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.TB_type_contrat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TB_type_contrat.HintForeColor = System.Drawing.Color.Empty
        Me.TB_type_contrat.HintText = ""
        Me.TB_type_contrat.isPassword = False
        Me.TB_type_contrat.LineFocusedColor = System.Drawing.Color.White
        Me.TB_type_contrat.LineIdleColor = System.Drawing.Color.SteelBlue
        Me.TB_type_contrat.LineMouseHoverColor = System.Drawing.Color.White
        Me.TB_type_contrat.LineThickness = 3
        Me.TB_type_contrat.Location = New System.Drawing.Point(231, 45)
        Me.TB_type_contrat.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_type_contrat.Name = "TB_type_contrat"
        Me.TB_type_contrat.Size = New System.Drawing.Size(200, 23)
        Me.TB_type_contrat.TabIndex = 336
        Me.TB_type_contrat.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'BunifuCustomLabel4
        '
        Me.BunifuCustomLabel4.AutoSize = True
        Me.BunifuCustomLabel4.BackColor = System.Drawing.Color.SteelBlue
        Me.BunifuCustomLabel4.Font = New System.Drawing.Font("Kozuka Gothic Pro L", 9.0!)
        Me.BunifuCustomLabel4.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel4.Location = New System.Drawing.Point(13, 125)
        Me.BunifuCustomLabel4.Name = "BunifuCustomLabel4"
        Me.BunifuCustomLabel4.Size = New System.Drawing.Size(96, 16)
        Me.BunifuCustomLabel4.TabIndex = 335
        Me.BunifuCustomLabel4.Text = "Date fin contrat :"
        '
        'BunifuCustomLabel5
        '
        Me.BunifuCustomLabel5.AutoSize = True
        Me.BunifuCustomLabel5.BackColor = System.Drawing.Color.SteelBlue
        Me.BunifuCustomLabel5.Font = New System.Drawing.Font("Kozuka Gothic Pro L", 9.0!)
        Me.BunifuCustomLabel5.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel5.Location = New System.Drawing.Point(14, 90)
        Me.BunifuCustomLabel5.Name = "BunifuCustomLabel5"
        Me.BunifuCustomLabel5.Size = New System.Drawing.Size(113, 16)
        Me.BunifuCustomLabel5.TabIndex = 334
        Me.BunifuCustomLabel5.Text = "Date début contrat :"
        '
        'BunifuCustomLabel6
        '
        Me.BunifuCustomLabel6.AutoSize = True
        Me.BunifuCustomLabel6.BackColor = System.Drawing.Color.SteelBlue
        Me.BunifuCustomLabel6.Font = New System.Drawing.Font("Kozuka Gothic Pro L", 9.0!)
        Me.BunifuCustomLabel6.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel6.Location = New System.Drawing.Point(13, 52)
        Me.BunifuCustomLabel6.Name = "BunifuCustomLabel6"
        Me.BunifuCustomLabel6.Size = New System.Drawing.Size(95, 16)
        Me.BunifuCustomLabel6.TabIndex = 333
        Me.BunifuCustomLabel6.Text = "Type de contrat :"
        '
        'GroupControl6
        '
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.TB_conge)
        Me.GroupControl6.Controls.Add(Me.TB_depart)
        Me.GroupControl6.Controls.Add(Me.BunifuCustomLabel8)
        Me.GroupControl6.Controls.Add(Me.BunifuCustomLabel9)
        Me.GroupControl6.Location = New System.Drawing.Point(463, 470)
        Me.GroupControl6.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(340, 164)
        Me.GroupControl6.TabIndex = 76
        Me.GroupControl6.Text = "Fonction"
        '
        'TB_conge
        '
        Me.TB_conge.BackColor = System.Drawing.Color.LightGray
        Me.TB_conge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_conge.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.TB_conge.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TB_conge.HintForeColor = System.Drawing.Color.Empty
        Me.TB_conge.HintText = ""
        Me.TB_conge.isPassword = False
        Me.TB_conge.LineFocusedColor = System.Drawing.Color.White
        Me.TB_conge.LineIdleColor = System.Drawing.Color.SteelBlue
        Me.TB_conge.LineMouseHoverColor = System.Drawing.Color.White
        Me.TB_conge.LineThickness = 3
        Me.TB_conge.Location = New System.Drawing.Point(128, 43)
        Me.TB_conge.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_conge.Name = "TB_conge"
        Me.TB_conge.Size = New System.Drawing.Size(181, 23)
        Me.TB_conge.TabIndex = 329
        Me.TB_conge.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'TB_depart
        '
        Me.TB_depart.BackColor = System.Drawing.Color.LightGray
        Me.TB_depart.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_depart.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.TB_depart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TB_depart.HintForeColor = System.Drawing.Color.Empty
        Me.TB_depart.HintText = ""
        Me.TB_depart.isPassword = False
        Me.TB_depart.LineFocusedColor = System.Drawing.Color.White
        Me.TB_depart.LineIdleColor = System.Drawing.Color.SteelBlue
        Me.TB_depart.LineMouseHoverColor = System.Drawing.Color.White
        Me.TB_depart.LineThickness = 3
        Me.TB_depart.Location = New System.Drawing.Point(128, 81)
        Me.TB_depart.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_depart.Name = "TB_depart"
        Me.TB_depart.Size = New System.Drawing.Size(181, 23)
        Me.TB_depart.TabIndex = 328
        Me.TB_depart.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'BunifuCustomLabel8
        '
        Me.BunifuCustomLabel8.AutoSize = True
        Me.BunifuCustomLabel8.BackColor = System.Drawing.Color.SteelBlue
        Me.BunifuCustomLabel8.Font = New System.Drawing.Font("Kozuka Gothic Pro L", 9.0!)
        Me.BunifuCustomLabel8.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel8.Location = New System.Drawing.Point(20, 90)
        Me.BunifuCustomLabel8.Name = "BunifuCustomLabel8"
        Me.BunifuCustomLabel8.Size = New System.Drawing.Size(83, 16)
        Me.BunifuCustomLabel8.TabIndex = 327
        Me.BunifuCustomLabel8.Text = "Département :"
        '
        'TB_prenom
        '
        Me.TB_prenom.BackColor = System.Drawing.Color.LightGray
        Me.TB_prenom.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_prenom.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.TB_prenom.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TB_prenom.HintForeColor = System.Drawing.Color.Empty
        Me.TB_prenom.HintText = ""
        Me.TB_prenom.isPassword = False
        Me.TB_prenom.LineFocusedColor = System.Drawing.Color.White
        Me.TB_prenom.LineIdleColor = System.Drawing.Color.SteelBlue
        Me.TB_prenom.LineMouseHoverColor = System.Drawing.Color.White
        Me.TB_prenom.LineThickness = 3
        Me.TB_prenom.Location = New System.Drawing.Point(231, 117)
        Me.TB_prenom.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_prenom.Name = "TB_prenom"
        Me.TB_prenom.Size = New System.Drawing.Size(200, 23)
        Me.TB_prenom.TabIndex = 79
        Me.TB_prenom.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'PopupMenu1
        '
        Me.PopupMenu1.Name = "PopupMenu1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.SteelBlue
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(30, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 17)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "ID Employé"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.SteelBlue
        Me.Label3.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(36, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 17)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "ID Employé"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(377, 33)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "( ID = 11 )"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.Label2)
        Me.GroupControl2.Controls.Add(Me.TB_ID)
        Me.GroupControl2.Location = New System.Drawing.Point(463, 118)
        Me.GroupControl2.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(340, 89)
        Me.GroupControl2.TabIndex = 72
        Me.GroupControl2.Text = "Employé"
        '
        'TB_ID
        '
        Me.TB_ID.BackColor = System.Drawing.Color.White
        Me.TB_ID.ForeColor = System.Drawing.Color.SteelBlue
        Me.TB_ID.Lines = New String() {"Chercher"}
        Me.TB_ID.Location = New System.Drawing.Point(150, 41)
        Me.TB_ID.MaxLength = 32767
        Me.TB_ID.Name = "TB_ID"
        Me.TB_ID.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_ID.PromptText = "Chercher"
        Me.TB_ID.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TB_ID.SelectedText = ""
        Me.TB_ID.Size = New System.Drawing.Size(178, 23)
        Me.TB_ID.TabIndex = 58
        Me.TB_ID.Text = "Chercher"
        Me.TB_ID.UseCustomBackColor = True
        Me.TB_ID.UseCustomForeColor = True
        Me.TB_ID.UseSelectable = True
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.EMP_Menu)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Controls.Add(Me.Label4)
        Me.GroupControl1.Location = New System.Drawing.Point(13, 118)
        Me.GroupControl1.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(444, 89)
        Me.GroupControl1.TabIndex = 71
        Me.GroupControl1.Text = "Employé"
        '
        'EMP_Menu
        '
        Me.EMP_Menu.FontSize = MetroFramework.MetroComboBoxSize.Small
        Me.EMP_Menu.FormattingEnabled = True
        Me.EMP_Menu.ItemHeight = 19
        Me.EMP_Menu.Location = New System.Drawing.Point(186, 48)
        Me.EMP_Menu.Name = "EMP_Menu"
        Me.EMP_Menu.PromptText = "Selectionner"
        Me.EMP_Menu.Size = New System.Drawing.Size(245, 25)
        Me.EMP_Menu.Style = MetroFramework.MetroColorStyle.Blue
        Me.EMP_Menu.TabIndex = 66
        Me.EMP_Menu.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.EMP_Menu.UseCustomBackColor = True
        Me.EMP_Menu.UseCustomForeColor = True
        Me.EMP_Menu.UseSelectable = True
        Me.EMP_Menu.UseStyleColors = True
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(12, 72)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(445, 23)
        Me.SeparatorControl1.TabIndex = 70
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Kozuka Gothic Pro R", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label1.Location = New System.Drawing.Point(20, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(351, 54)
        Me.Label1.TabIndex = 69
        Me.Label1.Text = "FICHE PERSONNEL"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.SteelBlue
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.PB_Photo)
        Me.GroupControl3.Controls.Add(Me.DateTimePicker3)
        Me.GroupControl3.Controls.Add(Me.BunifuCustomLabel3)
        Me.GroupControl3.Controls.Add(Me.BunifuCustomLabel2)
        Me.GroupControl3.Controls.Add(Me.BunifuCustomLabel1)
        Me.GroupControl3.Controls.Add(Me.F)
        Me.GroupControl3.Controls.Add(Me.H)
        Me.GroupControl3.Controls.Add(Me.BT_Photo)
        Me.GroupControl3.Controls.Add(Me.TB_prenom)
        Me.GroupControl3.Controls.Add(Me.TB_nom)
        Me.GroupControl3.Location = New System.Drawing.Point(13, 220)
        Me.GroupControl3.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(444, 239)
        Me.GroupControl3.TabIndex = 73
        Me.GroupControl3.Text = "Etat civil de l'employé"
        '
        'PB_Photo
        '
        Me.PB_Photo.BackgroundImage = My.Resources.Resources.Couple_Man_Woman_96
        Me.PB_Photo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PB_Photo.Location = New System.Drawing.Point(5, 32)
        Me.PB_Photo.Name = "PB_Photo"
        Me.PB_Photo.Size = New System.Drawing.Size(156, 161)
        Me.PB_Photo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PB_Photo.TabIndex = 89
        Me.PB_Photo.TabStop = False
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.Location = New System.Drawing.Point(231, 164)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(200, 21)
        Me.DateTimePicker3.TabIndex = 88
        '
        'BunifuCustomLabel3
        '
        Me.BunifuCustomLabel3.AutoSize = True
        Me.BunifuCustomLabel3.BackColor = System.Drawing.Color.SteelBlue
        Me.BunifuCustomLabel3.Font = New System.Drawing.Font("Kozuka Gothic Pro L", 9.0!)
        Me.BunifuCustomLabel3.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel3.Location = New System.Drawing.Point(167, 168)
        Me.BunifuCustomLabel3.Name = "BunifuCustomLabel3"
        Me.BunifuCustomLabel3.Size = New System.Drawing.Size(56, 16)
        Me.BunifuCustomLabel3.TabIndex = 86
        Me.BunifuCustomLabel3.Text = "Né (e) le :"
        '
        'BunifuCustomLabel2
        '
        Me.BunifuCustomLabel2.AutoSize = True
        Me.BunifuCustomLabel2.BackColor = System.Drawing.Color.SteelBlue
        Me.BunifuCustomLabel2.Font = New System.Drawing.Font("Kozuka Gothic Pro L", 9.0!)
        Me.BunifuCustomLabel2.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel2.Location = New System.Drawing.Point(168, 124)
        Me.BunifuCustomLabel2.Name = "BunifuCustomLabel2"
        Me.BunifuCustomLabel2.Size = New System.Drawing.Size(55, 16)
        Me.BunifuCustomLabel2.TabIndex = 85
        Me.BunifuCustomLabel2.Text = "Prénom :"
        '
        'BunifuCustomLabel1
        '
        Me.BunifuCustomLabel1.AutoSize = True
        Me.BunifuCustomLabel1.BackColor = System.Drawing.Color.SteelBlue
        Me.BunifuCustomLabel1.Font = New System.Drawing.Font("Kozuka Gothic Pro L", 9.0!)
        Me.BunifuCustomLabel1.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel1.Location = New System.Drawing.Point(169, 85)
        Me.BunifuCustomLabel1.Name = "BunifuCustomLabel1"
        Me.BunifuCustomLabel1.Size = New System.Drawing.Size(39, 16)
        Me.BunifuCustomLabel1.TabIndex = 84
        Me.BunifuCustomLabel1.Text = "Nom :"
        '
        'F
        '
        Me.F.AutoSize = True
        Me.F.BackColor = System.Drawing.Color.LightGray
        Me.F.DisplayFocus = True
        Me.F.ForeColor = System.Drawing.Color.SteelBlue
        Me.F.Location = New System.Drawing.Point(343, 57)
        Me.F.Name = "F"
        Me.F.Size = New System.Drawing.Size(63, 15)
        Me.F.Style = MetroFramework.MetroColorStyle.Blue
        Me.F.TabIndex = 83
        Me.F.Text = "Femme"
        Me.F.UseCustomBackColor = True
        Me.F.UseCustomForeColor = True
        Me.F.UseSelectable = True
        '
        'H
        '
        Me.H.AutoSize = True
        Me.H.BackColor = System.Drawing.Color.LightGray
        Me.H.DisplayFocus = True
        Me.H.ForeColor = System.Drawing.Color.SteelBlue
        Me.H.Location = New System.Drawing.Point(270, 57)
        Me.H.Name = "H"
        Me.H.Size = New System.Drawing.Size(67, 15)
        Me.H.Style = MetroFramework.MetroColorStyle.Blue
        Me.H.TabIndex = 82
        Me.H.Text = "Homme"
        Me.H.UseCustomBackColor = True
        Me.H.UseCustomForeColor = True
        Me.H.UseSelectable = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'F_GE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(816, 661)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.SeparatorControl1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupControl3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "F_GE"
        Me.Text = "F_GE"
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.PB_Photo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BT_Photo As ns1.BunifuThinButton2
    Friend WithEvents TB_nom As ns1.BunifuMaterialTextbox
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BunifuSeparator12 As ns1.BunifuSeparator
    Friend WithEvents BunifuSeparator11 As ns1.BunifuSeparator
    Friend WithEvents BunifuSeparator10 As ns1.BunifuSeparator
    Friend WithEvents BunifuSeparator9 As ns1.BunifuSeparator
    Friend WithEvents BunifuSeparator8 As ns1.BunifuSeparator
    Friend WithEvents BunifuSeparator7 As ns1.BunifuSeparator
    Friend WithEvents BunifuSeparator6 As ns1.BunifuSeparator
    Friend WithEvents BT_Imprimer As ns1.BunifuFlatButton
    Friend WithEvents BT_Supprimer As ns1.BunifuFlatButton
    Friend WithEvents BT_Chercher As ns1.BunifuFlatButton
    Friend WithEvents BT_Enregistrer As ns1.BunifuFlatButton
    Friend WithEvents BT_Modifier As ns1.BunifuFlatButton
    Friend WithEvents BT_Ajouter As ns1.BunifuFlatButton
    Friend WithEvents BunifuCustomLabel9 As ns1.BunifuCustomLabel
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TB_type_contrat As ns1.BunifuMaterialTextbox
    Friend WithEvents BunifuCustomLabel4 As ns1.BunifuCustomLabel
    Friend WithEvents BunifuCustomLabel5 As ns1.BunifuCustomLabel
    Friend WithEvents BunifuCustomLabel6 As ns1.BunifuCustomLabel
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TB_conge As ns1.BunifuMaterialTextbox
    Friend WithEvents TB_depart As ns1.BunifuMaterialTextbox
    Friend WithEvents BunifuCustomLabel8 As ns1.BunifuCustomLabel
    Friend WithEvents TB_prenom As ns1.BunifuMaterialTextbox
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TB_ID As MetroFramework.Controls.MetroTextBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents EMP_Menu As MetroFramework.Controls.MetroComboBox
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PB_Photo As System.Windows.Forms.PictureBox
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents BunifuCustomLabel3 As ns1.BunifuCustomLabel
    Friend WithEvents BunifuCustomLabel2 As ns1.BunifuCustomLabel
    Friend WithEvents BunifuCustomLabel1 As ns1.BunifuCustomLabel
    Friend WithEvents F As MetroFramework.Controls.MetroRadioButton
    Friend WithEvents H As MetroFramework.Controls.MetroRadioButton
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
End Class
