<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_POINTAGE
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_POINTAGE))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DG_FPOINT = New DevExpress.XtraGrid.GridControl()
        Me.DG_FPOINT_G = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.BT_annuler_FPOINT = New ns1.BunifuFlatButton()
        Me.BT_ACTUALISER = New ns1.BunifuFlatButton()
        Me.BT_Charger_FPOINT = New ns1.BunifuFlatButton()
        Me.BT_IMPRIMER_FPOINT = New ns1.BunifuFlatButton()
        Me.BT_EXPORT_FPOINT = New ns1.BunifuFlatButton()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.LB_EMP_PUN = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.DG_FPOINT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_FPOINT_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DG_FPOINT)
        Me.Panel1.Controls.Add(Me.GroupControl1)
        Me.Panel1.Controls.Add(Me.SeparatorControl1)
        Me.Panel1.Controls.Add(Me.LB_EMP_PUN)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(816, 661)
        Me.Panel1.TabIndex = 1
        '
        'DG_FPOINT
        '
        Me.DG_FPOINT.Location = New System.Drawing.Point(8, 195)
        Me.DG_FPOINT.MainView = Me.DG_FPOINT_G
        Me.DG_FPOINT.Name = "DG_FPOINT"
        Me.DG_FPOINT.Size = New System.Drawing.Size(801, 401)
        Me.DG_FPOINT.TabIndex = 363
        Me.DG_FPOINT.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.DG_FPOINT_G})
        '
        'DG_FPOINT_G
        '
        Me.DG_FPOINT_G.GridControl = Me.DG_FPOINT
        Me.DG_FPOINT_G.Name = "DG_FPOINT_G"
        Me.DG_FPOINT_G.OptionsView.ShowGroupPanel = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.BT_annuler_FPOINT)
        Me.GroupControl1.Controls.Add(Me.BT_ACTUALISER)
        Me.GroupControl1.Controls.Add(Me.BT_Charger_FPOINT)
        Me.GroupControl1.Controls.Add(Me.BT_IMPRIMER_FPOINT)
        Me.GroupControl1.Controls.Add(Me.BT_EXPORT_FPOINT)
        Me.GroupControl1.Location = New System.Drawing.Point(8, 94)
        Me.GroupControl1.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(801, 95)
        Me.GroupControl1.TabIndex = 361
        '
        'BT_annuler_FPOINT
        '
        Me.BT_annuler_FPOINT.Activecolor = System.Drawing.Color.Gray
        Me.BT_annuler_FPOINT.BackColor = System.Drawing.Color.Crimson
        Me.BT_annuler_FPOINT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BT_annuler_FPOINT.BorderRadius = 0
        Me.BT_annuler_FPOINT.ButtonText = "     Annuler"
        Me.BT_annuler_FPOINT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_annuler_FPOINT.DisabledColor = System.Drawing.Color.Gray
        Me.BT_annuler_FPOINT.Enabled = False
        Me.BT_annuler_FPOINT.Iconcolor = System.Drawing.Color.Transparent
        Me.BT_annuler_FPOINT.Iconimage = My.Resources.Resources.Cancel_26
        Me.BT_annuler_FPOINT.Iconimage_right = Nothing
        Me.BT_annuler_FPOINT.Iconimage_right_Selected = Nothing
        Me.BT_annuler_FPOINT.Iconimage_Selected = Nothing
        Me.BT_annuler_FPOINT.IconMarginLeft = 0
        Me.BT_annuler_FPOINT.IconMarginRight = 0
        Me.BT_annuler_FPOINT.IconRightVisible = True
        Me.BT_annuler_FPOINT.IconRightZoom = 0.0R
        Me.BT_annuler_FPOINT.IconVisible = True
        Me.BT_annuler_FPOINT.IconZoom = 50.0R
        Me.BT_annuler_FPOINT.IsTab = False
        Me.BT_annuler_FPOINT.Location = New System.Drawing.Point(636, 38)
        Me.BT_annuler_FPOINT.Name = "BT_annuler_FPOINT"
        Me.BT_annuler_FPOINT.Normalcolor = System.Drawing.Color.Crimson
        Me.BT_annuler_FPOINT.OnHovercolor = System.Drawing.Color.Crimson
        Me.BT_annuler_FPOINT.OnHoverTextColor = System.Drawing.Color.White
        Me.BT_annuler_FPOINT.selected = False
        Me.BT_annuler_FPOINT.Size = New System.Drawing.Size(148, 40)
        Me.BT_annuler_FPOINT.TabIndex = 360
        Me.BT_annuler_FPOINT.Text = "     Annuler"
        Me.BT_annuler_FPOINT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_annuler_FPOINT.Textcolor = System.Drawing.Color.White
        Me.BT_annuler_FPOINT.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BT_ACTUALISER
        '
        Me.BT_ACTUALISER.Activecolor = System.Drawing.Color.Maroon
        Me.BT_ACTUALISER.BackColor = System.Drawing.Color.Maroon
        Me.BT_ACTUALISER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BT_ACTUALISER.BorderRadius = 0
        Me.BT_ACTUALISER.ButtonText = "    Actualiser"
        Me.BT_ACTUALISER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_ACTUALISER.DisabledColor = System.Drawing.Color.Gray
        Me.BT_ACTUALISER.Iconcolor = System.Drawing.Color.Transparent
        Me.BT_ACTUALISER.Iconimage = CType(resources.GetObject("BT_ACTUALISER.Iconimage"), System.Drawing.Image)
        Me.BT_ACTUALISER.Iconimage_right = Nothing
        Me.BT_ACTUALISER.Iconimage_right_Selected = Nothing
        Me.BT_ACTUALISER.Iconimage_Selected = Nothing
        Me.BT_ACTUALISER.IconMarginLeft = 0
        Me.BT_ACTUALISER.IconMarginRight = 0
        Me.BT_ACTUALISER.IconRightVisible = True
        Me.BT_ACTUALISER.IconRightZoom = 0.0R
        Me.BT_ACTUALISER.IconVisible = True
        Me.BT_ACTUALISER.IconZoom = 80.0R
        Me.BT_ACTUALISER.IsTab = False
        Me.BT_ACTUALISER.Location = New System.Drawing.Point(20, 38)
        Me.BT_ACTUALISER.Name = "BT_ACTUALISER"
        Me.BT_ACTUALISER.Normalcolor = System.Drawing.Color.Maroon
        Me.BT_ACTUALISER.OnHovercolor = System.Drawing.Color.Maroon
        Me.BT_ACTUALISER.OnHoverTextColor = System.Drawing.Color.White
        Me.BT_ACTUALISER.selected = False
        Me.BT_ACTUALISER.Size = New System.Drawing.Size(148, 40)
        Me.BT_ACTUALISER.TabIndex = 359
        Me.BT_ACTUALISER.Text = "    Actualiser"
        Me.BT_ACTUALISER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_ACTUALISER.Textcolor = System.Drawing.Color.White
        Me.BT_ACTUALISER.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BT_Charger_FPOINT
        '
        Me.BT_Charger_FPOINT.Activecolor = System.Drawing.Color.Gray
        Me.BT_Charger_FPOINT.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.BT_Charger_FPOINT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BT_Charger_FPOINT.BorderRadius = 0
        Me.BT_Charger_FPOINT.ButtonText = "     Charger "
        Me.BT_Charger_FPOINT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_Charger_FPOINT.DisabledColor = System.Drawing.Color.Gray
        Me.BT_Charger_FPOINT.Iconcolor = System.Drawing.Color.Transparent
        Me.BT_Charger_FPOINT.Iconimage = My.Resources.Resources.Refresh_Shield_Filled_50
        Me.BT_Charger_FPOINT.Iconimage_right = Nothing
        Me.BT_Charger_FPOINT.Iconimage_right_Selected = Nothing
        Me.BT_Charger_FPOINT.Iconimage_Selected = Nothing
        Me.BT_Charger_FPOINT.IconMarginLeft = 0
        Me.BT_Charger_FPOINT.IconMarginRight = 0
        Me.BT_Charger_FPOINT.IconRightVisible = True
        Me.BT_Charger_FPOINT.IconRightZoom = 0.0R
        Me.BT_Charger_FPOINT.IconVisible = True
        Me.BT_Charger_FPOINT.IconZoom = 50.0R
        Me.BT_Charger_FPOINT.IsTab = False
        Me.BT_Charger_FPOINT.Location = New System.Drawing.Point(174, 38)
        Me.BT_Charger_FPOINT.Name = "BT_Charger_FPOINT"
        Me.BT_Charger_FPOINT.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.BT_Charger_FPOINT.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.BT_Charger_FPOINT.OnHoverTextColor = System.Drawing.Color.White
        Me.BT_Charger_FPOINT.selected = False
        Me.BT_Charger_FPOINT.Size = New System.Drawing.Size(148, 40)
        Me.BT_Charger_FPOINT.TabIndex = 352
        Me.BT_Charger_FPOINT.Text = "     Charger "
        Me.BT_Charger_FPOINT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_Charger_FPOINT.Textcolor = System.Drawing.Color.White
        Me.BT_Charger_FPOINT.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BT_IMPRIMER_FPOINT
        '
        Me.BT_IMPRIMER_FPOINT.Activecolor = System.Drawing.Color.Gray
        Me.BT_IMPRIMER_FPOINT.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BT_IMPRIMER_FPOINT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BT_IMPRIMER_FPOINT.BorderRadius = 0
        Me.BT_IMPRIMER_FPOINT.ButtonText = "     Imprimer"
        Me.BT_IMPRIMER_FPOINT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_IMPRIMER_FPOINT.DisabledColor = System.Drawing.Color.Gray
        Me.BT_IMPRIMER_FPOINT.Enabled = False
        Me.BT_IMPRIMER_FPOINT.Iconcolor = System.Drawing.Color.Transparent
        Me.BT_IMPRIMER_FPOINT.Iconimage = My.Resources.Resources.Print_26
        Me.BT_IMPRIMER_FPOINT.Iconimage_right = Nothing
        Me.BT_IMPRIMER_FPOINT.Iconimage_right_Selected = Nothing
        Me.BT_IMPRIMER_FPOINT.Iconimage_Selected = Nothing
        Me.BT_IMPRIMER_FPOINT.IconMarginLeft = 0
        Me.BT_IMPRIMER_FPOINT.IconMarginRight = 0
        Me.BT_IMPRIMER_FPOINT.IconRightVisible = True
        Me.BT_IMPRIMER_FPOINT.IconRightZoom = 0.0R
        Me.BT_IMPRIMER_FPOINT.IconVisible = True
        Me.BT_IMPRIMER_FPOINT.IconZoom = 60.0R
        Me.BT_IMPRIMER_FPOINT.IsTab = False
        Me.BT_IMPRIMER_FPOINT.Location = New System.Drawing.Point(482, 38)
        Me.BT_IMPRIMER_FPOINT.Name = "BT_IMPRIMER_FPOINT"
        Me.BT_IMPRIMER_FPOINT.Normalcolor = System.Drawing.Color.DarkSlateGray
        Me.BT_IMPRIMER_FPOINT.OnHovercolor = System.Drawing.Color.DarkSlateGray
        Me.BT_IMPRIMER_FPOINT.OnHoverTextColor = System.Drawing.Color.White
        Me.BT_IMPRIMER_FPOINT.selected = False
        Me.BT_IMPRIMER_FPOINT.Size = New System.Drawing.Size(148, 40)
        Me.BT_IMPRIMER_FPOINT.TabIndex = 351
        Me.BT_IMPRIMER_FPOINT.Text = "     Imprimer"
        Me.BT_IMPRIMER_FPOINT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_IMPRIMER_FPOINT.Textcolor = System.Drawing.Color.White
        Me.BT_IMPRIMER_FPOINT.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BT_EXPORT_FPOINT
        '
        Me.BT_EXPORT_FPOINT.Activecolor = System.Drawing.Color.Gray
        Me.BT_EXPORT_FPOINT.BackColor = System.Drawing.Color.Green
        Me.BT_EXPORT_FPOINT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BT_EXPORT_FPOINT.BorderRadius = 0
        Me.BT_EXPORT_FPOINT.ButtonText = "     Export"
        Me.BT_EXPORT_FPOINT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_EXPORT_FPOINT.DisabledColor = System.Drawing.Color.Gray
        Me.BT_EXPORT_FPOINT.Enabled = False
        Me.BT_EXPORT_FPOINT.Iconcolor = System.Drawing.Color.Transparent
        Me.BT_EXPORT_FPOINT.Iconimage = My.Resources.Resources.Microsoft_Excel_26
        Me.BT_EXPORT_FPOINT.Iconimage_right = Nothing
        Me.BT_EXPORT_FPOINT.Iconimage_right_Selected = Nothing
        Me.BT_EXPORT_FPOINT.Iconimage_Selected = Nothing
        Me.BT_EXPORT_FPOINT.IconMarginLeft = 0
        Me.BT_EXPORT_FPOINT.IconMarginRight = 0
        Me.BT_EXPORT_FPOINT.IconRightVisible = True
        Me.BT_EXPORT_FPOINT.IconRightZoom = 0.0R
        Me.BT_EXPORT_FPOINT.IconVisible = True
        Me.BT_EXPORT_FPOINT.IconZoom = 60.0R
        Me.BT_EXPORT_FPOINT.IsTab = False
        Me.BT_EXPORT_FPOINT.Location = New System.Drawing.Point(328, 38)
        Me.BT_EXPORT_FPOINT.Name = "BT_EXPORT_FPOINT"
        Me.BT_EXPORT_FPOINT.Normalcolor = System.Drawing.Color.Green
        Me.BT_EXPORT_FPOINT.OnHovercolor = System.Drawing.Color.Green
        Me.BT_EXPORT_FPOINT.OnHoverTextColor = System.Drawing.Color.White
        Me.BT_EXPORT_FPOINT.selected = False
        Me.BT_EXPORT_FPOINT.Size = New System.Drawing.Size(148, 40)
        Me.BT_EXPORT_FPOINT.TabIndex = 350
        Me.BT_EXPORT_FPOINT.Text = "     Export"
        Me.BT_EXPORT_FPOINT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BT_EXPORT_FPOINT.Textcolor = System.Drawing.Color.White
        Me.BT_EXPORT_FPOINT.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(3, 69)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(635, 23)
        Me.SeparatorControl1.TabIndex = 359
        '
        'LB_EMP_PUN
        '
        Me.LB_EMP_PUN.AutoSize = True
        Me.LB_EMP_PUN.Font = New System.Drawing.Font("Kozuka Gothic Pro R", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_EMP_PUN.ForeColor = System.Drawing.Color.Brown
        Me.LB_EMP_PUN.Location = New System.Drawing.Point(19, 22)
        Me.LB_EMP_PUN.Name = "LB_EMP_PUN"
        Me.LB_EMP_PUN.Size = New System.Drawing.Size(554, 54)
        Me.LB_EMP_PUN.TabIndex = 357
        Me.LB_EMP_PUN.Text = "LES EMPLOYES SANCTIONNES"
        '
        'F_POINTAGE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(816, 661)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "F_POINTAGE"
        Me.Text = "F_POINTAGE"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DG_FPOINT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_FPOINT_G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents LB_EMP_PUN As Label
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents DG_FPOINT As DevExpress.XtraGrid.GridControl
    Friend WithEvents DG_FPOINT_G As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BT_annuler_FPOINT As ns1.BunifuFlatButton
    Friend WithEvents BT_ACTUALISER As ns1.BunifuFlatButton
    Friend WithEvents BT_Charger_FPOINT As ns1.BunifuFlatButton
    Friend WithEvents BT_IMPRIMER_FPOINT As ns1.BunifuFlatButton
    Friend WithEvents BT_EXPORT_FPOINT As ns1.BunifuFlatButton
End Class
