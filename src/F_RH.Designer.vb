<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_RH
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
        Me.BunifuSeparator3 = New ns1.BunifuSeparator()
        Me.BunifuSeparator12 = New ns1.BunifuSeparator()
        Me.BunifuSeparator2 = New ns1.BunifuSeparator()
        Me.BunifuSeparator10 = New ns1.BunifuSeparator()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.BT_annuler = New ns1.BunifuFlatButton()
        Me.BT_Enregister = New ns1.BunifuFlatButton()
        Me.BT_Charger = New ns1.BunifuFlatButton()
        Me.BT_export = New ns1.BunifuFlatButton()
        Me.BT_imprimer = New ns1.BunifuFlatButton()
        Me.BT_AFFICHER = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.CBOX_DEP = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.BT_Chercher = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TB_ID = New MetroFramework.Controls.MetroTextBox()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DG_EMP = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.DG_EMP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BunifuSeparator3
        '
        Me.BunifuSeparator3.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator3.ForeColor = System.Drawing.Color.SteelBlue
        Me.BunifuSeparator3.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BunifuSeparator3.LineThickness = 2
        Me.BunifuSeparator3.Location = New System.Drawing.Point(14, 24)
        Me.BunifuSeparator3.Margin = New System.Windows.Forms.Padding(6)
        Me.BunifuSeparator3.Name = "BunifuSeparator3"
        Me.BunifuSeparator3.Size = New System.Drawing.Size(329, 10)
        Me.BunifuSeparator3.TabIndex = 364
        Me.BunifuSeparator3.Transparency = 255
        Me.BunifuSeparator3.Vertical = False
        '
        'BunifuSeparator12
        '
        Me.BunifuSeparator12.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator12.ForeColor = System.Drawing.Color.SteelBlue
        Me.BunifuSeparator12.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BunifuSeparator12.LineThickness = 2
        Me.BunifuSeparator12.Location = New System.Drawing.Point(169, 27)
        Me.BunifuSeparator12.Margin = New System.Windows.Forms.Padding(6)
        Me.BunifuSeparator12.Name = "BunifuSeparator12"
        Me.BunifuSeparator12.Size = New System.Drawing.Size(10, 113)
        Me.BunifuSeparator12.TabIndex = 363
        Me.BunifuSeparator12.Transparency = 255
        Me.BunifuSeparator12.Vertical = True
        '
        'BunifuSeparator2
        '
        Me.BunifuSeparator2.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator2.ForeColor = System.Drawing.Color.SteelBlue
        Me.BunifuSeparator2.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BunifuSeparator2.LineThickness = 2
        Me.BunifuSeparator2.Location = New System.Drawing.Point(15, 138)
        Me.BunifuSeparator2.Margin = New System.Windows.Forms.Padding(6)
        Me.BunifuSeparator2.Name = "BunifuSeparator2"
        Me.BunifuSeparator2.Size = New System.Drawing.Size(329, 10)
        Me.BunifuSeparator2.TabIndex = 362
        Me.BunifuSeparator2.Transparency = 255
        Me.BunifuSeparator2.Vertical = False
        '
        'BunifuSeparator10
        '
        Me.BunifuSeparator10.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator10.ForeColor = System.Drawing.Color.SteelBlue
        Me.BunifuSeparator10.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BunifuSeparator10.LineThickness = 2
        Me.BunifuSeparator10.Location = New System.Drawing.Point(15, 82)
        Me.BunifuSeparator10.Margin = New System.Windows.Forms.Padding(6)
        Me.BunifuSeparator10.Name = "BunifuSeparator10"
        Me.BunifuSeparator10.Size = New System.Drawing.Size(329, 10)
        Me.BunifuSeparator10.TabIndex = 361
        Me.BunifuSeparator10.Transparency = 255
        Me.BunifuSeparator10.Vertical = False
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.BunifuSeparator3)
        Me.GroupControl3.Controls.Add(Me.BunifuSeparator12)
        Me.GroupControl3.Controls.Add(Me.BunifuSeparator2)
        Me.GroupControl3.Controls.Add(Me.BunifuSeparator10)
        Me.GroupControl3.Controls.Add(Me.BT_annuler)
        Me.GroupControl3.Controls.Add(Me.BT_Enregister)
        Me.GroupControl3.Controls.Add(Me.BT_Charger)
        Me.GroupControl3.Controls.Add(Me.BT_export)
        Me.GroupControl3.Controls.Add(Me.BT_imprimer)
        Me.GroupControl3.Location = New System.Drawing.Point(449, 81)
        Me.GroupControl3.LookAndFeel.SkinMaskColor = System.Drawing.Color.LightBlue
        Me.GroupControl3.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(352, 191)
        Me.GroupControl3.TabIndex = 360
        '
        'BT_annuler
        '
        Me.BT_annuler.Activecolor = System.Drawing.Color.Gray
        Me.BT_annuler.BackColor = System.Drawing.Color.Crimson
        Me.BT_annuler.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BT_annuler.BorderRadius = 0
        Me.BT_annuler.ButtonText = "  Annuler"
        Me.BT_annuler.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_annuler.DisabledColor = System.Drawing.Color.Gray
        Me.BT_annuler.Iconcolor = System.Drawing.Color.Transparent
        Me.BT_annuler.Iconimage = My.Resources.Resources.Cancel_26
        Me.BT_annuler.Iconimage_right = Nothing
        Me.BT_annuler.Iconimage_right_Selected = Nothing
        Me.BT_annuler.Iconimage_Selected = Nothing
        Me.BT_annuler.IconMarginLeft = 0
        Me.BT_annuler.IconMarginRight = 0
        Me.BT_annuler.IconRightVisible = True
        Me.BT_annuler.IconRightZoom = 0R
        Me.BT_annuler.IconVisible = True
        Me.BT_annuler.IconZoom = 50.0R
        Me.BT_annuler.IsTab = False
        Me.BT_annuler.Location = New System.Drawing.Point(100, 149)
        Me.BT_annuler.Name = "BT_annuler"
        Me.BT_annuler.Normalcolor = System.Drawing.Color.Crimson
        Me.BT_annuler.OnHovercolor = System.Drawing.Color.Crimson
        Me.BT_annuler.OnHoverTextColor = System.Drawing.Color.White
        Me.BT_annuler.selected = False
        Me.BT_annuler.Size = New System.Drawing.Size(148, 40)
        Me.BT_annuler.TabIndex = 348
        Me.BT_annuler.Text = "  Annuler"
        Me.BT_annuler.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_annuler.Textcolor = System.Drawing.Color.White
        Me.BT_annuler.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BT_Enregister
        '
        Me.BT_Enregister.Activecolor = System.Drawing.Color.Gray
        Me.BT_Enregister.BackColor = System.Drawing.Color.Navy
        Me.BT_Enregister.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BT_Enregister.BorderRadius = 0
        Me.BT_Enregister.ButtonText = "  Enregister"
        Me.BT_Enregister.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Enregister.DisabledColor = System.Drawing.Color.Gray
        Me.BT_Enregister.Iconcolor = System.Drawing.Color.Transparent
        Me.BT_Enregister.Iconimage = My.Resources.Resources.Save_as_26
        Me.BT_Enregister.Iconimage_right = Nothing
        Me.BT_Enregister.Iconimage_right_Selected = Nothing
        Me.BT_Enregister.Iconimage_Selected = Nothing
        Me.BT_Enregister.IconMarginLeft = 0
        Me.BT_Enregister.IconMarginRight = 0
        Me.BT_Enregister.IconRightVisible = True
        Me.BT_Enregister.IconRightZoom = 0R
        Me.BT_Enregister.IconVisible = True
        Me.BT_Enregister.IconZoom = 50.0R
        Me.BT_Enregister.IsTab = False
        Me.BT_Enregister.Location = New System.Drawing.Point(188, 38)
        Me.BT_Enregister.Name = "BT_Enregister"
        Me.BT_Enregister.Normalcolor = System.Drawing.Color.Navy
        Me.BT_Enregister.OnHovercolor = System.Drawing.Color.Navy
        Me.BT_Enregister.OnHoverTextColor = System.Drawing.Color.White
        Me.BT_Enregister.selected = False
        Me.BT_Enregister.Size = New System.Drawing.Size(148, 40)
        Me.BT_Enregister.TabIndex = 352
        Me.BT_Enregister.Text = "  Enregister"
        Me.BT_Enregister.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_Enregister.Textcolor = System.Drawing.Color.White
        Me.BT_Enregister.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BT_Charger
        '
        Me.BT_Charger.Activecolor = System.Drawing.Color.Gray
        Me.BT_Charger.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.BT_Charger.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BT_Charger.BorderRadius = 0
        Me.BT_Charger.ButtonText = "  Charger "
        Me.BT_Charger.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Charger.DisabledColor = System.Drawing.Color.Gray
        Me.BT_Charger.Iconcolor = System.Drawing.Color.Transparent
        Me.BT_Charger.Iconimage = My.Resources.Resources.Refresh_Shield_Filled_50
        Me.BT_Charger.Iconimage_right = Nothing
        Me.BT_Charger.Iconimage_right_Selected = Nothing
        Me.BT_Charger.Iconimage_Selected = Nothing
        Me.BT_Charger.IconMarginLeft = 0
        Me.BT_Charger.IconMarginRight = 0
        Me.BT_Charger.IconRightVisible = True
        Me.BT_Charger.IconRightZoom = 0R
        Me.BT_Charger.IconVisible = True
        Me.BT_Charger.IconZoom = 50.0R
        Me.BT_Charger.IsTab = False
        Me.BT_Charger.Location = New System.Drawing.Point(12, 38)
        Me.BT_Charger.Name = "BT_Charger"
        Me.BT_Charger.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.BT_Charger.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.BT_Charger.OnHoverTextColor = System.Drawing.Color.White
        Me.BT_Charger.selected = False
        Me.BT_Charger.Size = New System.Drawing.Size(148, 40)
        Me.BT_Charger.TabIndex = 351
        Me.BT_Charger.Text = "  Charger "
        Me.BT_Charger.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_Charger.Textcolor = System.Drawing.Color.White
        Me.BT_Charger.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BT_export
        '
        Me.BT_export.Activecolor = System.Drawing.Color.Gray
        Me.BT_export.BackColor = System.Drawing.Color.Green
        Me.BT_export.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BT_export.BorderRadius = 0
        Me.BT_export.ButtonText = "  Export"
        Me.BT_export.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_export.DisabledColor = System.Drawing.Color.Gray
        Me.BT_export.Iconcolor = System.Drawing.Color.Transparent
        Me.BT_export.Iconimage = My.Resources.Resources.Microsoft_Excel_26
        Me.BT_export.Iconimage_right = Nothing
        Me.BT_export.Iconimage_right_Selected = Nothing
        Me.BT_export.Iconimage_Selected = Nothing
        Me.BT_export.IconMarginLeft = 0
        Me.BT_export.IconMarginRight = 0
        Me.BT_export.IconRightVisible = True
        Me.BT_export.IconRightZoom = 0R
        Me.BT_export.IconVisible = True
        Me.BT_export.IconZoom = 60.0R
        Me.BT_export.IsTab = False
        Me.BT_export.Location = New System.Drawing.Point(189, 95)
        Me.BT_export.Name = "BT_export"
        Me.BT_export.Normalcolor = System.Drawing.Color.Green
        Me.BT_export.OnHovercolor = System.Drawing.Color.Green
        Me.BT_export.OnHoverTextColor = System.Drawing.Color.White
        Me.BT_export.selected = False
        Me.BT_export.Size = New System.Drawing.Size(148, 40)
        Me.BT_export.TabIndex = 349
        Me.BT_export.Text = "  Export"
        Me.BT_export.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_export.Textcolor = System.Drawing.Color.White
        Me.BT_export.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BT_imprimer
        '
        Me.BT_imprimer.Activecolor = System.Drawing.Color.Gray
        Me.BT_imprimer.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BT_imprimer.BorderRadius = 0
        Me.BT_imprimer.ButtonText = "  Imprimer"
        Me.BT_imprimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_imprimer.DisabledColor = System.Drawing.Color.Gray
        Me.BT_imprimer.Iconcolor = System.Drawing.Color.Transparent
        Me.BT_imprimer.Iconimage = My.Resources.Resources.Print_26
        Me.BT_imprimer.Iconimage_right = Nothing
        Me.BT_imprimer.Iconimage_right_Selected = Nothing
        Me.BT_imprimer.Iconimage_Selected = Nothing
        Me.BT_imprimer.IconMarginLeft = 0
        Me.BT_imprimer.IconMarginRight = 0
        Me.BT_imprimer.IconRightVisible = True
        Me.BT_imprimer.IconRightZoom = 0R
        Me.BT_imprimer.IconVisible = True
        Me.BT_imprimer.IconZoom = 60.0R
        Me.BT_imprimer.IsTab = False
        Me.BT_imprimer.Location = New System.Drawing.Point(15, 95)
        Me.BT_imprimer.Name = "BT_imprimer"
        Me.BT_imprimer.Normalcolor = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer.OnHovercolor = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer.OnHoverTextColor = System.Drawing.Color.White
        Me.BT_imprimer.selected = False
        Me.BT_imprimer.Size = New System.Drawing.Size(148, 40)
        Me.BT_imprimer.TabIndex = 350
        Me.BT_imprimer.Text = "  Imprimer"
        Me.BT_imprimer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_imprimer.Textcolor = System.Drawing.Color.White
        Me.BT_imprimer.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BT_AFFICHER
        '
        Me.BT_AFFICHER.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Afficher", My.Resources.Resources.Refresh_Shield_Filled_50)})
        Me.BT_AFFICHER.ForeColor = System.Drawing.Color.Navy
        Me.BT_AFFICHER.Location = New System.Drawing.Point(344, 7)
        Me.BT_AFFICHER.Name = "BT_AFFICHER"
        Me.BT_AFFICHER.Size = New System.Drawing.Size(61, 81)
        Me.BT_AFFICHER.TabIndex = 355
        Me.BT_AFFICHER.Text = "WindowsUIButtonPanel2"
        '
        'CBOX_DEP
        '
        Me.CBOX_DEP.FormattingEnabled = True
        Me.CBOX_DEP.Items.AddRange(New Object() {"INFORMATIQUE", "MARKETING", "RH", "FINANCIER"})
        Me.CBOX_DEP.Location = New System.Drawing.Point(141, 42)
        Me.CBOX_DEP.Name = "CBOX_DEP"
        Me.CBOX_DEP.Size = New System.Drawing.Size(161, 21)
        Me.CBOX_DEP.TabIndex = 353
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Navy
        Me.Label10.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(34, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 17)
        Me.Label10.TabIndex = 353
        Me.Label10.Text = "ID Employé"
        '
        'BT_Chercher
        '
        Me.BT_Chercher.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Chercher", My.Resources.Resources.Search_26)})
        Me.BT_Chercher.ForeColor = System.Drawing.Color.Navy
        Me.BT_Chercher.Location = New System.Drawing.Point(344, 5)
        Me.BT_Chercher.Name = "BT_Chercher"
        Me.BT_Chercher.Size = New System.Drawing.Size(61, 80)
        Me.BT_Chercher.TabIndex = 80
        Me.BT_Chercher.Text = "WindowsUIButtonPanel1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Navy
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(34, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 17)
        Me.Label2.TabIndex = 354
        Me.Label2.Text = "Département"
        '
        'TB_ID
        '
        Me.TB_ID.BackColor = System.Drawing.Color.White
        Me.TB_ID.ForeColor = System.Drawing.Color.Navy
        Me.TB_ID.Lines = New String() {"Chercher"}
        Me.TB_ID.Location = New System.Drawing.Point(141, 42)
        Me.TB_ID.MaxLength = 32767
        Me.TB_ID.Name = "TB_ID"
        Me.TB_ID.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_ID.PromptText = "Chercher"
        Me.TB_ID.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TB_ID.SelectedText = ""
        Me.TB_ID.Size = New System.Drawing.Size(161, 23)
        Me.TB_ID.TabIndex = 352
        Me.TB_ID.Text = "Chercher"
        Me.TB_ID.UseCustomBackColor = True
        Me.TB_ID.UseCustomForeColor = True
        Me.TB_ID.UseSelectable = True
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.Label10)
        Me.GroupControl1.Controls.Add(Me.BT_Chercher)
        Me.GroupControl1.Controls.Add(Me.TB_ID)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 83)
        Me.GroupControl1.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(426, 90)
        Me.GroupControl1.TabIndex = 358
        Me.GroupControl1.Text = "Recherche par employé"
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(17, 55)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(489, 23)
        Me.SeparatorControl1.TabIndex = 361
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.Label2)
        Me.GroupControl2.Controls.Add(Me.BT_AFFICHER)
        Me.GroupControl2.Controls.Add(Me.CBOX_DEP)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 179)
        Me.GroupControl2.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(426, 93)
        Me.GroupControl2.TabIndex = 359
        Me.GroupControl2.Text = "Affichage par départment"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Kozuka Gothic Pro R", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(12, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(451, 54)
        Me.Label1.TabIndex = 356
        Me.Label1.Text = "FICHE DES PERSONNELS"
        '
        'DG_EMP
        '
        Me.DG_EMP.Location = New System.Drawing.Point(12, 279)
        Me.DG_EMP.LookAndFeel.SkinMaskColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG_EMP.LookAndFeel.SkinName = "Visual Studio 2013 Blue"
        Me.DG_EMP.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DG_EMP.MainView = Me.GridView1
        Me.DG_EMP.Name = "DG_EMP"
        Me.DG_EMP.Size = New System.Drawing.Size(789, 384)
        Me.DG_EMP.TabIndex = 363
        Me.DG_EMP.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Appearance.FixedLine.BackColor = System.Drawing.Color.DimGray
        Me.GridView1.Appearance.FixedLine.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.GridView1.Appearance.FixedLine.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.FixedLine.Options.UseBackColor = True
        Me.GridView1.Appearance.FixedLine.Options.UseFont = True
        Me.GridView1.Appearance.FixedLine.Options.UseForeColor = True
        Me.GridView1.Appearance.FocusedCell.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GridView1.Appearance.FocusedCell.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.GridView1.Appearance.FocusedCell.ForeColor = System.Drawing.Color.DimGray
        Me.GridView1.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedCell.Options.UseFont = True
        Me.GridView1.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView1.Appearance.FocusedRow.BackColor = System.Drawing.Color.DimGray
        Me.GridView1.Appearance.FocusedRow.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.GridView1.Appearance.FocusedRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.FocusedRow.Options.UseFont = True
        Me.GridView1.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.GroupPanel.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.GroupPanel.Options.UseFont = True
        Me.GridView1.Appearance.GroupPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HeaderPanel.BackColor = System.Drawing.Color.DimGray
        Me.GridView1.Appearance.HeaderPanel.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridView1.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseFont = True
        Me.GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.GridView1.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView1.Appearance.HideSelectionRow.Options.UseFont = True
        Me.GridView1.Appearance.HorzLine.BackColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.HorzLine.Options.UseBackColor = True
        Me.GridView1.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.GridView1.Appearance.Preview.Options.UseBackColor = True
        Me.GridView1.Appearance.RowSeparator.BackColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.RowSeparator.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.DimGray
        Me.GridView1.Appearance.SelectedRow.BorderColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.SelectedRow.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.GridView1.Appearance.SelectedRow.ForeColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.GridView1.Appearance.SelectedRow.Options.UseFont = True
        Me.GridView1.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView1.Appearance.VertLine.BackColor = System.Drawing.Color.Navy
        Me.GridView1.Appearance.VertLine.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.Navy
        Me.GridView1.AppearancePrint.HeaderPanel.ForeColor = System.Drawing.Color.White
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.GridView1.AppearancePrint.HeaderPanel.Options.UseForeColor = True
        Me.GridView1.GridControl = Me.DG_EMP
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'F_RH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(813, 678)
        Me.Controls.Add(Me.DG_EMP)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.SeparatorControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "F_RH"
        Me.Text = "F_RH"
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.DG_EMP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BunifuSeparator3 As ns1.BunifuSeparator
    Friend WithEvents BunifuSeparator12 As ns1.BunifuSeparator
    Friend WithEvents BunifuSeparator2 As ns1.BunifuSeparator
    Friend WithEvents BunifuSeparator10 As ns1.BunifuSeparator
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BT_annuler As ns1.BunifuFlatButton
    Friend WithEvents BT_Enregister As ns1.BunifuFlatButton
    Friend WithEvents BT_Charger As ns1.BunifuFlatButton
    Friend WithEvents BT_export As ns1.BunifuFlatButton
    Friend WithEvents BT_imprimer As ns1.BunifuFlatButton
    Friend WithEvents BT_AFFICHER As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents CBOX_DEP As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents BT_Chercher As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TB_ID As MetroFramework.Controls.MetroTextBox
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DG_EMP As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
End Class
