Partial Class F_AN
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim Diagram3D1 As DevExpress.XtraCharts.SimpleDiagram3D = New DevExpress.XtraCharts.SimpleDiagram3D()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim Pie3DSeriesView1 As DevExpress.XtraCharts.Pie3DSeriesView = New DevExpress.XtraCharts.Pie3DSeriesView()
        Dim XyDiagram3D1 As DevExpress.XtraCharts.XYDiagram3D = New DevExpress.XtraCharts.XYDiagram3D()
        Dim Series3 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBar3DSeriesView1 As DevExpress.XtraCharts.SideBySideBar3DSeriesView = New DevExpress.XtraCharts.SideBySideBar3DSeriesView()
        Dim SideBySideBar3DSeriesView2 As DevExpress.XtraCharts.SideBySideBar3DSeriesView = New DevExpress.XtraCharts.SideBySideBar3DSeriesView()
        Dim XyDiagram3D2 As DevExpress.XtraCharts.XYDiagram3D = New DevExpress.XtraCharts.XYDiagram3D()
        Dim Series4 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim StackedSplineArea3DSeriesView1 As DevExpress.XtraCharts.StackedSplineArea3DSeriesView = New DevExpress.XtraCharts.StackedSplineArea3DSeriesView()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.DG_AN = New DevExpress.XtraGrid.GridControl()
        Me.DG_AN_G = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.BT_DEP = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.CBOX_DEP = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.BT_RECH = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TB_ID2 = New MetroFramework.Controls.MetroTextBox()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.BT_PERIODE = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.D2 = New MetroFramework.Controls.MetroDateTime()
        Me.D3 = New MetroFramework.Controls.MetroDateTime()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.BT_DATE = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.D1 = New MetroFramework.Controls.MetroDateTime()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.BT_Charger = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_Enregister = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_Export = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_imprimer = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_annuler = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.DG_AN2 = New DevExpress.XtraGrid.GridControl()
        Me.DG_AN2_G = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.GroupControl10 = New DevExpress.XtraEditors.GroupControl()
        Me.BT_DEP2 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CBOX_DEP2 = New System.Windows.Forms.ComboBox()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.BT_RECH2 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TB_ID3 = New MetroFramework.Controls.MetroTextBox()
        Me.GroupControl8 = New DevExpress.XtraEditors.GroupControl()
        Me.BT_PERIODE2 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.D22 = New MetroFramework.Controls.MetroDateTime()
        Me.D33 = New MetroFramework.Controls.MetroDateTime()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.BT_DATE2 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.D11 = New MetroFramework.Controls.MetroDateTime()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupControl6 = New DevExpress.XtraEditors.GroupControl()
        Me.BT_Charger2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_Enregister2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_Export2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_imprimer2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_annuler2 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.DG_AN4 = New DevExpress.XtraGrid.GridControl()
        Me.DG_AN4_G = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DG_AN3 = New DevExpress.XtraGrid.GridControl()
        Me.DG_AN3_G = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.FP_CALD = New DevExpress.Utils.FlyoutPanel()
        Me.DateNavigator3 = New DevExpress.XtraScheduler.DateNavigator()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.GroupControl23 = New DevExpress.XtraEditors.GroupControl()
        Me.BT_Charger4 = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_Export4 = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_imprimer4 = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_annuler4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SeparatorControl4 = New DevExpress.XtraEditors.SeparatorControl()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupControl24 = New DevExpress.XtraEditors.GroupControl()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.BT_iD = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TB_ID4 = New MetroFramework.Controls.MetroTextBox()
        Me.GroupControl25 = New DevExpress.XtraEditors.GroupControl()
        Me.BT_Charger3 = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_Export3 = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_imprimer3 = New DevExpress.XtraEditors.SimpleButton()
        Me.BT_annuler3 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.CH_DATE = New DevExpress.XtraEditors.Controls.CalendarControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl()
        Me.Button1 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl()
        Me.BT_MAIL1 = New ns1.BunifuImageButton()
        Me.CH_CONGE = New DevExpress.XtraCharts.ChartControl()
        Me.GroupControl20 = New DevExpress.XtraEditors.GroupControl()
        Me.BT_MAIL2 = New ns1.BunifuImageButton()
        Me.CH_AN = New DevExpress.XtraCharts.ChartControl()
        Me.GroupControl21 = New DevExpress.XtraEditors.GroupControl()
        Me.BT_MAIL3 = New ns1.BunifuImageButton()
        Me.CH_AB = New DevExpress.XtraCharts.ChartControl()
        Me.Label16 = New System.Windows.Forms.Label()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.DG_AN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_AN_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.DG_AN2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_AN2_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl10.SuspendLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl8.SuspendLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl6.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        CType(Me.DG_AN4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_AN4_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_AN3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DG_AN3_G, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FP_CALD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FP_CALD.SuspendLayout()
        CType(Me.DateNavigator3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateNavigator3.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl23.SuspendLayout()
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl24.SuspendLayout()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl25.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.CH_DATE.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl19.SuspendLayout()
        CType(Me.BT_MAIL1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CH_CONGE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Diagram3D1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Pie3DSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl20.SuspendLayout()
        CType(Me.BT_MAIL2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CH_AN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram3D1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBar3DSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBar3DSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl21.SuspendLayout()
        CType(Me.BT_MAIL3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CH_AB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram3D2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(StackedSplineArea3DSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(869, 622)
        Me.XtraTabControl1.TabIndex = 1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.Header.BackColor = System.Drawing.Color.SeaGreen
        Me.XtraTabPage1.Appearance.Header.BackColor2 = System.Drawing.Color.SeaGreen
        Me.XtraTabPage1.Appearance.Header.BorderColor = System.Drawing.Color.SeaGreen
        Me.XtraTabPage1.Appearance.Header.Options.UseBackColor = True
        Me.XtraTabPage1.Appearance.Header.Options.UseBorderColor = True
        Me.XtraTabPage1.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage1.Appearance.Header.Options.UseForeColor = True
        Me.XtraTabPage1.Appearance.Header.Options.UseImage = True
        Me.XtraTabPage1.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage1.Appearance.HeaderActive.BackColor = System.Drawing.Color.SeaGreen
        Me.XtraTabPage1.Appearance.HeaderActive.BackColor2 = System.Drawing.Color.SeaGreen
        Me.XtraTabPage1.Appearance.HeaderActive.BorderColor = System.Drawing.Color.SeaGreen
        Me.XtraTabPage1.Appearance.HeaderActive.Options.UseBackColor = True
        Me.XtraTabPage1.Appearance.HeaderActive.Options.UseBorderColor = True
        Me.XtraTabPage1.Appearance.HeaderActive.Options.UseFont = True
        Me.XtraTabPage1.Appearance.HeaderActive.Options.UseImage = True
        Me.XtraTabPage1.Appearance.HeaderActive.Options.UseTextOptions = True
        Me.XtraTabPage1.Appearance.HeaderDisabled.BackColor = System.Drawing.Color.Gainsboro
        Me.XtraTabPage1.Appearance.HeaderDisabled.BackColor2 = System.Drawing.Color.Gainsboro
        Me.XtraTabPage1.Appearance.HeaderDisabled.BorderColor = System.Drawing.Color.Gainsboro
        Me.XtraTabPage1.Appearance.HeaderDisabled.Options.UseBackColor = True
        Me.XtraTabPage1.Appearance.HeaderDisabled.Options.UseBorderColor = True
        Me.XtraTabPage1.Appearance.HeaderDisabled.Options.UseFont = True
        Me.XtraTabPage1.Appearance.HeaderDisabled.Options.UseForeColor = True
        Me.XtraTabPage1.Appearance.HeaderDisabled.Options.UseImage = True
        Me.XtraTabPage1.Appearance.HeaderDisabled.Options.UseTextOptions = True
        Me.XtraTabPage1.Appearance.HeaderHotTracked.BackColor = System.Drawing.Color.Gainsboro
        Me.XtraTabPage1.Appearance.HeaderHotTracked.BackColor2 = System.Drawing.Color.Gainsboro
        Me.XtraTabPage1.Appearance.HeaderHotTracked.BorderColor = System.Drawing.Color.Gainsboro
        Me.XtraTabPage1.Appearance.HeaderHotTracked.ForeColor = System.Drawing.Color.Gainsboro
        Me.XtraTabPage1.Appearance.HeaderHotTracked.Options.UseBackColor = True
        Me.XtraTabPage1.Appearance.HeaderHotTracked.Options.UseBorderColor = True
        Me.XtraTabPage1.Appearance.HeaderHotTracked.Options.UseFont = True
        Me.XtraTabPage1.Appearance.HeaderHotTracked.Options.UseForeColor = True
        Me.XtraTabPage1.Appearance.HeaderHotTracked.Options.UseImage = True
        Me.XtraTabPage1.Appearance.HeaderHotTracked.Options.UseTextOptions = True
        Me.XtraTabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.Gainsboro
        Me.XtraTabPage1.Appearance.PageClient.BackColor2 = System.Drawing.Color.Gainsboro
        Me.XtraTabPage1.Appearance.PageClient.BorderColor = System.Drawing.Color.Gainsboro
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBorderColor = True
        Me.XtraTabPage1.Appearance.PageClient.Options.UseFont = True
        Me.XtraTabPage1.Appearance.PageClient.Options.UseForeColor = True
        Me.XtraTabPage1.Appearance.PageClient.Options.UseImage = True
        Me.XtraTabPage1.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(863, 594)
        Me.XtraTabPage1.Text = "Traitement des anomalies"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.DG_AN)
        Me.PanelControl3.Controls.Add(Me.SeparatorControl1)
        Me.PanelControl3.Controls.Add(Me.GroupControl5)
        Me.PanelControl3.Controls.Add(Me.GroupControl4)
        Me.PanelControl3.Controls.Add(Me.GroupControl3)
        Me.PanelControl3.Controls.Add(Me.Label5)
        Me.PanelControl3.Controls.Add(Me.GroupControl2)
        Me.PanelControl3.Controls.Add(Me.GroupControl1)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(863, 594)
        Me.PanelControl3.TabIndex = 0
        '
        'DG_AN
        '
        Me.DG_AN.Location = New System.Drawing.Point(11, 320)
        Me.DG_AN.LookAndFeel.SkinMaskColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG_AN.LookAndFeel.SkinName = "Visual Studio 2013 Blue"
        Me.DG_AN.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DG_AN.MainView = Me.DG_AN_G
        Me.DG_AN.Name = "DG_AN"
        Me.DG_AN.Size = New System.Drawing.Size(801, 271)
        Me.DG_AN.TabIndex = 364
        Me.DG_AN.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.DG_AN_G})
        '
        'DG_AN_G
        '
        Me.DG_AN_G.Appearance.FixedLine.BackColor = System.Drawing.Color.DimGray
        Me.DG_AN_G.Appearance.FixedLine.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.DG_AN_G.Appearance.FixedLine.ForeColor = System.Drawing.Color.Navy
        Me.DG_AN_G.Appearance.FixedLine.Options.UseBackColor = True
        Me.DG_AN_G.Appearance.FixedLine.Options.UseFont = True
        Me.DG_AN_G.Appearance.FixedLine.Options.UseForeColor = True
        Me.DG_AN_G.Appearance.FocusedCell.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DG_AN_G.Appearance.FocusedCell.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.DG_AN_G.Appearance.FocusedCell.ForeColor = System.Drawing.Color.DimGray
        Me.DG_AN_G.Appearance.FocusedCell.Options.UseBackColor = True
        Me.DG_AN_G.Appearance.FocusedCell.Options.UseFont = True
        Me.DG_AN_G.Appearance.FocusedCell.Options.UseForeColor = True
        Me.DG_AN_G.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DG_AN_G.Appearance.FocusedRow.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.DG_AN_G.Appearance.FocusedRow.ForeColor = System.Drawing.Color.SeaGreen
        Me.DG_AN_G.Appearance.FocusedRow.Options.UseBackColor = True
        Me.DG_AN_G.Appearance.FocusedRow.Options.UseFont = True
        Me.DG_AN_G.Appearance.FocusedRow.Options.UseForeColor = True
        Me.DG_AN_G.Appearance.GroupPanel.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG_AN_G.Appearance.GroupPanel.ForeColor = System.Drawing.Color.SeaGreen
        Me.DG_AN_G.Appearance.GroupPanel.Options.UseFont = True
        Me.DG_AN_G.Appearance.GroupPanel.Options.UseForeColor = True
        Me.DG_AN_G.Appearance.HeaderPanel.BackColor = System.Drawing.Color.LightGray
        Me.DG_AN_G.Appearance.HeaderPanel.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG_AN_G.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.SeaGreen
        Me.DG_AN_G.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.DG_AN_G.Appearance.HeaderPanel.Options.UseFont = True
        Me.DG_AN_G.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.DG_AN_G.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.White
        Me.DG_AN_G.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.DG_AN_G.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.SeaGreen
        Me.DG_AN_G.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.DG_AN_G.Appearance.HideSelectionRow.Options.UseFont = True
        Me.DG_AN_G.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.DG_AN_G.Appearance.HorzLine.BackColor = System.Drawing.Color.SeaGreen
        Me.DG_AN_G.Appearance.HorzLine.Options.UseBackColor = True
        Me.DG_AN_G.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.DG_AN_G.Appearance.Preview.Options.UseBackColor = True
        Me.DG_AN_G.Appearance.RowSeparator.BackColor = System.Drawing.Color.SeaGreen
        Me.DG_AN_G.Appearance.RowSeparator.Options.UseBackColor = True
        Me.DG_AN_G.Appearance.SelectedRow.BackColor = System.Drawing.Color.Silver
        Me.DG_AN_G.Appearance.SelectedRow.BorderColor = System.Drawing.Color.SeaGreen
        Me.DG_AN_G.Appearance.SelectedRow.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.DG_AN_G.Appearance.SelectedRow.ForeColor = System.Drawing.Color.SeaGreen
        Me.DG_AN_G.Appearance.SelectedRow.Options.UseBackColor = True
        Me.DG_AN_G.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.DG_AN_G.Appearance.SelectedRow.Options.UseFont = True
        Me.DG_AN_G.Appearance.SelectedRow.Options.UseForeColor = True
        Me.DG_AN_G.Appearance.VertLine.BackColor = System.Drawing.Color.SeaGreen
        Me.DG_AN_G.Appearance.VertLine.Options.UseBackColor = True
        Me.DG_AN_G.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.SeaGreen
        Me.DG_AN_G.AppearancePrint.HeaderPanel.ForeColor = System.Drawing.Color.White
        Me.DG_AN_G.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.DG_AN_G.AppearancePrint.HeaderPanel.Options.UseForeColor = True
        Me.DG_AN_G.GridControl = Me.DG_AN
        Me.DG_AN_G.Name = "DG_AN_G"
        Me.DG_AN_G.OptionsView.ShowGroupPanel = False
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(5, 47)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(513, 23)
        Me.SeparatorControl1.TabIndex = 103
        '
        'GroupControl5
        '
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl5.AppearanceCaption.ForeColor = System.Drawing.Color.SeaGreen
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl5.Controls.Add(Me.BT_DEP)
        Me.GroupControl5.Controls.Add(Me.CBOX_DEP)
        Me.GroupControl5.Controls.Add(Me.Label2)
        Me.GroupControl5.Location = New System.Drawing.Point(347, 182)
        Me.GroupControl5.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(319, 130)
        Me.GroupControl5.TabIndex = 101
        Me.GroupControl5.Text = "Affichage par département"
        '
        'BT_DEP
        '
        Me.BT_DEP.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("", My.Resources.Resources.Search_26)})
        Me.BT_DEP.ForeColor = System.Drawing.Color.SeaGreen
        Me.BT_DEP.Location = New System.Drawing.Point(260, 36)
        Me.BT_DEP.Name = "BT_DEP"
        Me.BT_DEP.Size = New System.Drawing.Size(50, 75)
        Me.BT_DEP.TabIndex = 97
        Me.BT_DEP.Text = "WindowsUIButtonPanel2"
        '
        'CBOX_DEP
        '
        Me.CBOX_DEP.FormattingEnabled = True
        Me.CBOX_DEP.Location = New System.Drawing.Point(115, 59)
        Me.CBOX_DEP.Name = "CBOX_DEP"
        Me.CBOX_DEP.Size = New System.Drawing.Size(139, 21)
        Me.CBOX_DEP.TabIndex = 356
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.SeaGreen
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(14, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 17)
        Me.Label2.TabIndex = 353
        Me.Label2.Text = "Département"
        '
        'GroupControl4
        '
        Me.GroupControl4.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl4.AppearanceCaption.ForeColor = System.Drawing.Color.SeaGreen
        Me.GroupControl4.AppearanceCaption.Options.UseFont = True
        Me.GroupControl4.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl4.Controls.Add(Me.BT_RECH)
        Me.GroupControl4.Controls.Add(Me.Label10)
        Me.GroupControl4.Controls.Add(Me.TB_ID2)
        Me.GroupControl4.Location = New System.Drawing.Point(347, 75)
        Me.GroupControl4.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(319, 101)
        Me.GroupControl4.TabIndex = 100
        Me.GroupControl4.Text = "Recherche par employé"
        '
        'BT_RECH
        '
        Me.BT_RECH.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("", My.Resources.Resources.Search_26)})
        Me.BT_RECH.ForeColor = System.Drawing.Color.SeaGreen
        Me.BT_RECH.Location = New System.Drawing.Point(260, 14)
        Me.BT_RECH.Name = "BT_RECH"
        Me.BT_RECH.Size = New System.Drawing.Size(50, 75)
        Me.BT_RECH.TabIndex = 96
        Me.BT_RECH.Text = "WindowsUIButtonPanel1"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.SeaGreen
        Me.Label10.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(14, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 17)
        Me.Label10.TabIndex = 81
        Me.Label10.Text = "ID Employé"
        '
        'TB_ID2
        '
        Me.TB_ID2.BackColor = System.Drawing.Color.White
        Me.TB_ID2.ForeColor = System.Drawing.Color.SeaGreen
        Me.TB_ID2.Lines = New String() {"Chercher"}
        Me.TB_ID2.Location = New System.Drawing.Point(116, 44)
        Me.TB_ID2.MaxLength = 32767
        Me.TB_ID2.Name = "TB_ID2"
        Me.TB_ID2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_ID2.PromptText = "Chercher"
        Me.TB_ID2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TB_ID2.SelectedText = ""
        Me.TB_ID2.Size = New System.Drawing.Size(138, 23)
        Me.TB_ID2.TabIndex = 80
        Me.TB_ID2.Text = "Chercher"
        Me.TB_ID2.UseCustomBackColor = True
        Me.TB_ID2.UseCustomForeColor = True
        Me.TB_ID2.UseSelectable = True
        '
        'GroupControl3
        '
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl3.AppearanceCaption.ForeColor = System.Drawing.Color.SeaGreen
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl3.Controls.Add(Me.BT_PERIODE)
        Me.GroupControl3.Controls.Add(Me.Label4)
        Me.GroupControl3.Controls.Add(Me.Label3)
        Me.GroupControl3.Controls.Add(Me.D2)
        Me.GroupControl3.Controls.Add(Me.D3)
        Me.GroupControl3.Location = New System.Drawing.Point(11, 181)
        Me.GroupControl3.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(330, 130)
        Me.GroupControl3.TabIndex = 99
        Me.GroupControl3.Text = "Periode"
        '
        'BT_PERIODE
        '
        Me.BT_PERIODE.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("", My.Resources.Resources.Search_26)})
        Me.BT_PERIODE.ForeColor = System.Drawing.Color.SeaGreen
        Me.BT_PERIODE.Location = New System.Drawing.Point(265, 37)
        Me.BT_PERIODE.Name = "BT_PERIODE"
        Me.BT_PERIODE.Size = New System.Drawing.Size(50, 75)
        Me.BT_PERIODE.TabIndex = 96
        Me.BT_PERIODE.Text = "WindowsUIButtonPanel1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.SeaGreen
        Me.Label4.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(7, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 17)
        Me.Label4.TabIndex = 90
        Me.Label4.Text = "Date fin"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.SeaGreen
        Me.Label3.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(7, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 17)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "Date début"
        '
        'D2
        '
        Me.D2.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D2.CalendarTitleBackColor = System.Drawing.Color.SeaGreen
        Me.D2.CalendarTitleForeColor = System.Drawing.Color.White
        Me.D2.FontSize = MetroFramework.MetroDateTimeSize.Small
        Me.D2.Location = New System.Drawing.Point(90, 48)
        Me.D2.MinimumSize = New System.Drawing.Size(0, 25)
        Me.D2.Name = "D2"
        Me.D2.Size = New System.Drawing.Size(169, 25)
        Me.D2.Style = MetroFramework.MetroColorStyle.Lime
        Me.D2.TabIndex = 85
        Me.D2.Theme = MetroFramework.MetroThemeStyle.Light
        Me.D2.UseCustomBackColor = True
        Me.D2.UseCustomForeColor = True
        Me.D2.Value = New Date(2017, 4, 10, 11, 47, 0, 0)
        '
        'D3
        '
        Me.D3.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D3.CalendarTitleBackColor = System.Drawing.Color.SeaGreen
        Me.D3.CalendarTitleForeColor = System.Drawing.Color.White
        Me.D3.FontSize = MetroFramework.MetroDateTimeSize.Small
        Me.D3.Location = New System.Drawing.Point(90, 87)
        Me.D3.MinimumSize = New System.Drawing.Size(0, 25)
        Me.D3.Name = "D3"
        Me.D3.Size = New System.Drawing.Size(169, 25)
        Me.D3.Style = MetroFramework.MetroColorStyle.Lime
        Me.D3.TabIndex = 86
        Me.D3.Theme = MetroFramework.MetroThemeStyle.Light
        Me.D3.UseCustomBackColor = True
        Me.D3.UseCustomForeColor = True
        Me.D3.Value = New Date(2017, 4, 10, 11, 47, 0, 0)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Kozuka Gothic Pro R", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label5.Location = New System.Drawing.Point(19, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(431, 46)
        Me.Label5.TabIndex = 98
        Me.Label5.Text = "PILOTAGE DES ANOMALIES"
        '
        'GroupControl2
        '
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.SeaGreen
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.Controls.Add(Me.BT_DATE)
        Me.GroupControl2.Controls.Add(Me.Label1)
        Me.GroupControl2.Controls.Add(Me.D1)
        Me.GroupControl2.Location = New System.Drawing.Point(11, 74)
        Me.GroupControl2.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(330, 101)
        Me.GroupControl2.TabIndex = 97
        Me.GroupControl2.Text = "Date"
        '
        'BT_DATE
        '
        Me.BT_DATE.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("", My.Resources.Resources.Search_26)})
        Me.BT_DATE.ForeColor = System.Drawing.Color.SeaGreen
        Me.BT_DATE.Location = New System.Drawing.Point(265, 22)
        Me.BT_DATE.Name = "BT_DATE"
        Me.BT_DATE.Size = New System.Drawing.Size(50, 68)
        Me.BT_DATE.TabIndex = 96
        Me.BT_DATE.Text = "WindowsUIButtonPanel1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.SeaGreen
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(13, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 17)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = "Date"
        '
        'D1
        '
        Me.D1.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D1.CalendarTitleBackColor = System.Drawing.Color.SeaGreen
        Me.D1.CalendarTitleForeColor = System.Drawing.Color.White
        Me.D1.FontSize = MetroFramework.MetroDateTimeSize.Small
        Me.D1.Location = New System.Drawing.Point(90, 50)
        Me.D1.MinimumSize = New System.Drawing.Size(0, 25)
        Me.D1.Name = "D1"
        Me.D1.Size = New System.Drawing.Size(169, 25)
        Me.D1.Style = MetroFramework.MetroColorStyle.Lime
        Me.D1.TabIndex = 85
        Me.D1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.D1.UseCustomBackColor = True
        Me.D1.UseCustomForeColor = True
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.BT_Charger)
        Me.GroupControl1.Controls.Add(Me.BT_Enregister)
        Me.GroupControl1.Controls.Add(Me.BT_Export)
        Me.GroupControl1.Controls.Add(Me.BT_imprimer)
        Me.GroupControl1.Controls.Add(Me.BT_annuler)
        Me.GroupControl1.Location = New System.Drawing.Point(672, 47)
        Me.GroupControl1.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(140, 265)
        Me.GroupControl1.TabIndex = 96
        '
        'BT_Charger
        '
        Me.BT_Charger.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.BT_Charger.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.BT_Charger.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.BT_Charger.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BT_Charger.Appearance.ForeColor = System.Drawing.Color.White
        Me.BT_Charger.Appearance.Image = My.Resources.Resources.Search_50
        Me.BT_Charger.Appearance.Options.UseBackColor = True
        Me.BT_Charger.Appearance.Options.UseBorderColor = True
        Me.BT_Charger.Appearance.Options.UseFont = True
        Me.BT_Charger.Appearance.Options.UseForeColor = True
        Me.BT_Charger.Appearance.Options.UseImage = True
        Me.BT_Charger.Appearance.Options.UseTextOptions = True
        Me.BT_Charger.AppearanceDisabled.BackColor = System.Drawing.Color.Navy
        Me.BT_Charger.AppearanceDisabled.BackColor2 = System.Drawing.Color.Navy
        Me.BT_Charger.AppearanceDisabled.BorderColor = System.Drawing.Color.Navy
        Me.BT_Charger.AppearanceDisabled.Options.UseBackColor = True
        Me.BT_Charger.AppearanceDisabled.Options.UseBorderColor = True
        Me.BT_Charger.AppearanceDisabled.Options.UseFont = True
        Me.BT_Charger.AppearanceDisabled.Options.UseForeColor = True
        Me.BT_Charger.AppearanceDisabled.Options.UseImage = True
        Me.BT_Charger.AppearanceDisabled.Options.UseTextOptions = True
        Me.BT_Charger.Image = My.Resources.Resources.Refresh_Shield_Filled_50
        Me.BT_Charger.Location = New System.Drawing.Point(7, 31)
        Me.BT_Charger.LookAndFeel.SkinMaskColor = System.Drawing.Color.Crimson
        Me.BT_Charger.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Crimson
        Me.BT_Charger.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.BT_Charger.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BT_Charger.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BT_Charger.Name = "BT_Charger"
        Me.BT_Charger.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BT_Charger.Size = New System.Drawing.Size(128, 40)
        Me.BT_Charger.TabIndex = 379
        Me.BT_Charger.Text = "Charger"
        '
        'BT_Enregister
        '
        Me.BT_Enregister.Appearance.BackColor = System.Drawing.Color.Navy
        Me.BT_Enregister.Appearance.BackColor2 = System.Drawing.Color.Navy
        Me.BT_Enregister.Appearance.BorderColor = System.Drawing.Color.Navy
        Me.BT_Enregister.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BT_Enregister.Appearance.ForeColor = System.Drawing.Color.White
        Me.BT_Enregister.Appearance.Image = My.Resources.Resources.Search_50
        Me.BT_Enregister.Appearance.Options.UseBackColor = True
        Me.BT_Enregister.Appearance.Options.UseBorderColor = True
        Me.BT_Enregister.Appearance.Options.UseFont = True
        Me.BT_Enregister.Appearance.Options.UseForeColor = True
        Me.BT_Enregister.Appearance.Options.UseImage = True
        Me.BT_Enregister.Appearance.Options.UseTextOptions = True
        Me.BT_Enregister.AppearanceDisabled.BackColor = System.Drawing.Color.Navy
        Me.BT_Enregister.AppearanceDisabled.BackColor2 = System.Drawing.Color.Navy
        Me.BT_Enregister.AppearanceDisabled.BorderColor = System.Drawing.Color.Navy
        Me.BT_Enregister.AppearanceDisabled.Options.UseBackColor = True
        Me.BT_Enregister.AppearanceDisabled.Options.UseBorderColor = True
        Me.BT_Enregister.AppearanceDisabled.Options.UseFont = True
        Me.BT_Enregister.AppearanceDisabled.Options.UseForeColor = True
        Me.BT_Enregister.AppearanceDisabled.Options.UseImage = True
        Me.BT_Enregister.AppearanceDisabled.Options.UseTextOptions = True
        Me.BT_Enregister.Image = My.Resources.Resources.Save_as_26
        Me.BT_Enregister.Location = New System.Drawing.Point(7, 77)
        Me.BT_Enregister.LookAndFeel.SkinMaskColor = System.Drawing.Color.Crimson
        Me.BT_Enregister.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Crimson
        Me.BT_Enregister.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.BT_Enregister.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BT_Enregister.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BT_Enregister.Name = "BT_Enregister"
        Me.BT_Enregister.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BT_Enregister.Size = New System.Drawing.Size(128, 40)
        Me.BT_Enregister.TabIndex = 378
        Me.BT_Enregister.Text = "Enregister"
        '
        'BT_Export
        '
        Me.BT_Export.Appearance.BackColor = System.Drawing.Color.Green
        Me.BT_Export.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.BT_Export.Appearance.BorderColor = System.Drawing.Color.Green
        Me.BT_Export.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BT_Export.Appearance.ForeColor = System.Drawing.Color.White
        Me.BT_Export.Appearance.Image = My.Resources.Resources.Search_50
        Me.BT_Export.Appearance.Options.UseBackColor = True
        Me.BT_Export.Appearance.Options.UseBorderColor = True
        Me.BT_Export.Appearance.Options.UseFont = True
        Me.BT_Export.Appearance.Options.UseForeColor = True
        Me.BT_Export.Appearance.Options.UseImage = True
        Me.BT_Export.Appearance.Options.UseTextOptions = True
        Me.BT_Export.AppearanceDisabled.BackColor = System.Drawing.Color.Green
        Me.BT_Export.AppearanceDisabled.BackColor2 = System.Drawing.Color.Green
        Me.BT_Export.AppearanceDisabled.BorderColor = System.Drawing.Color.Green
        Me.BT_Export.AppearanceDisabled.Options.UseBackColor = True
        Me.BT_Export.AppearanceDisabled.Options.UseBorderColor = True
        Me.BT_Export.AppearanceDisabled.Options.UseFont = True
        Me.BT_Export.AppearanceDisabled.Options.UseForeColor = True
        Me.BT_Export.AppearanceDisabled.Options.UseImage = True
        Me.BT_Export.AppearanceDisabled.Options.UseTextOptions = True
        Me.BT_Export.Image = My.Resources.Resources.Microsoft_Excel_26
        Me.BT_Export.Location = New System.Drawing.Point(7, 123)
        Me.BT_Export.LookAndFeel.SkinMaskColor = System.Drawing.Color.Crimson
        Me.BT_Export.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Crimson
        Me.BT_Export.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.BT_Export.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BT_Export.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BT_Export.Name = "BT_Export"
        Me.BT_Export.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BT_Export.Size = New System.Drawing.Size(128, 40)
        Me.BT_Export.TabIndex = 98
        Me.BT_Export.Text = "Export"
        '
        'BT_imprimer
        '
        Me.BT_imprimer.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer.Appearance.BackColor2 = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BT_imprimer.Appearance.ForeColor = System.Drawing.Color.White
        Me.BT_imprimer.Appearance.Image = My.Resources.Resources.Search_50
        Me.BT_imprimer.Appearance.Options.UseBackColor = True
        Me.BT_imprimer.Appearance.Options.UseBorderColor = True
        Me.BT_imprimer.Appearance.Options.UseFont = True
        Me.BT_imprimer.Appearance.Options.UseForeColor = True
        Me.BT_imprimer.Appearance.Options.UseImage = True
        Me.BT_imprimer.Appearance.Options.UseTextOptions = True
        Me.BT_imprimer.AppearanceDisabled.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer.AppearanceDisabled.BackColor2 = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer.AppearanceDisabled.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer.AppearanceDisabled.Options.UseBackColor = True
        Me.BT_imprimer.AppearanceDisabled.Options.UseBorderColor = True
        Me.BT_imprimer.AppearanceDisabled.Options.UseFont = True
        Me.BT_imprimer.AppearanceDisabled.Options.UseForeColor = True
        Me.BT_imprimer.AppearanceDisabled.Options.UseImage = True
        Me.BT_imprimer.AppearanceDisabled.Options.UseTextOptions = True
        Me.BT_imprimer.Image = My.Resources.Resources.Print_26
        Me.BT_imprimer.Location = New System.Drawing.Point(7, 169)
        Me.BT_imprimer.LookAndFeel.SkinMaskColor = System.Drawing.Color.Crimson
        Me.BT_imprimer.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Crimson
        Me.BT_imprimer.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.BT_imprimer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BT_imprimer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BT_imprimer.Name = "BT_imprimer"
        Me.BT_imprimer.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BT_imprimer.Size = New System.Drawing.Size(128, 40)
        Me.BT_imprimer.TabIndex = 97
        Me.BT_imprimer.Text = "Imprimer"
        '
        'BT_annuler
        '
        Me.BT_annuler.Appearance.BackColor = System.Drawing.Color.Crimson
        Me.BT_annuler.Appearance.BackColor2 = System.Drawing.Color.Crimson
        Me.BT_annuler.Appearance.BorderColor = System.Drawing.Color.Crimson
        Me.BT_annuler.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BT_annuler.Appearance.ForeColor = System.Drawing.Color.White
        Me.BT_annuler.Appearance.Image = My.Resources.Resources.Search_50
        Me.BT_annuler.Appearance.Options.UseBackColor = True
        Me.BT_annuler.Appearance.Options.UseBorderColor = True
        Me.BT_annuler.Appearance.Options.UseFont = True
        Me.BT_annuler.Appearance.Options.UseForeColor = True
        Me.BT_annuler.Appearance.Options.UseImage = True
        Me.BT_annuler.Appearance.Options.UseTextOptions = True
        Me.BT_annuler.AppearanceDisabled.BackColor = System.Drawing.Color.Crimson
        Me.BT_annuler.AppearanceDisabled.BackColor2 = System.Drawing.Color.Crimson
        Me.BT_annuler.AppearanceDisabled.BorderColor = System.Drawing.Color.Crimson
        Me.BT_annuler.AppearanceDisabled.Options.UseBackColor = True
        Me.BT_annuler.AppearanceDisabled.Options.UseBorderColor = True
        Me.BT_annuler.AppearanceDisabled.Options.UseFont = True
        Me.BT_annuler.AppearanceDisabled.Options.UseForeColor = True
        Me.BT_annuler.AppearanceDisabled.Options.UseImage = True
        Me.BT_annuler.AppearanceDisabled.Options.UseTextOptions = True
        Me.BT_annuler.Image = My.Resources.Resources.Cancel_26
        Me.BT_annuler.Location = New System.Drawing.Point(7, 215)
        Me.BT_annuler.LookAndFeel.SkinMaskColor = System.Drawing.Color.Crimson
        Me.BT_annuler.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Crimson
        Me.BT_annuler.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.BT_annuler.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BT_annuler.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BT_annuler.Name = "BT_annuler"
        Me.BT_annuler.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BT_annuler.Size = New System.Drawing.Size(128, 40)
        Me.BT_annuler.TabIndex = 96
        Me.BT_annuler.Text = "Annuler"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Appearance.Header.BackColor = System.Drawing.Color.CornflowerBlue
        Me.XtraTabPage2.Appearance.Header.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.XtraTabPage2.Appearance.Header.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.XtraTabPage2.Appearance.Header.Options.UseBackColor = True
        Me.XtraTabPage2.Appearance.Header.Options.UseBorderColor = True
        Me.XtraTabPage2.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage2.Appearance.Header.Options.UseForeColor = True
        Me.XtraTabPage2.Appearance.Header.Options.UseImage = True
        Me.XtraTabPage2.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage2.Appearance.HeaderActive.BackColor = System.Drawing.Color.CornflowerBlue
        Me.XtraTabPage2.Appearance.HeaderActive.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.XtraTabPage2.Appearance.HeaderActive.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.XtraTabPage2.Appearance.HeaderActive.Options.UseBackColor = True
        Me.XtraTabPage2.Appearance.HeaderActive.Options.UseBorderColor = True
        Me.XtraTabPage2.Appearance.HeaderActive.Options.UseFont = True
        Me.XtraTabPage2.Appearance.HeaderActive.Options.UseForeColor = True
        Me.XtraTabPage2.Appearance.HeaderActive.Options.UseImage = True
        Me.XtraTabPage2.Appearance.HeaderActive.Options.UseTextOptions = True
        Me.XtraTabPage2.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(863, 594)
        Me.XtraTabPage2.Text = "Traitements des absences"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.DG_AN2)
        Me.PanelControl2.Controls.Add(Me.SeparatorControl2)
        Me.PanelControl2.Controls.Add(Me.GroupControl10)
        Me.PanelControl2.Controls.Add(Me.GroupControl9)
        Me.PanelControl2.Controls.Add(Me.GroupControl8)
        Me.PanelControl2.Controls.Add(Me.GroupControl7)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.GroupControl6)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(863, 594)
        Me.PanelControl2.TabIndex = 0
        '
        'DG_AN2
        '
        Me.DG_AN2.Location = New System.Drawing.Point(12, 318)
        Me.DG_AN2.LookAndFeel.SkinMaskColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG_AN2.LookAndFeel.SkinName = "Visual Studio 2013 Blue"
        Me.DG_AN2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DG_AN2.MainView = Me.DG_AN2_G
        Me.DG_AN2.Name = "DG_AN2"
        Me.DG_AN2.Size = New System.Drawing.Size(801, 271)
        Me.DG_AN2.TabIndex = 365
        Me.DG_AN2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.DG_AN2_G})
        '
        'DG_AN2_G
        '
        Me.DG_AN2_G.Appearance.FixedLine.BackColor = System.Drawing.Color.DimGray
        Me.DG_AN2_G.Appearance.FixedLine.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.DG_AN2_G.Appearance.FixedLine.ForeColor = System.Drawing.Color.Navy
        Me.DG_AN2_G.Appearance.FixedLine.Options.UseBackColor = True
        Me.DG_AN2_G.Appearance.FixedLine.Options.UseFont = True
        Me.DG_AN2_G.Appearance.FixedLine.Options.UseForeColor = True
        Me.DG_AN2_G.Appearance.FocusedCell.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DG_AN2_G.Appearance.FocusedCell.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.DG_AN2_G.Appearance.FocusedCell.ForeColor = System.Drawing.Color.DimGray
        Me.DG_AN2_G.Appearance.FocusedCell.Options.UseBackColor = True
        Me.DG_AN2_G.Appearance.FocusedCell.Options.UseFont = True
        Me.DG_AN2_G.Appearance.FocusedCell.Options.UseForeColor = True
        Me.DG_AN2_G.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DG_AN2_G.Appearance.FocusedRow.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.DG_AN2_G.Appearance.FocusedRow.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.DG_AN2_G.Appearance.FocusedRow.Options.UseBackColor = True
        Me.DG_AN2_G.Appearance.FocusedRow.Options.UseFont = True
        Me.DG_AN2_G.Appearance.FocusedRow.Options.UseForeColor = True
        Me.DG_AN2_G.Appearance.GroupPanel.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG_AN2_G.Appearance.GroupPanel.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.DG_AN2_G.Appearance.GroupPanel.Options.UseFont = True
        Me.DG_AN2_G.Appearance.GroupPanel.Options.UseForeColor = True
        Me.DG_AN2_G.Appearance.HeaderPanel.BackColor = System.Drawing.Color.LightGray
        Me.DG_AN2_G.Appearance.HeaderPanel.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG_AN2_G.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.DG_AN2_G.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.DG_AN2_G.Appearance.HeaderPanel.Options.UseFont = True
        Me.DG_AN2_G.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.DG_AN2_G.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.White
        Me.DG_AN2_G.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.DG_AN2_G.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.DG_AN2_G.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.DG_AN2_G.Appearance.HideSelectionRow.Options.UseFont = True
        Me.DG_AN2_G.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.DG_AN2_G.Appearance.HorzLine.BackColor = System.Drawing.Color.CornflowerBlue
        Me.DG_AN2_G.Appearance.HorzLine.Options.UseBackColor = True
        Me.DG_AN2_G.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.DG_AN2_G.Appearance.Preview.Options.UseBackColor = True
        Me.DG_AN2_G.Appearance.RowSeparator.BackColor = System.Drawing.Color.CornflowerBlue
        Me.DG_AN2_G.Appearance.RowSeparator.Options.UseBackColor = True
        Me.DG_AN2_G.Appearance.SelectedRow.BackColor = System.Drawing.Color.Silver
        Me.DG_AN2_G.Appearance.SelectedRow.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.DG_AN2_G.Appearance.SelectedRow.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.DG_AN2_G.Appearance.SelectedRow.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.DG_AN2_G.Appearance.SelectedRow.Options.UseBackColor = True
        Me.DG_AN2_G.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.DG_AN2_G.Appearance.SelectedRow.Options.UseFont = True
        Me.DG_AN2_G.Appearance.SelectedRow.Options.UseForeColor = True
        Me.DG_AN2_G.Appearance.VertLine.BackColor = System.Drawing.Color.CornflowerBlue
        Me.DG_AN2_G.Appearance.VertLine.Options.UseBackColor = True
        Me.DG_AN2_G.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.CornflowerBlue
        Me.DG_AN2_G.AppearancePrint.HeaderPanel.ForeColor = System.Drawing.Color.White
        Me.DG_AN2_G.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.DG_AN2_G.AppearancePrint.HeaderPanel.Options.UseForeColor = True
        Me.DG_AN2_G.GridControl = Me.DG_AN2
        Me.DG_AN2_G.Name = "DG_AN2_G"
        Me.DG_AN2_G.OptionsView.ShowGroupPanel = False
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Location = New System.Drawing.Point(23, 50)
        Me.SeparatorControl2.LookAndFeel.SkinMaskColor = System.Drawing.Color.CornflowerBlue
        Me.SeparatorControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Size = New System.Drawing.Size(489, 23)
        Me.SeparatorControl2.TabIndex = 112
        '
        'GroupControl10
        '
        Me.GroupControl10.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl10.AppearanceCaption.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.GroupControl10.AppearanceCaption.Options.UseFont = True
        Me.GroupControl10.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl10.Controls.Add(Me.BT_DEP2)
        Me.GroupControl10.Controls.Add(Me.Label7)
        Me.GroupControl10.Controls.Add(Me.CBOX_DEP2)
        Me.GroupControl10.Location = New System.Drawing.Point(358, 191)
        Me.GroupControl10.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl10.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl10.Name = "GroupControl10"
        Me.GroupControl10.Size = New System.Drawing.Size(310, 114)
        Me.GroupControl10.TabIndex = 110
        Me.GroupControl10.Text = "Affichage par département"
        '
        'BT_DEP2
        '
        Me.BT_DEP2.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("", My.Resources.Resources.Search_26)})
        Me.BT_DEP2.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.BT_DEP2.Location = New System.Drawing.Point(254, 25)
        Me.BT_DEP2.Name = "BT_DEP2"
        Me.BT_DEP2.Size = New System.Drawing.Size(50, 75)
        Me.BT_DEP2.TabIndex = 108
        Me.BT_DEP2.Text = "WindowsUIButtonPanel2"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label7.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(9, 53)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 17)
        Me.Label7.TabIndex = 353
        Me.Label7.Text = "Département"
        '
        'CBOX_DEP2
        '
        Me.CBOX_DEP2.FormattingEnabled = True
        Me.CBOX_DEP2.Location = New System.Drawing.Point(110, 51)
        Me.CBOX_DEP2.Name = "CBOX_DEP2"
        Me.CBOX_DEP2.Size = New System.Drawing.Size(138, 21)
        Me.CBOX_DEP2.TabIndex = 352
        '
        'GroupControl9
        '
        Me.GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl9.AppearanceCaption.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.GroupControl9.AppearanceCaption.Options.UseFont = True
        Me.GroupControl9.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl9.Controls.Add(Me.BT_RECH2)
        Me.GroupControl9.Controls.Add(Me.Label8)
        Me.GroupControl9.Controls.Add(Me.TB_ID3)
        Me.GroupControl9.Location = New System.Drawing.Point(358, 79)
        Me.GroupControl9.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.Size = New System.Drawing.Size(310, 101)
        Me.GroupControl9.TabIndex = 109
        Me.GroupControl9.Text = "Recherche par employé"
        '
        'BT_RECH2
        '
        Me.BT_RECH2.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("", My.Resources.Resources.Search_26)})
        Me.BT_RECH2.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.BT_RECH2.Location = New System.Drawing.Point(254, 21)
        Me.BT_RECH2.Name = "BT_RECH2"
        Me.BT_RECH2.Size = New System.Drawing.Size(50, 75)
        Me.BT_RECH2.TabIndex = 107
        Me.BT_RECH2.Text = "WindowsUIButtonPanel1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label8.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(9, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(73, 17)
        Me.Label8.TabIndex = 81
        Me.Label8.Text = "ID Employé"
        '
        'TB_ID3
        '
        Me.TB_ID3.BackColor = System.Drawing.Color.White
        Me.TB_ID3.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.TB_ID3.Lines = New String() {"Chercher"}
        Me.TB_ID3.Location = New System.Drawing.Point(110, 42)
        Me.TB_ID3.MaxLength = 32767
        Me.TB_ID3.Name = "TB_ID3"
        Me.TB_ID3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_ID3.PromptText = "Chercher"
        Me.TB_ID3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TB_ID3.SelectedText = ""
        Me.TB_ID3.Size = New System.Drawing.Size(138, 23)
        Me.TB_ID3.TabIndex = 80
        Me.TB_ID3.Text = "Chercher"
        Me.TB_ID3.UseCustomBackColor = True
        Me.TB_ID3.UseCustomForeColor = True
        Me.TB_ID3.UseSelectable = True
        '
        'GroupControl8
        '
        Me.GroupControl8.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl8.AppearanceCaption.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.GroupControl8.AppearanceCaption.Options.UseFont = True
        Me.GroupControl8.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl8.Controls.Add(Me.BT_PERIODE2)
        Me.GroupControl8.Controls.Add(Me.Label11)
        Me.GroupControl8.Controls.Add(Me.Label12)
        Me.GroupControl8.Controls.Add(Me.D22)
        Me.GroupControl8.Controls.Add(Me.D33)
        Me.GroupControl8.Location = New System.Drawing.Point(9, 188)
        Me.GroupControl8.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl8.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl8.Name = "GroupControl8"
        Me.GroupControl8.Size = New System.Drawing.Size(343, 117)
        Me.GroupControl8.TabIndex = 108
        Me.GroupControl8.Text = "Période"
        '
        'BT_PERIODE2
        '
        Me.BT_PERIODE2.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("", My.Resources.Resources.Search_26)})
        Me.BT_PERIODE2.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.BT_PERIODE2.Location = New System.Drawing.Point(278, 35)
        Me.BT_PERIODE2.Name = "BT_PERIODE2"
        Me.BT_PERIODE2.Size = New System.Drawing.Size(50, 68)
        Me.BT_PERIODE2.TabIndex = 105
        Me.BT_PERIODE2.Text = "WindowsUIButtonPanel1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label11.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(11, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 17)
        Me.Label11.TabIndex = 90
        Me.Label11.Text = "Date fin"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label12.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(11, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(77, 17)
        Me.Label12.TabIndex = 87
        Me.Label12.Text = "Date début"
        '
        'D22
        '
        Me.D22.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D22.CalendarTitleBackColor = System.Drawing.Color.CornflowerBlue
        Me.D22.CalendarTitleForeColor = System.Drawing.Color.White
        Me.D22.FontSize = MetroFramework.MetroDateTimeSize.Small
        Me.D22.Location = New System.Drawing.Point(103, 38)
        Me.D22.MinimumSize = New System.Drawing.Size(4, 25)
        Me.D22.Name = "D22"
        Me.D22.Size = New System.Drawing.Size(169, 25)
        Me.D22.Style = MetroFramework.MetroColorStyle.Blue
        Me.D22.TabIndex = 85
        Me.D22.Theme = MetroFramework.MetroThemeStyle.Light
        Me.D22.UseCustomBackColor = True
        Me.D22.UseCustomForeColor = True
        Me.D22.Value = New Date(2017, 4, 10, 11, 47, 0, 0)
        '
        'D33
        '
        Me.D33.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D33.CalendarTitleBackColor = System.Drawing.Color.CornflowerBlue
        Me.D33.CalendarTitleForeColor = System.Drawing.Color.White
        Me.D33.FontSize = MetroFramework.MetroDateTimeSize.Small
        Me.D33.Location = New System.Drawing.Point(103, 78)
        Me.D33.MinimumSize = New System.Drawing.Size(4, 25)
        Me.D33.Name = "D33"
        Me.D33.Size = New System.Drawing.Size(169, 25)
        Me.D33.Style = MetroFramework.MetroColorStyle.Blue
        Me.D33.TabIndex = 86
        Me.D33.Theme = MetroFramework.MetroThemeStyle.Light
        Me.D33.UseCustomBackColor = True
        Me.D33.UseCustomForeColor = True
        Me.D33.Value = New Date(2017, 4, 10, 11, 47, 0, 0)
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl7.AppearanceCaption.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl7.Controls.Add(Me.BT_DATE2)
        Me.GroupControl7.Controls.Add(Me.Label9)
        Me.GroupControl7.Controls.Add(Me.D11)
        Me.GroupControl7.Location = New System.Drawing.Point(9, 79)
        Me.GroupControl7.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(343, 101)
        Me.GroupControl7.TabIndex = 107
        Me.GroupControl7.Text = "Date"
        '
        'BT_DATE2
        '
        Me.BT_DATE2.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("", My.Resources.Resources.Search_26)})
        Me.BT_DATE2.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.BT_DATE2.Location = New System.Drawing.Point(278, 21)
        Me.BT_DATE2.Name = "BT_DATE2"
        Me.BT_DATE2.Size = New System.Drawing.Size(50, 75)
        Me.BT_DATE2.TabIndex = 106
        Me.BT_DATE2.Text = "WindowsUIButtonPanel1"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.CornflowerBlue
        Me.Label9.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(11, 54)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 17)
        Me.Label9.TabIndex = 86
        Me.Label9.Text = "Date"
        '
        'D11
        '
        Me.D11.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.D11.CalendarTitleBackColor = System.Drawing.Color.CornflowerBlue
        Me.D11.CalendarTitleForeColor = System.Drawing.Color.White
        Me.D11.FontSize = MetroFramework.MetroDateTimeSize.Small
        Me.D11.Location = New System.Drawing.Point(103, 46)
        Me.D11.MinimumSize = New System.Drawing.Size(4, 25)
        Me.D11.Name = "D11"
        Me.D11.Size = New System.Drawing.Size(169, 25)
        Me.D11.Style = MetroFramework.MetroColorStyle.Blue
        Me.D11.TabIndex = 85
        Me.D11.Theme = MetroFramework.MetroThemeStyle.Light
        Me.D11.UseCustomBackColor = True
        Me.D11.UseCustomForeColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Kozuka Gothic Pro R", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Label6.Location = New System.Drawing.Point(15, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(497, 46)
        Me.Label6.TabIndex = 106
        Me.Label6.Text = "PILOTAGE DES AUTORISATIONS"
        '
        'GroupControl6
        '
        Me.GroupControl6.Controls.Add(Me.BT_Charger2)
        Me.GroupControl6.Controls.Add(Me.BT_Enregister2)
        Me.GroupControl6.Controls.Add(Me.BT_Export2)
        Me.GroupControl6.Controls.Add(Me.BT_imprimer2)
        Me.GroupControl6.Controls.Add(Me.BT_annuler2)
        Me.GroupControl6.Location = New System.Drawing.Point(674, 44)
        Me.GroupControl6.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl6.Name = "GroupControl6"
        Me.GroupControl6.Size = New System.Drawing.Size(139, 261)
        Me.GroupControl6.TabIndex = 105
        '
        'BT_Charger2
        '
        Me.BT_Charger2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.BT_Charger2.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.BT_Charger2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.BT_Charger2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BT_Charger2.Appearance.ForeColor = System.Drawing.Color.White
        Me.BT_Charger2.Appearance.Image = My.Resources.Resources.Search_50
        Me.BT_Charger2.Appearance.Options.UseBackColor = True
        Me.BT_Charger2.Appearance.Options.UseBorderColor = True
        Me.BT_Charger2.Appearance.Options.UseFont = True
        Me.BT_Charger2.Appearance.Options.UseForeColor = True
        Me.BT_Charger2.Appearance.Options.UseImage = True
        Me.BT_Charger2.Appearance.Options.UseTextOptions = True
        Me.BT_Charger2.AppearanceDisabled.BackColor = System.Drawing.Color.Navy
        Me.BT_Charger2.AppearanceDisabled.BackColor2 = System.Drawing.Color.Navy
        Me.BT_Charger2.AppearanceDisabled.BorderColor = System.Drawing.Color.Navy
        Me.BT_Charger2.AppearanceDisabled.Options.UseBackColor = True
        Me.BT_Charger2.AppearanceDisabled.Options.UseBorderColor = True
        Me.BT_Charger2.AppearanceDisabled.Options.UseFont = True
        Me.BT_Charger2.AppearanceDisabled.Options.UseForeColor = True
        Me.BT_Charger2.AppearanceDisabled.Options.UseImage = True
        Me.BT_Charger2.AppearanceDisabled.Options.UseTextOptions = True
        Me.BT_Charger2.Image = My.Resources.Resources.Refresh_Shield_Filled_50
        Me.BT_Charger2.Location = New System.Drawing.Point(5, 32)
        Me.BT_Charger2.LookAndFeel.SkinMaskColor = System.Drawing.Color.Crimson
        Me.BT_Charger2.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Crimson
        Me.BT_Charger2.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.BT_Charger2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BT_Charger2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BT_Charger2.Name = "BT_Charger2"
        Me.BT_Charger2.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BT_Charger2.Size = New System.Drawing.Size(128, 40)
        Me.BT_Charger2.TabIndex = 384
        Me.BT_Charger2.Text = "Charger"
        '
        'BT_Enregister2
        '
        Me.BT_Enregister2.Appearance.BackColor = System.Drawing.Color.Navy
        Me.BT_Enregister2.Appearance.BackColor2 = System.Drawing.Color.Navy
        Me.BT_Enregister2.Appearance.BorderColor = System.Drawing.Color.Navy
        Me.BT_Enregister2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BT_Enregister2.Appearance.ForeColor = System.Drawing.Color.White
        Me.BT_Enregister2.Appearance.Image = My.Resources.Resources.Search_50
        Me.BT_Enregister2.Appearance.Options.UseBackColor = True
        Me.BT_Enregister2.Appearance.Options.UseBorderColor = True
        Me.BT_Enregister2.Appearance.Options.UseFont = True
        Me.BT_Enregister2.Appearance.Options.UseForeColor = True
        Me.BT_Enregister2.Appearance.Options.UseImage = True
        Me.BT_Enregister2.Appearance.Options.UseTextOptions = True
        Me.BT_Enregister2.AppearanceDisabled.BackColor = System.Drawing.Color.Navy
        Me.BT_Enregister2.AppearanceDisabled.BackColor2 = System.Drawing.Color.Navy
        Me.BT_Enregister2.AppearanceDisabled.BorderColor = System.Drawing.Color.Navy
        Me.BT_Enregister2.AppearanceDisabled.Options.UseBackColor = True
        Me.BT_Enregister2.AppearanceDisabled.Options.UseBorderColor = True
        Me.BT_Enregister2.AppearanceDisabled.Options.UseFont = True
        Me.BT_Enregister2.AppearanceDisabled.Options.UseForeColor = True
        Me.BT_Enregister2.AppearanceDisabled.Options.UseImage = True
        Me.BT_Enregister2.AppearanceDisabled.Options.UseTextOptions = True
        Me.BT_Enregister2.Image = My.Resources.Resources.Save_as_26
        Me.BT_Enregister2.Location = New System.Drawing.Point(5, 78)
        Me.BT_Enregister2.LookAndFeel.SkinMaskColor = System.Drawing.Color.Crimson
        Me.BT_Enregister2.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Crimson
        Me.BT_Enregister2.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.BT_Enregister2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BT_Enregister2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BT_Enregister2.Name = "BT_Enregister2"
        Me.BT_Enregister2.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BT_Enregister2.Size = New System.Drawing.Size(128, 40)
        Me.BT_Enregister2.TabIndex = 383
        Me.BT_Enregister2.Text = "Enregistrer"
        '
        'BT_Export2
        '
        Me.BT_Export2.Appearance.BackColor = System.Drawing.Color.Green
        Me.BT_Export2.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.BT_Export2.Appearance.BorderColor = System.Drawing.Color.Green
        Me.BT_Export2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BT_Export2.Appearance.ForeColor = System.Drawing.Color.White
        Me.BT_Export2.Appearance.Image = My.Resources.Resources.Search_50
        Me.BT_Export2.Appearance.Options.UseBackColor = True
        Me.BT_Export2.Appearance.Options.UseBorderColor = True
        Me.BT_Export2.Appearance.Options.UseFont = True
        Me.BT_Export2.Appearance.Options.UseForeColor = True
        Me.BT_Export2.Appearance.Options.UseImage = True
        Me.BT_Export2.Appearance.Options.UseTextOptions = True
        Me.BT_Export2.AppearanceDisabled.BackColor = System.Drawing.Color.Green
        Me.BT_Export2.AppearanceDisabled.BackColor2 = System.Drawing.Color.Green
        Me.BT_Export2.AppearanceDisabled.BorderColor = System.Drawing.Color.Green
        Me.BT_Export2.AppearanceDisabled.Options.UseBackColor = True
        Me.BT_Export2.AppearanceDisabled.Options.UseBorderColor = True
        Me.BT_Export2.AppearanceDisabled.Options.UseFont = True
        Me.BT_Export2.AppearanceDisabled.Options.UseForeColor = True
        Me.BT_Export2.AppearanceDisabled.Options.UseImage = True
        Me.BT_Export2.AppearanceDisabled.Options.UseTextOptions = True
        Me.BT_Export2.Image = My.Resources.Resources.Microsoft_Excel_26
        Me.BT_Export2.Location = New System.Drawing.Point(5, 124)
        Me.BT_Export2.LookAndFeel.SkinMaskColor = System.Drawing.Color.Crimson
        Me.BT_Export2.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Crimson
        Me.BT_Export2.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.BT_Export2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BT_Export2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BT_Export2.Name = "BT_Export2"
        Me.BT_Export2.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BT_Export2.Size = New System.Drawing.Size(128, 40)
        Me.BT_Export2.TabIndex = 382
        Me.BT_Export2.Text = "Export"
        '
        'BT_imprimer2
        '
        Me.BT_imprimer2.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer2.Appearance.BackColor2 = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer2.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BT_imprimer2.Appearance.ForeColor = System.Drawing.Color.White
        Me.BT_imprimer2.Appearance.Image = My.Resources.Resources.Search_50
        Me.BT_imprimer2.Appearance.Options.UseBackColor = True
        Me.BT_imprimer2.Appearance.Options.UseBorderColor = True
        Me.BT_imprimer2.Appearance.Options.UseFont = True
        Me.BT_imprimer2.Appearance.Options.UseForeColor = True
        Me.BT_imprimer2.Appearance.Options.UseImage = True
        Me.BT_imprimer2.Appearance.Options.UseTextOptions = True
        Me.BT_imprimer2.AppearanceDisabled.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer2.AppearanceDisabled.BackColor2 = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer2.AppearanceDisabled.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer2.AppearanceDisabled.Options.UseBackColor = True
        Me.BT_imprimer2.AppearanceDisabled.Options.UseBorderColor = True
        Me.BT_imprimer2.AppearanceDisabled.Options.UseFont = True
        Me.BT_imprimer2.AppearanceDisabled.Options.UseForeColor = True
        Me.BT_imprimer2.AppearanceDisabled.Options.UseImage = True
        Me.BT_imprimer2.AppearanceDisabled.Options.UseTextOptions = True
        Me.BT_imprimer2.Image = My.Resources.Resources.Print_26
        Me.BT_imprimer2.Location = New System.Drawing.Point(6, 170)
        Me.BT_imprimer2.LookAndFeel.SkinMaskColor = System.Drawing.Color.Crimson
        Me.BT_imprimer2.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Crimson
        Me.BT_imprimer2.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.BT_imprimer2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BT_imprimer2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BT_imprimer2.Name = "BT_imprimer2"
        Me.BT_imprimer2.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BT_imprimer2.Size = New System.Drawing.Size(128, 40)
        Me.BT_imprimer2.TabIndex = 381
        Me.BT_imprimer2.Text = "Imprimer"
        '
        'BT_annuler2
        '
        Me.BT_annuler2.Appearance.BackColor = System.Drawing.Color.Crimson
        Me.BT_annuler2.Appearance.BackColor2 = System.Drawing.Color.Crimson
        Me.BT_annuler2.Appearance.BorderColor = System.Drawing.Color.Crimson
        Me.BT_annuler2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BT_annuler2.Appearance.ForeColor = System.Drawing.Color.White
        Me.BT_annuler2.Appearance.Image = My.Resources.Resources.Search_50
        Me.BT_annuler2.Appearance.Options.UseBackColor = True
        Me.BT_annuler2.Appearance.Options.UseBorderColor = True
        Me.BT_annuler2.Appearance.Options.UseFont = True
        Me.BT_annuler2.Appearance.Options.UseForeColor = True
        Me.BT_annuler2.Appearance.Options.UseImage = True
        Me.BT_annuler2.Appearance.Options.UseTextOptions = True
        Me.BT_annuler2.AppearanceDisabled.BackColor = System.Drawing.Color.Crimson
        Me.BT_annuler2.AppearanceDisabled.BackColor2 = System.Drawing.Color.Crimson
        Me.BT_annuler2.AppearanceDisabled.BorderColor = System.Drawing.Color.Crimson
        Me.BT_annuler2.AppearanceDisabled.Options.UseBackColor = True
        Me.BT_annuler2.AppearanceDisabled.Options.UseBorderColor = True
        Me.BT_annuler2.AppearanceDisabled.Options.UseFont = True
        Me.BT_annuler2.AppearanceDisabled.Options.UseForeColor = True
        Me.BT_annuler2.AppearanceDisabled.Options.UseImage = True
        Me.BT_annuler2.AppearanceDisabled.Options.UseTextOptions = True
        Me.BT_annuler2.Image = My.Resources.Resources.Cancel_26
        Me.BT_annuler2.Location = New System.Drawing.Point(6, 216)
        Me.BT_annuler2.LookAndFeel.SkinMaskColor = System.Drawing.Color.Crimson
        Me.BT_annuler2.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Crimson
        Me.BT_annuler2.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.BT_annuler2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BT_annuler2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BT_annuler2.Name = "BT_annuler2"
        Me.BT_annuler2.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BT_annuler2.Size = New System.Drawing.Size(128, 40)
        Me.BT_annuler2.TabIndex = 380
        Me.BT_annuler2.Text = "Annuler"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Appearance.Header.BackColor = System.Drawing.Color.DarkGray
        Me.XtraTabPage3.Appearance.Header.Options.UseBackColor = True
        Me.XtraTabPage3.Appearance.Header.Options.UseBorderColor = True
        Me.XtraTabPage3.Appearance.Header.Options.UseFont = True
        Me.XtraTabPage3.Appearance.Header.Options.UseForeColor = True
        Me.XtraTabPage3.Appearance.Header.Options.UseImage = True
        Me.XtraTabPage3.Appearance.Header.Options.UseTextOptions = True
        Me.XtraTabPage3.Appearance.HeaderActive.BackColor = System.Drawing.Color.DimGray
        Me.XtraTabPage3.Appearance.HeaderActive.Options.UseBackColor = True
        Me.XtraTabPage3.Appearance.HeaderActive.Options.UseBorderColor = True
        Me.XtraTabPage3.Appearance.HeaderActive.Options.UseFont = True
        Me.XtraTabPage3.Appearance.HeaderActive.Options.UseImage = True
        Me.XtraTabPage3.Appearance.HeaderActive.Options.UseTextOptions = True
        Me.XtraTabPage3.Appearance.HeaderDisabled.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XtraTabPage3.Appearance.HeaderDisabled.Options.UseBackColor = True
        Me.XtraTabPage3.Appearance.PageClient.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.XtraTabPage3.Appearance.PageClient.Options.UseBorderColor = True
        Me.XtraTabPage3.Appearance.PageClient.Options.UseFont = True
        Me.XtraTabPage3.Appearance.PageClient.Options.UseForeColor = True
        Me.XtraTabPage3.Controls.Add(Me.PanelControl6)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(863, 594)
        Me.XtraTabPage3.Text = "Traitements des conges"
        '
        'PanelControl6
        '
        Me.PanelControl6.Controls.Add(Me.DG_AN4)
        Me.PanelControl6.Controls.Add(Me.DG_AN3)
        Me.PanelControl6.Controls.Add(Me.FP_CALD)
        Me.PanelControl6.Controls.Add(Me.Label19)
        Me.PanelControl6.Controls.Add(Me.GroupControl23)
        Me.PanelControl6.Controls.Add(Me.SeparatorControl4)
        Me.PanelControl6.Controls.Add(Me.Label20)
        Me.PanelControl6.Controls.Add(Me.GroupControl24)
        Me.PanelControl6.Controls.Add(Me.GroupControl25)
        Me.PanelControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl6.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(863, 594)
        Me.PanelControl6.TabIndex = 104
        '
        'DG_AN4
        '
        Me.DG_AN4.Location = New System.Drawing.Point(404, 266)
        Me.DG_AN4.LookAndFeel.SkinMaskColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG_AN4.LookAndFeel.SkinName = "Visual Studio 2013 Blue"
        Me.DG_AN4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DG_AN4.MainView = Me.DG_AN4_G
        Me.DG_AN4.Name = "DG_AN4"
        Me.DG_AN4.Size = New System.Drawing.Size(452, 322)
        Me.DG_AN4.TabIndex = 366
        Me.DG_AN4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.DG_AN4_G})
        '
        'DG_AN4_G
        '
        Me.DG_AN4_G.Appearance.FixedLine.BackColor = System.Drawing.Color.DimGray
        Me.DG_AN4_G.Appearance.FixedLine.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.DG_AN4_G.Appearance.FixedLine.ForeColor = System.Drawing.Color.Navy
        Me.DG_AN4_G.Appearance.FixedLine.Options.UseBackColor = True
        Me.DG_AN4_G.Appearance.FixedLine.Options.UseFont = True
        Me.DG_AN4_G.Appearance.FixedLine.Options.UseForeColor = True
        Me.DG_AN4_G.Appearance.FocusedCell.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DG_AN4_G.Appearance.FocusedCell.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.DG_AN4_G.Appearance.FocusedCell.ForeColor = System.Drawing.Color.DimGray
        Me.DG_AN4_G.Appearance.FocusedCell.Options.UseBackColor = True
        Me.DG_AN4_G.Appearance.FocusedCell.Options.UseFont = True
        Me.DG_AN4_G.Appearance.FocusedCell.Options.UseForeColor = True
        Me.DG_AN4_G.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DG_AN4_G.Appearance.FocusedRow.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.DG_AN4_G.Appearance.FocusedRow.ForeColor = System.Drawing.Color.DimGray
        Me.DG_AN4_G.Appearance.FocusedRow.Options.UseBackColor = True
        Me.DG_AN4_G.Appearance.FocusedRow.Options.UseFont = True
        Me.DG_AN4_G.Appearance.FocusedRow.Options.UseForeColor = True
        Me.DG_AN4_G.Appearance.GroupPanel.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG_AN4_G.Appearance.GroupPanel.ForeColor = System.Drawing.Color.DimGray
        Me.DG_AN4_G.Appearance.GroupPanel.Options.UseFont = True
        Me.DG_AN4_G.Appearance.GroupPanel.Options.UseForeColor = True
        Me.DG_AN4_G.Appearance.HeaderPanel.BackColor = System.Drawing.Color.LightGray
        Me.DG_AN4_G.Appearance.HeaderPanel.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG_AN4_G.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.DimGray
        Me.DG_AN4_G.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.DG_AN4_G.Appearance.HeaderPanel.Options.UseFont = True
        Me.DG_AN4_G.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.DG_AN4_G.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.White
        Me.DG_AN4_G.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.DG_AN4_G.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.DimGray
        Me.DG_AN4_G.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.DG_AN4_G.Appearance.HideSelectionRow.Options.UseFont = True
        Me.DG_AN4_G.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.DG_AN4_G.Appearance.HorzLine.BackColor = System.Drawing.Color.DimGray
        Me.DG_AN4_G.Appearance.HorzLine.Options.UseBackColor = True
        Me.DG_AN4_G.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.DG_AN4_G.Appearance.Preview.Options.UseBackColor = True
        Me.DG_AN4_G.Appearance.RowSeparator.BackColor = System.Drawing.Color.DimGray
        Me.DG_AN4_G.Appearance.RowSeparator.Options.UseBackColor = True
        Me.DG_AN4_G.Appearance.SelectedRow.BackColor = System.Drawing.Color.Silver
        Me.DG_AN4_G.Appearance.SelectedRow.BorderColor = System.Drawing.Color.DimGray
        Me.DG_AN4_G.Appearance.SelectedRow.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.DG_AN4_G.Appearance.SelectedRow.ForeColor = System.Drawing.Color.DimGray
        Me.DG_AN4_G.Appearance.SelectedRow.Options.UseBackColor = True
        Me.DG_AN4_G.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.DG_AN4_G.Appearance.SelectedRow.Options.UseFont = True
        Me.DG_AN4_G.Appearance.SelectedRow.Options.UseForeColor = True
        Me.DG_AN4_G.Appearance.VertLine.BackColor = System.Drawing.Color.DimGray
        Me.DG_AN4_G.Appearance.VertLine.Options.UseBackColor = True
        Me.DG_AN4_G.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.DimGray
        Me.DG_AN4_G.AppearancePrint.HeaderPanel.ForeColor = System.Drawing.Color.White
        Me.DG_AN4_G.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.DG_AN4_G.AppearancePrint.HeaderPanel.Options.UseForeColor = True
        Me.DG_AN4_G.GridControl = Me.DG_AN4
        Me.DG_AN4_G.Name = "DG_AN4_G"
        Me.DG_AN4_G.OptionsView.ShowGroupPanel = False
        '
        'DG_AN3
        '
        Me.DG_AN3.Location = New System.Drawing.Point(21, 265)
        Me.DG_AN3.LookAndFeel.SkinMaskColor = System.Drawing.SystemColors.InactiveBorder
        Me.DG_AN3.LookAndFeel.SkinName = "Visual Studio 2013 Blue"
        Me.DG_AN3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DG_AN3.MainView = Me.DG_AN3_G
        Me.DG_AN3.Name = "DG_AN3"
        Me.DG_AN3.Size = New System.Drawing.Size(377, 324)
        Me.DG_AN3.TabIndex = 365
        Me.DG_AN3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.DG_AN3_G})
        '
        'DG_AN3_G
        '
        Me.DG_AN3_G.Appearance.FixedLine.BackColor = System.Drawing.Color.DimGray
        Me.DG_AN3_G.Appearance.FixedLine.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.DG_AN3_G.Appearance.FixedLine.ForeColor = System.Drawing.Color.Navy
        Me.DG_AN3_G.Appearance.FixedLine.Options.UseBackColor = True
        Me.DG_AN3_G.Appearance.FixedLine.Options.UseFont = True
        Me.DG_AN3_G.Appearance.FixedLine.Options.UseForeColor = True
        Me.DG_AN3_G.Appearance.FocusedCell.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DG_AN3_G.Appearance.FocusedCell.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.DG_AN3_G.Appearance.FocusedCell.ForeColor = System.Drawing.Color.DimGray
        Me.DG_AN3_G.Appearance.FocusedCell.Options.UseBackColor = True
        Me.DG_AN3_G.Appearance.FocusedCell.Options.UseFont = True
        Me.DG_AN3_G.Appearance.FocusedCell.Options.UseForeColor = True
        Me.DG_AN3_G.Appearance.FocusedRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DG_AN3_G.Appearance.FocusedRow.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.DG_AN3_G.Appearance.FocusedRow.ForeColor = System.Drawing.Color.DimGray
        Me.DG_AN3_G.Appearance.FocusedRow.Options.UseBackColor = True
        Me.DG_AN3_G.Appearance.FocusedRow.Options.UseFont = True
        Me.DG_AN3_G.Appearance.FocusedRow.Options.UseForeColor = True
        Me.DG_AN3_G.Appearance.GroupPanel.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG_AN3_G.Appearance.GroupPanel.ForeColor = System.Drawing.Color.DimGray
        Me.DG_AN3_G.Appearance.GroupPanel.Options.UseFont = True
        Me.DG_AN3_G.Appearance.GroupPanel.Options.UseForeColor = True
        Me.DG_AN3_G.Appearance.HeaderPanel.BackColor = System.Drawing.Color.LightGray
        Me.DG_AN3_G.Appearance.HeaderPanel.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DG_AN3_G.Appearance.HeaderPanel.ForeColor = System.Drawing.Color.DimGray
        Me.DG_AN3_G.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.DG_AN3_G.Appearance.HeaderPanel.Options.UseFont = True
        Me.DG_AN3_G.Appearance.HeaderPanel.Options.UseForeColor = True
        Me.DG_AN3_G.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.White
        Me.DG_AN3_G.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.DG_AN3_G.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.DimGray
        Me.DG_AN3_G.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.DG_AN3_G.Appearance.HideSelectionRow.Options.UseFont = True
        Me.DG_AN3_G.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.DG_AN3_G.Appearance.HorzLine.BackColor = System.Drawing.Color.DimGray
        Me.DG_AN3_G.Appearance.HorzLine.Options.UseBackColor = True
        Me.DG_AN3_G.Appearance.Preview.BackColor = System.Drawing.Color.White
        Me.DG_AN3_G.Appearance.Preview.Options.UseBackColor = True
        Me.DG_AN3_G.Appearance.RowSeparator.BackColor = System.Drawing.Color.DimGray
        Me.DG_AN3_G.Appearance.RowSeparator.Options.UseBackColor = True
        Me.DG_AN3_G.Appearance.SelectedRow.BackColor = System.Drawing.Color.Silver
        Me.DG_AN3_G.Appearance.SelectedRow.BorderColor = System.Drawing.Color.DimGray
        Me.DG_AN3_G.Appearance.SelectedRow.Font = New System.Drawing.Font("Century Gothic", 8.25!)
        Me.DG_AN3_G.Appearance.SelectedRow.ForeColor = System.Drawing.Color.DimGray
        Me.DG_AN3_G.Appearance.SelectedRow.Options.UseBackColor = True
        Me.DG_AN3_G.Appearance.SelectedRow.Options.UseBorderColor = True
        Me.DG_AN3_G.Appearance.SelectedRow.Options.UseFont = True
        Me.DG_AN3_G.Appearance.SelectedRow.Options.UseForeColor = True
        Me.DG_AN3_G.Appearance.VertLine.BackColor = System.Drawing.Color.DimGray
        Me.DG_AN3_G.Appearance.VertLine.Options.UseBackColor = True
        Me.DG_AN3_G.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.DimGray
        Me.DG_AN3_G.AppearancePrint.HeaderPanel.ForeColor = System.Drawing.Color.White
        Me.DG_AN3_G.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.DG_AN3_G.AppearancePrint.HeaderPanel.Options.UseForeColor = True
        Me.DG_AN3_G.GridControl = Me.DG_AN3
        Me.DG_AN3_G.Name = "DG_AN3_G"
        Me.DG_AN3_G.OptionsView.ShowGroupPanel = False
        '
        'FP_CALD
        '
        Me.FP_CALD.Controls.Add(Me.DateNavigator3)
        Me.FP_CALD.Location = New System.Drawing.Point(308, 111)
        Me.FP_CALD.Name = "FP_CALD"
        Me.FP_CALD.OwnerControl = Me.Label19
        Me.FP_CALD.Size = New System.Drawing.Size(212, 254)
        Me.FP_CALD.TabIndex = 102
        '
        'DateNavigator3
        '
        Me.DateNavigator3.AllowAnimatedContentChange = True
        Me.DateNavigator3.CalendarAppearance.DayCellSpecial.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.DateNavigator3.CalendarAppearance.DayCellSpecial.Options.UseFont = True
        Me.DateNavigator3.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateNavigator3.DateTime = New Date(0)
        Me.DateNavigator3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DateNavigator3.EditValue = New Date(0)
        Me.DateNavigator3.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.DateNavigator3.Location = New System.Drawing.Point(0, 0)
        Me.DateNavigator3.LookAndFeel.SkinName = "Office 2016 Dark"
        Me.DateNavigator3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DateNavigator3.Name = "DateNavigator3"
        Me.DateNavigator3.Size = New System.Drawing.Size(212, 254)
        Me.DateNavigator3.TabIndex = 3
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.DimGray
        Me.Label19.Font = New System.Drawing.Font("Kozuka Gothic Pro R", 12.0!)
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(359, 86)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(86, 22)
        Me.Label19.TabIndex = 101
        Me.Label19.Text = "Calendrier"
        '
        'GroupControl23
        '
        Me.GroupControl23.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl23.AppearanceCaption.ForeColor = System.Drawing.Color.DimGray
        Me.GroupControl23.AppearanceCaption.Options.UseFont = True
        Me.GroupControl23.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl23.Controls.Add(Me.BT_Charger4)
        Me.GroupControl23.Controls.Add(Me.BT_Export4)
        Me.GroupControl23.Controls.Add(Me.BT_imprimer4)
        Me.GroupControl23.Controls.Add(Me.BT_annuler4)
        Me.GroupControl23.Location = New System.Drawing.Point(654, 39)
        Me.GroupControl23.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl23.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl23.Name = "GroupControl23"
        Me.GroupControl23.Size = New System.Drawing.Size(137, 218)
        Me.GroupControl23.TabIndex = 100
        Me.GroupControl23.Text = "Calendrier"
        '
        'BT_Charger4
        '
        Me.BT_Charger4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.BT_Charger4.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.BT_Charger4.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.BT_Charger4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BT_Charger4.Appearance.ForeColor = System.Drawing.Color.White
        Me.BT_Charger4.Appearance.Image = My.Resources.Resources.Search_50
        Me.BT_Charger4.Appearance.Options.UseBackColor = True
        Me.BT_Charger4.Appearance.Options.UseBorderColor = True
        Me.BT_Charger4.Appearance.Options.UseFont = True
        Me.BT_Charger4.Appearance.Options.UseForeColor = True
        Me.BT_Charger4.Appearance.Options.UseImage = True
        Me.BT_Charger4.Appearance.Options.UseTextOptions = True
        Me.BT_Charger4.AppearanceDisabled.BackColor = System.Drawing.Color.Navy
        Me.BT_Charger4.AppearanceDisabled.BackColor2 = System.Drawing.Color.Navy
        Me.BT_Charger4.AppearanceDisabled.BorderColor = System.Drawing.Color.Navy
        Me.BT_Charger4.AppearanceDisabled.Options.UseBackColor = True
        Me.BT_Charger4.AppearanceDisabled.Options.UseBorderColor = True
        Me.BT_Charger4.AppearanceDisabled.Options.UseFont = True
        Me.BT_Charger4.AppearanceDisabled.Options.UseForeColor = True
        Me.BT_Charger4.AppearanceDisabled.Options.UseImage = True
        Me.BT_Charger4.AppearanceDisabled.Options.UseTextOptions = True
        Me.BT_Charger4.Image = My.Resources.Resources.Refresh_Shield_Filled_50
        Me.BT_Charger4.Location = New System.Drawing.Point(5, 29)
        Me.BT_Charger4.LookAndFeel.SkinMaskColor = System.Drawing.Color.Crimson
        Me.BT_Charger4.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Crimson
        Me.BT_Charger4.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.BT_Charger4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BT_Charger4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BT_Charger4.Name = "BT_Charger4"
        Me.BT_Charger4.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BT_Charger4.Size = New System.Drawing.Size(127, 40)
        Me.BT_Charger4.TabIndex = 379
        Me.BT_Charger4.Text = "Charger"
        '
        'BT_Export4
        '
        Me.BT_Export4.Appearance.BackColor = System.Drawing.Color.Green
        Me.BT_Export4.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.BT_Export4.Appearance.BorderColor = System.Drawing.Color.Green
        Me.BT_Export4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BT_Export4.Appearance.ForeColor = System.Drawing.Color.White
        Me.BT_Export4.Appearance.Image = My.Resources.Resources.Search_50
        Me.BT_Export4.Appearance.Options.UseBackColor = True
        Me.BT_Export4.Appearance.Options.UseBorderColor = True
        Me.BT_Export4.Appearance.Options.UseFont = True
        Me.BT_Export4.Appearance.Options.UseForeColor = True
        Me.BT_Export4.Appearance.Options.UseImage = True
        Me.BT_Export4.Appearance.Options.UseTextOptions = True
        Me.BT_Export4.AppearanceDisabled.BackColor = System.Drawing.Color.Green
        Me.BT_Export4.AppearanceDisabled.BackColor2 = System.Drawing.Color.Green
        Me.BT_Export4.AppearanceDisabled.BorderColor = System.Drawing.Color.Green
        Me.BT_Export4.AppearanceDisabled.Options.UseBackColor = True
        Me.BT_Export4.AppearanceDisabled.Options.UseBorderColor = True
        Me.BT_Export4.AppearanceDisabled.Options.UseFont = True
        Me.BT_Export4.AppearanceDisabled.Options.UseForeColor = True
        Me.BT_Export4.AppearanceDisabled.Options.UseImage = True
        Me.BT_Export4.AppearanceDisabled.Options.UseTextOptions = True
        Me.BT_Export4.Image = My.Resources.Resources.Microsoft_Excel_26
        Me.BT_Export4.Location = New System.Drawing.Point(5, 75)
        Me.BT_Export4.LookAndFeel.SkinMaskColor = System.Drawing.Color.Crimson
        Me.BT_Export4.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Crimson
        Me.BT_Export4.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.BT_Export4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BT_Export4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BT_Export4.Name = "BT_Export4"
        Me.BT_Export4.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BT_Export4.Size = New System.Drawing.Size(127, 40)
        Me.BT_Export4.TabIndex = 98
        Me.BT_Export4.Text = "Export"
        '
        'BT_imprimer4
        '
        Me.BT_imprimer4.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer4.Appearance.BackColor2 = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer4.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BT_imprimer4.Appearance.ForeColor = System.Drawing.Color.White
        Me.BT_imprimer4.Appearance.Image = My.Resources.Resources.Search_50
        Me.BT_imprimer4.Appearance.Options.UseBackColor = True
        Me.BT_imprimer4.Appearance.Options.UseBorderColor = True
        Me.BT_imprimer4.Appearance.Options.UseFont = True
        Me.BT_imprimer4.Appearance.Options.UseForeColor = True
        Me.BT_imprimer4.Appearance.Options.UseImage = True
        Me.BT_imprimer4.Appearance.Options.UseTextOptions = True
        Me.BT_imprimer4.AppearanceDisabled.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer4.AppearanceDisabled.BackColor2 = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer4.AppearanceDisabled.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer4.AppearanceDisabled.Options.UseBackColor = True
        Me.BT_imprimer4.AppearanceDisabled.Options.UseBorderColor = True
        Me.BT_imprimer4.AppearanceDisabled.Options.UseFont = True
        Me.BT_imprimer4.AppearanceDisabled.Options.UseForeColor = True
        Me.BT_imprimer4.AppearanceDisabled.Options.UseImage = True
        Me.BT_imprimer4.AppearanceDisabled.Options.UseTextOptions = True
        Me.BT_imprimer4.Image = My.Resources.Resources.Print_26
        Me.BT_imprimer4.Location = New System.Drawing.Point(5, 121)
        Me.BT_imprimer4.LookAndFeel.SkinMaskColor = System.Drawing.Color.Crimson
        Me.BT_imprimer4.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Crimson
        Me.BT_imprimer4.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.BT_imprimer4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BT_imprimer4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BT_imprimer4.Name = "BT_imprimer4"
        Me.BT_imprimer4.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BT_imprimer4.Size = New System.Drawing.Size(127, 40)
        Me.BT_imprimer4.TabIndex = 97
        Me.BT_imprimer4.Text = "Imprimer"
        '
        'BT_annuler4
        '
        Me.BT_annuler4.Appearance.BackColor = System.Drawing.Color.Crimson
        Me.BT_annuler4.Appearance.BackColor2 = System.Drawing.Color.Crimson
        Me.BT_annuler4.Appearance.BorderColor = System.Drawing.Color.Crimson
        Me.BT_annuler4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BT_annuler4.Appearance.ForeColor = System.Drawing.Color.White
        Me.BT_annuler4.Appearance.Image = My.Resources.Resources.Search_50
        Me.BT_annuler4.Appearance.Options.UseBackColor = True
        Me.BT_annuler4.Appearance.Options.UseBorderColor = True
        Me.BT_annuler4.Appearance.Options.UseFont = True
        Me.BT_annuler4.Appearance.Options.UseForeColor = True
        Me.BT_annuler4.Appearance.Options.UseImage = True
        Me.BT_annuler4.Appearance.Options.UseTextOptions = True
        Me.BT_annuler4.AppearanceDisabled.BackColor = System.Drawing.Color.Crimson
        Me.BT_annuler4.AppearanceDisabled.BackColor2 = System.Drawing.Color.Crimson
        Me.BT_annuler4.AppearanceDisabled.BorderColor = System.Drawing.Color.Crimson
        Me.BT_annuler4.AppearanceDisabled.Options.UseBackColor = True
        Me.BT_annuler4.AppearanceDisabled.Options.UseBorderColor = True
        Me.BT_annuler4.AppearanceDisabled.Options.UseFont = True
        Me.BT_annuler4.AppearanceDisabled.Options.UseForeColor = True
        Me.BT_annuler4.AppearanceDisabled.Options.UseImage = True
        Me.BT_annuler4.AppearanceDisabled.Options.UseTextOptions = True
        Me.BT_annuler4.Image = My.Resources.Resources.Cancel_26
        Me.BT_annuler4.Location = New System.Drawing.Point(5, 168)
        Me.BT_annuler4.LookAndFeel.SkinMaskColor = System.Drawing.Color.Crimson
        Me.BT_annuler4.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Crimson
        Me.BT_annuler4.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.BT_annuler4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BT_annuler4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BT_annuler4.Name = "BT_annuler4"
        Me.BT_annuler4.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BT_annuler4.Size = New System.Drawing.Size(127, 40)
        Me.BT_annuler4.TabIndex = 96
        Me.BT_annuler4.Text = "Annuler"
        '
        'SeparatorControl4
        '
        Me.SeparatorControl4.Location = New System.Drawing.Point(216, 44)
        Me.SeparatorControl4.Name = "SeparatorControl4"
        Me.SeparatorControl4.Size = New System.Drawing.Size(394, 23)
        Me.SeparatorControl4.TabIndex = 99
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Kozuka Gothic Pro R", 25.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.Location = New System.Drawing.Point(235, 5)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(375, 46)
        Me.Label20.TabIndex = 98
        Me.Label20.Text = "PILOTAGE DES CONGES"
        '
        'GroupControl24
        '
        Me.GroupControl24.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl24.AppearanceCaption.Options.UseFont = True
        Me.GroupControl24.Controls.Add(Me.Label17)
        Me.GroupControl24.Controls.Add(Me.Label22)
        Me.GroupControl24.Controls.Add(Me.BT_iD)
        Me.GroupControl24.Controls.Add(Me.Label23)
        Me.GroupControl24.Controls.Add(Me.TB_ID4)
        Me.GroupControl24.Location = New System.Drawing.Point(149, 127)
        Me.GroupControl24.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl24.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl24.Name = "GroupControl24"
        Me.GroupControl24.Size = New System.Drawing.Size(499, 130)
        Me.GroupControl24.TabIndex = 97
        Me.GroupControl24.Text = "Recherche par employé"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Silver
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(153, 99)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(0, 13)
        Me.Label17.TabIndex = 90
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.DimGray
        Me.Label22.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(14, 97)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(105, 17)
        Me.Label22.TabIndex = 87
        Me.Label22.Text = "Nombre de jours"
        '
        'BT_iD
        '
        Me.BT_iD.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("", My.Resources.Resources.Search_26)})
        Me.BT_iD.ForeColor = System.Drawing.Color.DimGray
        Me.BT_iD.Location = New System.Drawing.Point(410, 31)
        Me.BT_iD.Name = "BT_iD"
        Me.BT_iD.Size = New System.Drawing.Size(75, 81)
        Me.BT_iD.TabIndex = 86
        Me.BT_iD.Text = "WindowsUIButtonPanel1"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.DimGray
        Me.Label23.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(14, 54)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(73, 17)
        Me.Label23.TabIndex = 84
        Me.Label23.Text = "ID Employé"
        '
        'TB_ID4
        '
        Me.TB_ID4.BackColor = System.Drawing.Color.White
        Me.TB_ID4.ForeColor = System.Drawing.Color.DimGray
        Me.TB_ID4.Lines = New String() {"Chercher"}
        Me.TB_ID4.Location = New System.Drawing.Point(156, 48)
        Me.TB_ID4.MaxLength = 32767
        Me.TB_ID4.Name = "TB_ID4"
        Me.TB_ID4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_ID4.PromptText = "Chercher"
        Me.TB_ID4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TB_ID4.SelectedText = ""
        Me.TB_ID4.Size = New System.Drawing.Size(173, 23)
        Me.TB_ID4.TabIndex = 83
        Me.TB_ID4.Text = "Chercher"
        Me.TB_ID4.UseCustomBackColor = True
        Me.TB_ID4.UseCustomForeColor = True
        Me.TB_ID4.UseSelectable = True
        '
        'GroupControl25
        '
        Me.GroupControl25.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl25.AppearanceCaption.ForeColor = System.Drawing.Color.DimGray
        Me.GroupControl25.AppearanceCaption.Options.UseFont = True
        Me.GroupControl25.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl25.Controls.Add(Me.BT_Charger3)
        Me.GroupControl25.Controls.Add(Me.BT_Export3)
        Me.GroupControl25.Controls.Add(Me.BT_imprimer3)
        Me.GroupControl25.Controls.Add(Me.BT_annuler3)
        Me.GroupControl25.Location = New System.Drawing.Point(5, 42)
        Me.GroupControl25.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl25.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl25.Name = "GroupControl25"
        Me.GroupControl25.Size = New System.Drawing.Size(138, 215)
        Me.GroupControl25.TabIndex = 95
        Me.GroupControl25.Text = "Conge"
        '
        'BT_Charger3
        '
        Me.BT_Charger3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.BT_Charger3.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.BT_Charger3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.BT_Charger3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BT_Charger3.Appearance.ForeColor = System.Drawing.Color.White
        Me.BT_Charger3.Appearance.Image = My.Resources.Resources.Search_50
        Me.BT_Charger3.Appearance.Options.UseBackColor = True
        Me.BT_Charger3.Appearance.Options.UseBorderColor = True
        Me.BT_Charger3.Appearance.Options.UseFont = True
        Me.BT_Charger3.Appearance.Options.UseForeColor = True
        Me.BT_Charger3.Appearance.Options.UseImage = True
        Me.BT_Charger3.Appearance.Options.UseTextOptions = True
        Me.BT_Charger3.AppearanceDisabled.BackColor = System.Drawing.Color.Navy
        Me.BT_Charger3.AppearanceDisabled.BackColor2 = System.Drawing.Color.Navy
        Me.BT_Charger3.AppearanceDisabled.BorderColor = System.Drawing.Color.Navy
        Me.BT_Charger3.AppearanceDisabled.Options.UseBackColor = True
        Me.BT_Charger3.AppearanceDisabled.Options.UseBorderColor = True
        Me.BT_Charger3.AppearanceDisabled.Options.UseFont = True
        Me.BT_Charger3.AppearanceDisabled.Options.UseForeColor = True
        Me.BT_Charger3.AppearanceDisabled.Options.UseImage = True
        Me.BT_Charger3.AppearanceDisabled.Options.UseTextOptions = True
        Me.BT_Charger3.Image = My.Resources.Resources.Refresh_Shield_Filled_50
        Me.BT_Charger3.Location = New System.Drawing.Point(5, 29)
        Me.BT_Charger3.LookAndFeel.SkinMaskColor = System.Drawing.Color.Crimson
        Me.BT_Charger3.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Crimson
        Me.BT_Charger3.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.BT_Charger3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BT_Charger3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BT_Charger3.Name = "BT_Charger3"
        Me.BT_Charger3.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BT_Charger3.Size = New System.Drawing.Size(127, 40)
        Me.BT_Charger3.TabIndex = 379
        Me.BT_Charger3.Text = "Charger"
        '
        'BT_Export3
        '
        Me.BT_Export3.Appearance.BackColor = System.Drawing.Color.Green
        Me.BT_Export3.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.BT_Export3.Appearance.BorderColor = System.Drawing.Color.Green
        Me.BT_Export3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BT_Export3.Appearance.ForeColor = System.Drawing.Color.White
        Me.BT_Export3.Appearance.Image = My.Resources.Resources.Search_50
        Me.BT_Export3.Appearance.Options.UseBackColor = True
        Me.BT_Export3.Appearance.Options.UseBorderColor = True
        Me.BT_Export3.Appearance.Options.UseFont = True
        Me.BT_Export3.Appearance.Options.UseForeColor = True
        Me.BT_Export3.Appearance.Options.UseImage = True
        Me.BT_Export3.Appearance.Options.UseTextOptions = True
        Me.BT_Export3.AppearanceDisabled.BackColor = System.Drawing.Color.Green
        Me.BT_Export3.AppearanceDisabled.BackColor2 = System.Drawing.Color.Green
        Me.BT_Export3.AppearanceDisabled.BorderColor = System.Drawing.Color.Green
        Me.BT_Export3.AppearanceDisabled.Options.UseBackColor = True
        Me.BT_Export3.AppearanceDisabled.Options.UseBorderColor = True
        Me.BT_Export3.AppearanceDisabled.Options.UseFont = True
        Me.BT_Export3.AppearanceDisabled.Options.UseForeColor = True
        Me.BT_Export3.AppearanceDisabled.Options.UseImage = True
        Me.BT_Export3.AppearanceDisabled.Options.UseTextOptions = True
        Me.BT_Export3.Image = My.Resources.Resources.Microsoft_Excel_26
        Me.BT_Export3.Location = New System.Drawing.Point(5, 75)
        Me.BT_Export3.LookAndFeel.SkinMaskColor = System.Drawing.Color.Crimson
        Me.BT_Export3.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Crimson
        Me.BT_Export3.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.BT_Export3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BT_Export3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BT_Export3.Name = "BT_Export3"
        Me.BT_Export3.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BT_Export3.Size = New System.Drawing.Size(127, 40)
        Me.BT_Export3.TabIndex = 98
        Me.BT_Export3.Text = "Export"
        '
        'BT_imprimer3
        '
        Me.BT_imprimer3.Appearance.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer3.Appearance.BackColor2 = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer3.Appearance.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BT_imprimer3.Appearance.ForeColor = System.Drawing.Color.White
        Me.BT_imprimer3.Appearance.Image = My.Resources.Resources.Search_50
        Me.BT_imprimer3.Appearance.Options.UseBackColor = True
        Me.BT_imprimer3.Appearance.Options.UseBorderColor = True
        Me.BT_imprimer3.Appearance.Options.UseFont = True
        Me.BT_imprimer3.Appearance.Options.UseForeColor = True
        Me.BT_imprimer3.Appearance.Options.UseImage = True
        Me.BT_imprimer3.Appearance.Options.UseTextOptions = True
        Me.BT_imprimer3.AppearanceDisabled.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer3.AppearanceDisabled.BackColor2 = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer3.AppearanceDisabled.BorderColor = System.Drawing.Color.DarkSlateGray
        Me.BT_imprimer3.AppearanceDisabled.Options.UseBackColor = True
        Me.BT_imprimer3.AppearanceDisabled.Options.UseBorderColor = True
        Me.BT_imprimer3.AppearanceDisabled.Options.UseFont = True
        Me.BT_imprimer3.AppearanceDisabled.Options.UseForeColor = True
        Me.BT_imprimer3.AppearanceDisabled.Options.UseImage = True
        Me.BT_imprimer3.AppearanceDisabled.Options.UseTextOptions = True
        Me.BT_imprimer3.Image = My.Resources.Resources.Print_26
        Me.BT_imprimer3.Location = New System.Drawing.Point(5, 121)
        Me.BT_imprimer3.LookAndFeel.SkinMaskColor = System.Drawing.Color.Crimson
        Me.BT_imprimer3.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Crimson
        Me.BT_imprimer3.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.BT_imprimer3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BT_imprimer3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BT_imprimer3.Name = "BT_imprimer3"
        Me.BT_imprimer3.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BT_imprimer3.Size = New System.Drawing.Size(127, 40)
        Me.BT_imprimer3.TabIndex = 97
        Me.BT_imprimer3.Text = "Imprimer"
        '
        'BT_annuler3
        '
        Me.BT_annuler3.Appearance.BackColor = System.Drawing.Color.Crimson
        Me.BT_annuler3.Appearance.BackColor2 = System.Drawing.Color.Crimson
        Me.BT_annuler3.Appearance.BorderColor = System.Drawing.Color.Crimson
        Me.BT_annuler3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BT_annuler3.Appearance.ForeColor = System.Drawing.Color.White
        Me.BT_annuler3.Appearance.Image = My.Resources.Resources.Search_50
        Me.BT_annuler3.Appearance.Options.UseBackColor = True
        Me.BT_annuler3.Appearance.Options.UseBorderColor = True
        Me.BT_annuler3.Appearance.Options.UseFont = True
        Me.BT_annuler3.Appearance.Options.UseForeColor = True
        Me.BT_annuler3.Appearance.Options.UseImage = True
        Me.BT_annuler3.Appearance.Options.UseTextOptions = True
        Me.BT_annuler3.AppearanceDisabled.BackColor = System.Drawing.Color.Crimson
        Me.BT_annuler3.AppearanceDisabled.BackColor2 = System.Drawing.Color.Crimson
        Me.BT_annuler3.AppearanceDisabled.BorderColor = System.Drawing.Color.Crimson
        Me.BT_annuler3.AppearanceDisabled.Options.UseBackColor = True
        Me.BT_annuler3.AppearanceDisabled.Options.UseBorderColor = True
        Me.BT_annuler3.AppearanceDisabled.Options.UseFont = True
        Me.BT_annuler3.AppearanceDisabled.Options.UseForeColor = True
        Me.BT_annuler3.AppearanceDisabled.Options.UseImage = True
        Me.BT_annuler3.AppearanceDisabled.Options.UseTextOptions = True
        Me.BT_annuler3.Image = My.Resources.Resources.Cancel_26
        Me.BT_annuler3.Location = New System.Drawing.Point(5, 168)
        Me.BT_annuler3.LookAndFeel.SkinMaskColor = System.Drawing.Color.Crimson
        Me.BT_annuler3.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Crimson
        Me.BT_annuler3.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.BT_annuler3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BT_annuler3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BT_annuler3.Name = "BT_annuler3"
        Me.BT_annuler3.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BT_annuler3.Size = New System.Drawing.Size(127, 40)
        Me.BT_annuler3.TabIndex = 96
        Me.BT_annuler3.Text = "Annuler"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Appearance.Header.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.XtraTabPage4.Appearance.Header.BackColor2 = System.Drawing.Color.DarkGoldenrod
        Me.XtraTabPage4.Appearance.Header.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.XtraTabPage4.Appearance.Header.Options.UseBackColor = True
        Me.XtraTabPage4.Appearance.Header.Options.UseBorderColor = True
        Me.XtraTabPage4.Appearance.HeaderActive.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.XtraTabPage4.Appearance.HeaderActive.BackColor2 = System.Drawing.Color.DarkGoldenrod
        Me.XtraTabPage4.Appearance.HeaderActive.BorderColor = System.Drawing.Color.DarkGoldenrod
        Me.XtraTabPage4.Appearance.HeaderActive.Options.UseBackColor = True
        Me.XtraTabPage4.Appearance.HeaderActive.Options.UseBorderColor = True
        Me.XtraTabPage4.Appearance.HeaderActive.Options.UseFont = True
        Me.XtraTabPage4.Appearance.HeaderActive.Options.UseForeColor = True
        Me.XtraTabPage4.Controls.Add(Me.PanelControl5)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(863, 594)
        Me.XtraTabPage4.Text = "Statisques"
        '
        'PanelControl5
        '
        Me.PanelControl5.Controls.Add(Me.GroupControl17)
        Me.PanelControl5.Controls.Add(Me.GroupControl18)
        Me.PanelControl5.Controls.Add(Me.GroupControl19)
        Me.PanelControl5.Controls.Add(Me.GroupControl20)
        Me.PanelControl5.Controls.Add(Me.GroupControl21)
        Me.PanelControl5.Controls.Add(Me.Label16)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(863, 594)
        Me.PanelControl5.TabIndex = 20
        '
        'GroupControl17
        '
        Me.GroupControl17.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl17.AppearanceCaption.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.GroupControl17.AppearanceCaption.Options.UseFont = True
        Me.GroupControl17.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl17.Controls.Add(Me.CH_DATE)
        Me.GroupControl17.Controls.Add(Me.LabelControl2)
        Me.GroupControl17.Location = New System.Drawing.Point(178, 5)
        Me.GroupControl17.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.Size = New System.Drawing.Size(243, 318)
        Me.GroupControl17.TabIndex = 18
        Me.GroupControl17.Text = "Calendrier"
        '
        'CH_DATE
        '
        Me.CH_DATE.AllowAnimatedContentChange = True
        Me.CH_DATE.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CH_DATE.HighlightSelection = False
        Me.CH_DATE.Location = New System.Drawing.Point(7, 68)
        Me.CH_DATE.Name = "CH_DATE"
        Me.CH_DATE.Size = New System.Drawing.Size(225, 227)
        Me.CH_DATE.TabIndex = 19
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Franklin Gothic Medium", 8.25!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl2.Location = New System.Drawing.Point(7, 28)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(230, 30)
        Me.LabelControl2.TabIndex = 18
        Me.LabelControl2.Text = "Choisissez une date pour afficher les statisques " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "correspondantes."
        '
        'GroupControl18
        '
        Me.GroupControl18.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl18.AppearanceCaption.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.GroupControl18.AppearanceCaption.Options.UseFont = True
        Me.GroupControl18.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl18.Controls.Add(Me.Button1)
        Me.GroupControl18.Location = New System.Drawing.Point(23, 5)
        Me.GroupControl18.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.Size = New System.Drawing.Size(149, 87)
        Me.GroupControl18.TabIndex = 17
        '
        'Button1
        '
        Me.Button1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Button1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Button1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(51, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(117, Byte), Integer))
        Me.Button1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Button1.Appearance.ForeColor = System.Drawing.Color.White
        Me.Button1.Appearance.Image = My.Resources.Resources.Search_50
        Me.Button1.Appearance.Options.UseBackColor = True
        Me.Button1.Appearance.Options.UseBorderColor = True
        Me.Button1.Appearance.Options.UseFont = True
        Me.Button1.Appearance.Options.UseForeColor = True
        Me.Button1.Appearance.Options.UseImage = True
        Me.Button1.Appearance.Options.UseTextOptions = True
        Me.Button1.AppearanceDisabled.BackColor = System.Drawing.Color.Navy
        Me.Button1.AppearanceDisabled.BackColor2 = System.Drawing.Color.Navy
        Me.Button1.AppearanceDisabled.BorderColor = System.Drawing.Color.Navy
        Me.Button1.AppearanceDisabled.Options.UseBackColor = True
        Me.Button1.AppearanceDisabled.Options.UseBorderColor = True
        Me.Button1.AppearanceDisabled.Options.UseFont = True
        Me.Button1.AppearanceDisabled.Options.UseForeColor = True
        Me.Button1.AppearanceDisabled.Options.UseImage = True
        Me.Button1.AppearanceDisabled.Options.UseTextOptions = True
        Me.Button1.Image = My.Resources.Resources.Refresh_Shield_Filled_50
        Me.Button1.Location = New System.Drawing.Point(5, 33)
        Me.Button1.LookAndFeel.SkinMaskColor = System.Drawing.Color.Crimson
        Me.Button1.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Crimson
        Me.Button1.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.Button1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.Button1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Button1.Name = "Button1"
        Me.Button1.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.Button1.Size = New System.Drawing.Size(139, 40)
        Me.Button1.TabIndex = 381
        Me.Button1.Text = "Historique"
        '
        'GroupControl19
        '
        Me.GroupControl19.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl19.AppearanceCaption.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.GroupControl19.AppearanceCaption.Options.UseFont = True
        Me.GroupControl19.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl19.Controls.Add(Me.BT_MAIL1)
        Me.GroupControl19.Controls.Add(Me.CH_CONGE)
        Me.GroupControl19.Location = New System.Drawing.Point(429, 5)
        Me.GroupControl19.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.Size = New System.Drawing.Size(385, 315)
        Me.GroupControl19.TabIndex = 15
        Me.GroupControl19.Text = "Statistiques des congés"
        '
        'BT_MAIL1
        '
        Me.BT_MAIL1.BackColor = System.Drawing.Color.White
        Me.BT_MAIL1.Image = My.Resources.Resources.Message_Filled_100
        Me.BT_MAIL1.ImageActive = Nothing
        Me.BT_MAIL1.Location = New System.Drawing.Point(333, 31)
        Me.BT_MAIL1.Name = "BT_MAIL1"
        Me.BT_MAIL1.Size = New System.Drawing.Size(47, 31)
        Me.BT_MAIL1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BT_MAIL1.TabIndex = 16
        Me.BT_MAIL1.TabStop = False
        Me.BT_MAIL1.Zoom = 10
        '
        'CH_CONGE
        '
        Diagram3D1.RotationMatrixSerializable = "1;0;0;0;0;0.5;-0.866025403784439;0;0;0.866025403784439;0.5;0;0;0;0;1"
        Me.CH_CONGE.Diagram = Diagram3D1
        Me.CH_CONGE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CH_CONGE.Legend.Name = "Default Legend"
        Me.CH_CONGE.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.CH_CONGE.Location = New System.Drawing.Point(2, 28)
        Me.CH_CONGE.Name = "CH_CONGE"
        Series1.Name = "Series1"
        Series1.View = Pie3DSeriesView1
        Me.CH_CONGE.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        Me.CH_CONGE.Size = New System.Drawing.Size(381, 285)
        Me.CH_CONGE.TabIndex = 15
        '
        'GroupControl20
        '
        Me.GroupControl20.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl20.AppearanceCaption.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.GroupControl20.AppearanceCaption.Options.UseFont = True
        Me.GroupControl20.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl20.Controls.Add(Me.BT_MAIL2)
        Me.GroupControl20.Controls.Add(Me.CH_AN)
        Me.GroupControl20.Location = New System.Drawing.Point(21, 326)
        Me.GroupControl20.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl20.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl20.Name = "GroupControl20"
        Me.GroupControl20.Size = New System.Drawing.Size(402, 255)
        Me.GroupControl20.TabIndex = 13
        Me.GroupControl20.Text = "Statistiques des anomalies"
        '
        'BT_MAIL2
        '
        Me.BT_MAIL2.BackColor = System.Drawing.Color.White
        Me.BT_MAIL2.Image = My.Resources.Resources.Message_Filled_100
        Me.BT_MAIL2.ImageActive = Nothing
        Me.BT_MAIL2.Location = New System.Drawing.Point(350, 31)
        Me.BT_MAIL2.Name = "BT_MAIL2"
        Me.BT_MAIL2.Size = New System.Drawing.Size(47, 31)
        Me.BT_MAIL2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BT_MAIL2.TabIndex = 17
        Me.BT_MAIL2.TabStop = False
        Me.BT_MAIL2.Zoom = 10
        '
        'CH_AN
        '
        Me.CH_AN.AppearanceNameSerializable = "Chameleon"
        XyDiagram3D1.AxisX.GridLines.Visible = True
        XyDiagram3D1.AxisX.Interlaced = True
        XyDiagram3D1.AxisX.Label.Position = DevExpress.XtraCharts.AxisLabel3DPosition.Outside
        XyDiagram3D1.AxisX.MinorCount = 7
        XyDiagram3D1.AxisY.Interlaced = False
        XyDiagram3D1.AxisY.MinorCount = 2
        XyDiagram3D1.HorizontalScrollPercent = 1.42857142857143R
        XyDiagram3D1.PlaneDepthFixed = 20
        XyDiagram3D1.RotationMatrixSerializable = "0.999735823074596;0.00651973250639167;0.0220403527519391;0;-0.00412482963742628;0.99" &
    "4249568125041;-0.107008327076241;0;-0.022611276873433;0.106889145245151;0.9940138" &
    "03116915;0;0;0;0;1"
        XyDiagram3D1.SeriesDistance = 20R
        XyDiagram3D1.SeriesDistanceFixed = 50
        XyDiagram3D1.SeriesIndentFixed = 30
        XyDiagram3D1.VerticalScrollPercent = -1.6181229773462784R
        XyDiagram3D1.ZoomPercent = 148
        Me.CH_AN.Diagram = XyDiagram3D1
        Me.CH_AN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CH_AN.Legend.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CH_AN.Legend.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CH_AN.Legend.MarkerSize = New System.Drawing.Size(16, 10)
        Me.CH_AN.Legend.Name = "Default Legend"
        Me.CH_AN.Legend.TextVisible = False
        Me.CH_AN.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        Me.CH_AN.Location = New System.Drawing.Point(2, 28)
        Me.CH_AN.Name = "CH_AN"
        Series3.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series3.Name = "Series1"
        SideBySideBar3DSeriesView1.BarWidth = 0.5R
        SideBySideBar3DSeriesView1.Color = System.Drawing.SystemColors.Desktop
        SideBySideBar3DSeriesView1.ColorEach = True
        SideBySideBar3DSeriesView1.FillStyle.FillMode = DevExpress.XtraCharts.FillMode3D.Gradient
        SideBySideBar3DSeriesView1.Model = DevExpress.XtraCharts.Bar3DModel.Cylinder
        Series3.View = SideBySideBar3DSeriesView1
        Me.CH_AN.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series3}
        Me.CH_AN.SeriesTemplate.View = SideBySideBar3DSeriesView2
        Me.CH_AN.Size = New System.Drawing.Size(398, 225)
        Me.CH_AN.TabIndex = 0
        '
        'GroupControl21
        '
        Me.GroupControl21.AppearanceCaption.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.GroupControl21.AppearanceCaption.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.GroupControl21.AppearanceCaption.Options.UseFont = True
        Me.GroupControl21.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl21.Controls.Add(Me.BT_MAIL3)
        Me.GroupControl21.Controls.Add(Me.CH_AB)
        Me.GroupControl21.Location = New System.Drawing.Point(427, 326)
        Me.GroupControl21.LookAndFeel.SkinName = "Seven Classic"
        Me.GroupControl21.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl21.Name = "GroupControl21"
        Me.GroupControl21.Size = New System.Drawing.Size(385, 253)
        Me.GroupControl21.TabIndex = 12
        Me.GroupControl21.Text = "Statistiques des autorisations"
        '
        'BT_MAIL3
        '
        Me.BT_MAIL3.BackColor = System.Drawing.Color.White
        Me.BT_MAIL3.Image = My.Resources.Resources.Message_Filled_100
        Me.BT_MAIL3.ImageActive = Nothing
        Me.BT_MAIL3.Location = New System.Drawing.Point(333, 31)
        Me.BT_MAIL3.Name = "BT_MAIL3"
        Me.BT_MAIL3.Size = New System.Drawing.Size(47, 31)
        Me.BT_MAIL3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BT_MAIL3.TabIndex = 17
        Me.BT_MAIL3.TabStop = False
        Me.BT_MAIL3.Zoom = 10
        '
        'CH_AB
        '
        Me.CH_AB.AppearanceNameSerializable = "Chameleon"
        Me.CH_AB.BorderOptions.Thickness = 7
        Me.CH_AB.BorderOptions.Visibility = DevExpress.Utils.DefaultBoolean.[False]
        XyDiagram3D2.AxisX.GridLines.Visible = True
        XyDiagram3D2.AxisX.Label.Position = DevExpress.XtraCharts.AxisLabel3DPosition.Outside
        XyDiagram3D2.HorizontalScrollPercent = 2.083333333333333R
        XyDiagram3D2.RotationMatrixSerializable = "0.996096539889576;0.00433833443602463;0.0881638365451751;0;0.00647758931027882;0.9" &
    "92505979880891;-0.122024262904659;0;-0.088032517042115;0.122119035187066;0.98860" &
    "3670430293;0;0;0;0;1"
        XyDiagram3D2.VerticalScrollPercent = -1.5723270440251573R
        XyDiagram3D2.ZoomPercent = 148
        Me.CH_AB.Diagram = XyDiagram3D2
        Me.CH_AB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CH_AB.Legend.Name = "Default Legend"
        Me.CH_AB.Legend.TextVisible = False
        Me.CH_AB.Legend.Visibility = DevExpress.Utils.DefaultBoolean.[True]
        Me.CH_AB.Location = New System.Drawing.Point(2, 28)
        Me.CH_AB.Name = "CH_AB"
        Series4.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[True]
        Series4.Name = "Series1"
        Series4.ShowInLegend = False
        StackedSplineArea3DSeriesView1.AreaWidth = 0.8R
        StackedSplineArea3DSeriesView1.Color = System.Drawing.Color.FromArgb(CType(CType(99, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(35, Byte), Integer))
        StackedSplineArea3DSeriesView1.LineTensionPercent = 90
        Series4.View = StackedSplineArea3DSeriesView1
        Me.CH_AB.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series4}
        Me.CH_AB.Size = New System.Drawing.Size(381, 223)
        Me.CH_AB.TabIndex = 2
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(195, 273)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(0, 13)
        Me.Label16.TabIndex = 10
        '
        'F_AN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(869, 622)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "F_AN"
        Me.Text = "F_AN"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.DG_AN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_AN_G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.DG_AN2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_AN2_G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        Me.GroupControl10.PerformLayout()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        Me.GroupControl9.PerformLayout()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        Me.GroupControl8.PerformLayout()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.GroupControl7.PerformLayout()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        Me.PanelControl6.PerformLayout()
        CType(Me.DG_AN4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_AN4_G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_AN3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DG_AN3_G, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FP_CALD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FP_CALD.ResumeLayout(False)
        CType(Me.DateNavigator3.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateNavigator3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl23.ResumeLayout(False)
        CType(Me.SeparatorControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl24.ResumeLayout(False)
        Me.GroupControl24.PerformLayout()
        CType(Me.GroupControl25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl25.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        Me.GroupControl17.PerformLayout()
        CType(Me.CH_DATE.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        CType(Me.BT_MAIL1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Diagram3D1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Pie3DSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CH_CONGE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl20.ResumeLayout(False)
        CType(Me.BT_MAIL2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram3D1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBar3DSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBar3DSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CH_AN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl21.ResumeLayout(False)
        CType(Me.BT_MAIL3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram3D2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(StackedSplineArea3DSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CH_AB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
