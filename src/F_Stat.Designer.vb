<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class F_STAT
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_STAT))
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim DoughnutSeriesView1 As DevExpress.XtraCharts.DoughnutSeriesView = New DevExpress.XtraCharts.DoughnutSeriesView()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim DoughnutSeriesView2 As DevExpress.XtraCharts.DoughnutSeriesView = New DevExpress.XtraCharts.DoughnutSeriesView()
        Dim Series3 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim DoughnutSeriesView3 As DevExpress.XtraCharts.DoughnutSeriesView = New DevExpress.XtraCharts.DoughnutSeriesView()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.CH_DATE1 = New DevExpress.XtraEditors.Controls.CalendarControl()
        Me.LB_CH_DATE1 = New System.Windows.Forms.Label()
        Me.Menu1 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.CH_PR = New DevExpress.XtraCharts.ChartControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.CH_DATE2 = New DevExpress.XtraEditors.Controls.CalendarControl()
        Me.LB_CH_DATE2 = New System.Windows.Forms.Label()
        Me.Menu2 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.CH_ABS = New DevExpress.XtraCharts.ChartControl()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.CH_DATE3 = New DevExpress.XtraEditors.Controls.CalendarControl()
        Me.LB_CH_DATE3 = New System.Windows.Forms.Label()
        Me.Menu3 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.CH_RET = New DevExpress.XtraCharts.ChartControl()
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl()
        Me.RM3 = New DevExpress.XtraBars.Ribbon.RadialMenu(Me.components)
        Me.BT_CERCLE3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BT_BARS3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BT_MAIL6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BT_IMPRIMER3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BM1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.BT_CERCLE = New DevExpress.XtraBars.BarButtonItem()
        Me.BT_BARS = New DevExpress.XtraBars.BarButtonItem()
        Me.BT_MAIL4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BT_IMPRIMER = New DevExpress.XtraBars.BarButtonItem()
        Me.BT_CERCLE2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BT_BARS2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BT_MAIL5 = New DevExpress.XtraBars.BarButtonItem()
        Me.BT_IMPRIMER2 = New DevExpress.XtraBars.BarButtonItem()
        Me.RM2 = New DevExpress.XtraBars.Ribbon.RadialMenu(Me.components)
        Me.DateTimeChartRangeControlClient1 = New DevExpress.XtraEditors.DateTimeChartRangeControlClient()
        Me.RM1 = New DevExpress.XtraBars.Ribbon.RadialMenu(Me.components)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        CType(Me.CH_DATE1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.CH_PR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(DoughnutSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.CH_DATE2.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.CH_ABS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(DoughnutSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.CH_DATE3.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.CH_RET, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(DoughnutSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RM3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RM2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateTimeChartRangeControlClient1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RM1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(813, 678)
        Me.XtraTabControl1.TabIndex = 5
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.BackColor = System.Drawing.Color.MidnightBlue
        Me.XtraTabPage1.Appearance.Header.BackColor2 = System.Drawing.Color.MidnightBlue
        Me.XtraTabPage1.Appearance.Header.BorderColor = System.Drawing.Color.MidnightBlue
        Me.XtraTabPage1.Appearance.Header.Options.UseBackColor = True
        Me.XtraTabPage1.Appearance.Header.Options.UseBorderColor = True
        Me.XtraTabPage1.Appearance.HeaderActive.BackColor = System.Drawing.Color.MidnightBlue
        Me.XtraTabPage1.Appearance.HeaderActive.BackColor2 = System.Drawing.Color.MidnightBlue
        Me.XtraTabPage1.Appearance.HeaderActive.BorderColor = System.Drawing.Color.MidnightBlue
        Me.XtraTabPage1.Appearance.HeaderActive.Options.UseBackColor = True
        Me.XtraTabPage1.Appearance.HeaderActive.Options.UseBorderColor = True
        Me.XtraTabPage1.Controls.Add(Me.Panel1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(807, 650)
        Me.XtraTabPage1.Text = "Statistiques Présences"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.GroupControl6)
        Me.Panel1.Controls.Add(Me.LB_CH_DATE1)
        Me.Panel1.Controls.Add(Me.Menu1)
        Me.Panel1.Controls.Add(Me.GroupControl1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(807, 650)
        Me.Panel1.TabIndex = 0
        '
        'GroupControl6
        '
        Me.GroupControl6.Appearance.BackColor = System.Drawing.Color.MidnightBlue
        Me.GroupControl6.Appearance.Options.UseBackColor = True
        Me.GroupControl6.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl6.AppearanceCaption.ForeColor = System.Drawing.Color.MidnightBlue
        Me.GroupControl6.AppearanceCaption.Options.UseFont = True
        Me.GroupControl6.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl6.Controls.Add(Me.CH_DATE1)
        Me.GroupControl6.Location = New System.Drawing.Point(7, 336)
        Me.GroupControl6.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(233, 261)
        Me.GroupControl6.TabIndex = 13
        Me.GroupControl6.Text = "Calendrier"
        '
        'CH_DATE1
        '
        Me.CH_DATE1.AllowAnimatedContentChange = True
        Me.CH_DATE1.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CH_DATE1.DateTime = New Date(0)
        Me.CH_DATE1.EditValue = New Date(0, DateTimeKind.Unspecified)
        Me.CH_DATE1.HighlightSelection = False
        Me.CH_DATE1.Location = New System.Drawing.Point(3, 29)
        Me.CH_DATE1.LookAndFeel.SkinName = "Office 2016 Dark"
        Me.CH_DATE1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.CH_DATE1.Name = "CH_DATE1"
        Me.CH_DATE1.Size = New System.Drawing.Size(225, 227)
        Me.CH_DATE1.TabIndex = 8
        '
        'LB_CH_DATE1
        '
        Me.LB_CH_DATE1.AutoSize = True
        Me.LB_CH_DATE1.Location = New System.Drawing.Point(580, 422)
        Me.LB_CH_DATE1.Name = "LB_CH_DATE1"
        Me.LB_CH_DATE1.Size = New System.Drawing.Size(0, 13)
        Me.LB_CH_DATE1.TabIndex = 9
        Me.LB_CH_DATE1.Visible = False
        '
        'Menu1
        '
        Me.Menu1.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Menu", CType(resources.GetObject("Menu1.Buttons"), System.Drawing.Image))})
        Me.Menu1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Menu1.Location = New System.Drawing.Point(364, 473)
        Me.Menu1.Name = "Menu1"
        Me.Menu1.Size = New System.Drawing.Size(60, 69)
        Me.Menu1.TabIndex = 7
        Me.Menu1.Text = "Menu"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.MidnightBlue
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.CH_PR)
        Me.GroupControl1.Location = New System.Drawing.Point(5, 4)
        Me.GroupControl1.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(801, 328)
        Me.GroupControl1.TabIndex = 6
        Me.GroupControl1.Text = "Diagramme de présences"
        '
        'CH_PR
        '
        Me.CH_PR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CH_PR.Legend.Name = "Default Legend"
        Me.CH_PR.Location = New System.Drawing.Point(2, 28)
        Me.CH_PR.Name = "CH_PR"
        Series1.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series1.Name = "Series1"
        Series1.View = DoughnutSeriesView1
        Me.CH_PR.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        Me.CH_PR.Size = New System.Drawing.Size(797, 298)
        Me.CH_PR.TabIndex = 0
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.BackColor = System.Drawing.Color.SeaGreen
        Me.XtraTabPage2.Appearance.Header.Options.UseBackColor = True
        Me.XtraTabPage2.Appearance.HeaderActive.BackColor = System.Drawing.Color.SeaGreen
        Me.XtraTabPage2.Appearance.HeaderActive.Options.UseBackColor = True
        Me.XtraTabPage2.Controls.Add(Me.Panel2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(807, 650)
        Me.XtraTabPage2.Text = "Statistiques Absences"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.GroupControl4)
        Me.Panel2.Controls.Add(Me.LB_CH_DATE2)
        Me.Panel2.Controls.Add(Me.Menu2)
        Me.Panel2.Controls.Add(Me.GroupControl2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(807, 650)
        Me.Panel2.TabIndex = 0
        '
        'GroupControl4
        '
        Me.GroupControl4.Appearance.BackColor = System.Drawing.Color.SeaGreen
        Me.GroupControl4.Appearance.Options.UseBackColor = True
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.SeaGreen
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.CH_DATE2)
        Me.GroupControl4.Location = New System.Drawing.Point(5, 338)
        Me.GroupControl4.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(233, 261)
        Me.GroupControl4.TabIndex = 12
        Me.GroupControl4.Text = "Calendrier"
        '
        'CH_DATE2
        '
        Me.CH_DATE2.AllowAnimatedContentChange = True
        Me.CH_DATE2.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CH_DATE2.DateTime = New Date(0)
        Me.CH_DATE2.EditValue = New Date(0, DateTimeKind.Unspecified)
        Me.CH_DATE2.HighlightSelection = False
        Me.CH_DATE2.Location = New System.Drawing.Point(5, 31)
        Me.CH_DATE2.LookAndFeel.SkinName = "Office 2016 Dark"
        Me.CH_DATE2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.CH_DATE2.Name = "CH_DATE2"
        Me.CH_DATE2.Size = New System.Drawing.Size(225, 227)
        Me.CH_DATE2.TabIndex = 11
        '
        'LB_CH_DATE2
        '
        Me.LB_CH_DATE2.AutoSize = True
        Me.LB_CH_DATE2.Location = New System.Drawing.Point(589, 421)
        Me.LB_CH_DATE2.Name = "LB_CH_DATE2"
        Me.LB_CH_DATE2.Size = New System.Drawing.Size(0, 13)
        Me.LB_CH_DATE2.TabIndex = 11
        Me.LB_CH_DATE2.Visible = False
        '
        'Menu2
        '
        Me.Menu2.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Menu", CType(resources.GetObject("Menu2.Buttons"), System.Drawing.Image))})
        Me.Menu2.ForeColor = System.Drawing.Color.SeaGreen
        Me.Menu2.Location = New System.Drawing.Point(364, 473)
        Me.Menu2.Name = "Menu2"
        Me.Menu2.Size = New System.Drawing.Size(60, 74)
        Me.Menu2.TabIndex = 9
        Me.Menu2.Text = "Menu"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.SeaGreen
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.CH_ABS)
        Me.GroupControl2.Location = New System.Drawing.Point(3, 4)
        Me.GroupControl2.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(801, 328)
        Me.GroupControl2.TabIndex = 8
        Me.GroupControl2.Text = "Diagramme d'absences"
        '
        'CH_ABS
        '
        Me.CH_ABS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CH_ABS.Legend.Name = "Default Legend"
        Me.CH_ABS.Location = New System.Drawing.Point(2, 28)
        Me.CH_ABS.Name = "CH_ABS"
        Series2.Name = "Series1"
        Series2.View = DoughnutSeriesView2
        Me.CH_ABS.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series2}
        Me.CH_ABS.Size = New System.Drawing.Size(797, 298)
        Me.CH_ABS.TabIndex = 0
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Appearance.Header.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.XtraTabPage3.Appearance.Header.Options.UseBackColor = True
        Me.XtraTabPage3.Appearance.HeaderActive.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.XtraTabPage3.Appearance.HeaderActive.Options.UseBackColor = True
        Me.XtraTabPage3.Controls.Add(Me.Panel3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(807, 650)
        Me.XtraTabPage3.Text = "Statistiques Retardataires"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.Controls.Add(Me.GroupControl5)
        Me.Panel3.Controls.Add(Me.LB_CH_DATE3)
        Me.Panel3.Controls.Add(Me.Menu3)
        Me.Panel3.Controls.Add(Me.GroupControl3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(807, 650)
        Me.Panel3.TabIndex = 0
        '
        'GroupControl5
        '
        Me.GroupControl5.Appearance.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.GroupControl5.Appearance.Options.UseBackColor = True
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.CH_DATE3)
        Me.GroupControl5.Location = New System.Drawing.Point(5, 338)
        Me.GroupControl5.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(233, 261)
        Me.GroupControl5.TabIndex = 13
        Me.GroupControl5.Text = "Calendrier"
        '
        'CH_DATE3
        '
        Me.CH_DATE3.AllowAnimatedContentChange = True
        Me.CH_DATE3.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CH_DATE3.DateTime = New Date(0)
        Me.CH_DATE3.EditValue = New Date(0, DateTimeKind.Unspecified)
        Me.CH_DATE3.HighlightSelection = False
        Me.CH_DATE3.Location = New System.Drawing.Point(3, 29)
        Me.CH_DATE3.LookAndFeel.SkinName = "Office 2016 Dark"
        Me.CH_DATE3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.CH_DATE3.Name = "CH_DATE3"
        Me.CH_DATE3.Size = New System.Drawing.Size(225, 227)
        Me.CH_DATE3.TabIndex = 10
        '
        'LB_CH_DATE3
        '
        Me.LB_CH_DATE3.AutoSize = True
        Me.LB_CH_DATE3.Location = New System.Drawing.Point(587, 418)
        Me.LB_CH_DATE3.Name = "LB_CH_DATE3"
        Me.LB_CH_DATE3.Size = New System.Drawing.Size(0, 13)
        Me.LB_CH_DATE3.TabIndex = 11
        Me.LB_CH_DATE3.Visible = False
        '
        'Menu3
        '
        Me.Menu3.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Menu", CType(resources.GetObject("Menu3.Buttons"), System.Drawing.Image))})
        Me.Menu3.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Menu3.Location = New System.Drawing.Point(364, 473)
        Me.Menu3.Name = "Menu3"
        Me.Menu3.Size = New System.Drawing.Size(64, 70)
        Me.Menu3.TabIndex = 9
        Me.Menu3.Text = "Menu"
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.CH_RET)
        Me.GroupControl3.Location = New System.Drawing.Point(3, 3)
        Me.GroupControl3.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(801, 328)
        Me.GroupControl3.TabIndex = 8
        Me.GroupControl3.Text = "Diagramme des retardataires"
        '
        'CH_RET
        '
        Me.CH_RET.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CH_RET.Legend.Name = "Default Legend"
        Me.CH_RET.Location = New System.Drawing.Point(2, 28)
        Me.CH_RET.Name = "CH_RET"
        Series3.Name = "Series1"
        Series3.View = DoughnutSeriesView3
        Me.CH_RET.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series3}
        Me.CH_RET.Size = New System.Drawing.Size(797, 298)
        Me.CH_RET.TabIndex = 0
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl1.Size = New System.Drawing.Size(0, 0)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl2.Size = New System.Drawing.Size(0, 0)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(813, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 678)
        '
        'BarDockControl3
        '
        Me.BarDockControl3.CausesValidation = False
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl3.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl3.Size = New System.Drawing.Size(0, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 678)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.CausesValidation = False
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl4.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl4.Size = New System.Drawing.Size(0, 0)
        '
        'RM3
        '
        Me.RM3.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.RM3.ItemAutoSize = DevExpress.XtraBars.Ribbon.RadialMenuItemAutoSize.None
        Me.RM3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BT_CERCLE3), New DevExpress.XtraBars.LinkPersistInfo(Me.BT_BARS3), New DevExpress.XtraBars.LinkPersistInfo(Me.BT_MAIL6), New DevExpress.XtraBars.LinkPersistInfo(Me.BT_IMPRIMER3)})
        Me.RM3.Manager = Me.BM1
        Me.RM3.MenuColor = System.Drawing.Color.DarkGoldenrod
        Me.RM3.Name = "RM3"
        '
        'BT_CERCLE3
        '
        Me.BT_CERCLE3.Caption = "Diagramme de Pie"
        Me.BT_CERCLE3.Id = 20
        Me.BT_CERCLE3.Name = "BT_CERCLE3"
        '
        'BT_BARS3
        '
        Me.BT_BARS3.Caption = "Diagramme de Bars"
        Me.BT_BARS3.Id = 21
        Me.BT_BARS3.Name = "BT_BARS3"
        '
        'BT_MAIL6
        '
        Me.BT_MAIL6.Caption = "E_MAIL"
        Me.BT_MAIL6.Id = 22
        Me.BT_MAIL6.Name = "BT_MAIL6"
        '
        'BT_IMPRIMER3
        '
        Me.BT_IMPRIMER3.Caption = "Imprimer"
        Me.BT_IMPRIMER3.Id = 23
        Me.BT_IMPRIMER3.Name = "BT_IMPRIMER3"
        '
        'BM1
        '
        Me.BM1.DockControls.Add(Me.barDockControlTop)
        Me.BM1.DockControls.Add(Me.barDockControlBottom)
        Me.BM1.DockControls.Add(Me.barDockControlLeft)
        Me.BM1.DockControls.Add(Me.barDockControlRight)
        Me.BM1.Form = Me
        Me.BM1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BT_CERCLE, Me.BT_BARS, Me.BT_MAIL4, Me.BT_IMPRIMER, Me.BT_CERCLE2, Me.BT_BARS2, Me.BT_MAIL5, Me.BT_IMPRIMER2, Me.BT_CERCLE3, Me.BT_BARS3, Me.BT_MAIL6, Me.BT_IMPRIMER3})
        Me.BM1.MaxItemId = 24
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(813, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 678)
        Me.barDockControlBottom.Size = New System.Drawing.Size(813, 0)
        '
        'BT_CERCLE
        '
        Me.BT_CERCLE.Caption = "Diagramme de Pie"
        Me.BT_CERCLE.Id = 12
        Me.BT_CERCLE.Name = "BT_CERCLE"
        '
        'BT_BARS
        '
        Me.BT_BARS.Caption = "Diagramme de Bars"
        Me.BT_BARS.Id = 13
        Me.BT_BARS.Name = "BT_BARS"
        '
        'BT_MAIL4
        '
        Me.BT_MAIL4.Caption = "E_MAIL"
        Me.BT_MAIL4.Id = 14
        Me.BT_MAIL4.Name = "BT_MAIL4"
        '
        'BT_IMPRIMER
        '
        Me.BT_IMPRIMER.Caption = "Imprimer"
        Me.BT_IMPRIMER.Id = 15
        Me.BT_IMPRIMER.Name = "BT_IMPRIMER"
        '
        'BT_CERCLE2
        '
        Me.BT_CERCLE2.Caption = "Diagramme de Pie"
        Me.BT_CERCLE2.Id = 16
        Me.BT_CERCLE2.Name = "BT_CERCLE2"
        '
        'BT_BARS2
        '
        Me.BT_BARS2.Caption = "Diagramme de Bars"
        Me.BT_BARS2.Id = 17
        Me.BT_BARS2.Name = "BT_BARS2"
        '
        'BT_MAIL5
        '
        Me.BT_MAIL5.Caption = "E_MAIL"
        Me.BT_MAIL5.Id = 18
        Me.BT_MAIL5.Name = "BT_MAIL5"
        '
        'BT_IMPRIMER2
        '
        Me.BT_IMPRIMER2.Caption = "Imprimer"
        Me.BT_IMPRIMER2.Id = 19
        Me.BT_IMPRIMER2.Name = "BT_IMPRIMER2"
        '
        'RM2
        '
        Me.RM2.BorderColor = System.Drawing.Color.SeaGreen
        Me.RM2.ItemAutoSize = DevExpress.XtraBars.Ribbon.RadialMenuItemAutoSize.None
        Me.RM2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BT_CERCLE2), New DevExpress.XtraBars.LinkPersistInfo(Me.BT_BARS2), New DevExpress.XtraBars.LinkPersistInfo(Me.BT_MAIL5), New DevExpress.XtraBars.LinkPersistInfo(Me.BT_IMPRIMER2)})
        Me.RM2.Manager = Me.BM1
        Me.RM2.MenuColor = System.Drawing.Color.SeaGreen
        Me.RM2.Name = "RM2"
        '
        'RM1
        '
        Me.RM1.BorderColor = System.Drawing.Color.MidnightBlue
        Me.RM1.ItemAutoSize = DevExpress.XtraBars.Ribbon.RadialMenuItemAutoSize.None
        Me.RM1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BT_CERCLE), New DevExpress.XtraBars.LinkPersistInfo(Me.BT_BARS), New DevExpress.XtraBars.LinkPersistInfo(Me.BT_MAIL4), New DevExpress.XtraBars.LinkPersistInfo(Me.BT_IMPRIMER)})
        Me.RM1.Manager = Me.BM1
        Me.RM1.MenuColor = System.Drawing.Color.MidnightBlue
        Me.RM1.Name = "RM1"
        '
        'F_STAT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(813, 678)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "F_STAT"
        Me.Text = "F_STAT"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.GroupControl6.PerformLayout()
        CType(Me.CH_DATE1.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(DoughnutSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CH_PR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.CH_DATE2.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(DoughnutSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CH_ABS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.CH_DATE3.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(DoughnutSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CH_RET, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RM3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RM2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateTimeChartRangeControlClient1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RM1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Panel1 As Panel
    Friend WithEvents GroupControl6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CH_DATE1 As DevExpress.XtraEditors.Controls.CalendarControl
    Friend WithEvents LB_CH_DATE1 As Label
    Friend WithEvents Menu1 As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CH_PR As DevExpress.XtraCharts.ChartControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Panel2 As Panel
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CH_DATE2 As DevExpress.XtraEditors.Controls.CalendarControl
    Friend WithEvents LB_CH_DATE2 As Label
    Friend WithEvents Menu2 As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CH_ABS As DevExpress.XtraCharts.ChartControl
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Panel3 As Panel
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CH_DATE3 As DevExpress.XtraEditors.Controls.CalendarControl
    Friend WithEvents LB_CH_DATE3 As Label
    Friend WithEvents Menu3 As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CH_RET As DevExpress.XtraCharts.ChartControl
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl3 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl4 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents RM3 As DevExpress.XtraBars.Ribbon.RadialMenu
    Friend WithEvents BM1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BT_CERCLE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BT_BARS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BT_MAIL4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BT_IMPRIMER As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RM2 As DevExpress.XtraBars.Ribbon.RadialMenu
    Friend WithEvents DateTimeChartRangeControlClient1 As DevExpress.XtraEditors.DateTimeChartRangeControlClient
    Friend WithEvents RM1 As DevExpress.XtraBars.Ribbon.RadialMenu
    Friend WithEvents BT_CERCLE2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BT_BARS2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BT_MAIL5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BT_IMPRIMER2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BT_CERCLE3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BT_BARS3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BT_MAIL6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BT_IMPRIMER3 As DevExpress.XtraBars.BarButtonItem
End Class
