<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Acceuil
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Acceuil))
        Dim XyDiagram2 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim StackedBarSeriesView2 As DevExpress.XtraCharts.StackedBarSeriesView = New DevExpress.XtraCharts.StackedBarSeriesView()
        Dim Series3 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PieSeriesView2 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BunifuSeparator1 = New ns1.BunifuSeparator()
        Me.PB3 = New System.Windows.Forms.PictureBox()
        Me.PB2 = New System.Windows.Forms.PictureBox()
        Me.PB1 = New System.Windows.Forms.PictureBox()
        Me.EM = New System.Windows.Forms.Label()
        Me.NB_EMP = New System.Windows.Forms.Label()
        Me.NB_CON = New System.Windows.Forms.Label()
        Me.CON = New System.Windows.Forms.Label()
        Me.NB_POIN = New System.Windows.Forms.Label()
        Me.POIN = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BunifuSeparator2 = New ns1.BunifuSeparator()
        Me.BunifuGradientPanel1 = New ns1.BunifuGradientPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LB_BRIBENOR_FACCEUIL = New System.Windows.Forms.Label()
        Me.DEP = New DevExpress.XtraCharts.ChartControl()
        Me.CHF = New DevExpress.XtraCharts.ChartControl()
        Me.LF = New System.Windows.Forms.Label()
        Me.LH = New System.Windows.Forms.Label()
        CType(Me.PB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BunifuGradientPanel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DEP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(StackedBarSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CHF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Kozuka Gothic Pro R", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Label1.Location = New System.Drawing.Point(22, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(357, 54)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "TABLEAU DE BORD"
        '
        'BunifuSeparator1
        '
        Me.BunifuSeparator1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator1.ForeColor = System.Drawing.Color.DarkMagenta
        Me.BunifuSeparator1.LineColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BunifuSeparator1.LineThickness = 1
        Me.BunifuSeparator1.Location = New System.Drawing.Point(35, 47)
        Me.BunifuSeparator1.Name = "BunifuSeparator1"
        Me.BunifuSeparator1.Size = New System.Drawing.Size(774, 35)
        Me.BunifuSeparator1.TabIndex = 1
        Me.BunifuSeparator1.Transparency = 255
        Me.BunifuSeparator1.Vertical = False
        '
        'PB3
        '
        Me.PB3.BackColor = System.Drawing.Color.SeaGreen
        Me.PB3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PB3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB3.Image = My.Resources.Resources.Realtime_Protection_Filled_100
        Me.PB3.Location = New System.Drawing.Point(569, 88)
        Me.PB3.Name = "PB3"
        Me.PB3.Size = New System.Drawing.Size(221, 105)
        Me.PB3.TabIndex = 4
        Me.PB3.TabStop = False
        '
        'PB2
        '
        Me.PB2.BackColor = System.Drawing.SystemColors.MenuHighlight
        Me.PB2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB2.Image = My.Resources.Resources.Calendar_Filled_100
        Me.PB2.Location = New System.Drawing.Point(306, 88)
        Me.PB2.Name = "PB2"
        Me.PB2.Size = New System.Drawing.Size(221, 105)
        Me.PB2.TabIndex = 3
        Me.PB2.TabStop = False
        '
        'PB1
        '
        Me.PB1.BackColor = System.Drawing.Color.Brown
        Me.PB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB1.Image = My.Resources.Resources.Manager_Filled_1001
        Me.PB1.Location = New System.Drawing.Point(39, 88)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(234, 105)
        Me.PB1.TabIndex = 2
        Me.PB1.TabStop = False
        '
        'EM
        '
        Me.EM.AutoSize = True
        Me.EM.BackColor = System.Drawing.Color.Transparent
        Me.EM.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.EM.ForeColor = System.Drawing.Color.White
        Me.EM.Location = New System.Drawing.Point(167, 156)
        Me.EM.Name = "EM"
        Me.EM.Size = New System.Drawing.Size(78, 20)
        Me.EM.TabIndex = 5
        Me.EM.Text = "Employés"
        '
        'NB_EMP
        '
        Me.NB_EMP.AutoSize = True
        Me.NB_EMP.BackColor = System.Drawing.Color.Transparent
        Me.NB_EMP.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold)
        Me.NB_EMP.ForeColor = System.Drawing.Color.White
        Me.NB_EMP.Location = New System.Drawing.Point(157, 115)
        Me.NB_EMP.Name = "NB_EMP"
        Me.NB_EMP.Size = New System.Drawing.Size(104, 25)
        Me.NB_EMP.TabIndex = 6
        Me.NB_EMP.Text = "NOMBRE"
        '
        'NB_CON
        '
        Me.NB_CON.AutoSize = True
        Me.NB_CON.BackColor = System.Drawing.Color.Transparent
        Me.NB_CON.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold)
        Me.NB_CON.ForeColor = System.Drawing.Color.White
        Me.NB_CON.Location = New System.Drawing.Point(420, 99)
        Me.NB_CON.Name = "NB_CON"
        Me.NB_CON.Size = New System.Drawing.Size(104, 25)
        Me.NB_CON.TabIndex = 8
        Me.NB_CON.Text = "NOMBRE"
        '
        'CON
        '
        Me.CON.AutoSize = True
        Me.CON.BackColor = System.Drawing.Color.Transparent
        Me.CON.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.CON.ForeColor = System.Drawing.Color.White
        Me.CON.Location = New System.Drawing.Point(424, 135)
        Me.CON.Name = "CON"
        Me.CON.Size = New System.Drawing.Size(91, 40)
        Me.CON.TabIndex = 7
        Me.CON.Text = "Demandes " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Conges" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'NB_POIN
        '
        Me.NB_POIN.AutoSize = True
        Me.NB_POIN.BackColor = System.Drawing.Color.Transparent
        Me.NB_POIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold)
        Me.NB_POIN.ForeColor = System.Drawing.Color.White
        Me.NB_POIN.Location = New System.Drawing.Point(683, 99)
        Me.NB_POIN.Name = "NB_POIN"
        Me.NB_POIN.Size = New System.Drawing.Size(104, 25)
        Me.NB_POIN.TabIndex = 10
        Me.NB_POIN.Text = "NOMBRE"
        '
        'POIN
        '
        Me.POIN.AutoSize = True
        Me.POIN.BackColor = System.Drawing.Color.Transparent
        Me.POIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.POIN.ForeColor = System.Drawing.Color.White
        Me.POIN.Location = New System.Drawing.Point(688, 135)
        Me.POIN.Name = "POIN"
        Me.POIN.Size = New System.Drawing.Size(82, 40)
        Me.POIN.TabIndex = 9
        Me.POIN.Text = "Employés " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pointés"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Kozuka Gothic Pro R", 30.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Label2.Location = New System.Drawing.Point(30, 212)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(206, 54)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "A PROPOS"
        '
        'BunifuSeparator2
        '
        Me.BunifuSeparator2.BackColor = System.Drawing.Color.Transparent
        Me.BunifuSeparator2.ForeColor = System.Drawing.Color.DarkMagenta
        Me.BunifuSeparator2.LineColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BunifuSeparator2.LineThickness = 1
        Me.BunifuSeparator2.Location = New System.Drawing.Point(35, 254)
        Me.BunifuSeparator2.Name = "BunifuSeparator2"
        Me.BunifuSeparator2.Size = New System.Drawing.Size(774, 35)
        Me.BunifuSeparator2.TabIndex = 12
        Me.BunifuSeparator2.Transparency = 255
        Me.BunifuSeparator2.Vertical = False
        '
        'BunifuGradientPanel1
        '
        Me.BunifuGradientPanel1.BackgroundImage = CType(resources.GetObject("BunifuGradientPanel1.BackgroundImage"), System.Drawing.Image)
        Me.BunifuGradientPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BunifuGradientPanel1.Controls.Add(Me.Label5)
        Me.BunifuGradientPanel1.Controls.Add(Me.PictureBox2)
        Me.BunifuGradientPanel1.Controls.Add(Me.Label4)
        Me.BunifuGradientPanel1.Controls.Add(Me.LB_BRIBENOR_FACCEUIL)
        Me.BunifuGradientPanel1.GradientBottomLeft = System.Drawing.SystemColors.AppWorkspace
        Me.BunifuGradientPanel1.GradientBottomRight = System.Drawing.SystemColors.ControlLightLight
        Me.BunifuGradientPanel1.GradientTopLeft = System.Drawing.Color.Transparent
        Me.BunifuGradientPanel1.GradientTopRight = System.Drawing.Color.WhiteSmoke
        Me.BunifuGradientPanel1.Location = New System.Drawing.Point(31, 490)
        Me.BunifuGradientPanel1.Name = "BunifuGradientPanel1"
        Me.BunifuGradientPanel1.Quality = 10
        Me.BunifuGradientPanel1.Size = New System.Drawing.Size(778, 125)
        Me.BunifuGradientPanel1.TabIndex = 15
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
        Me.Label4.Text = "Application de Reporting et de pilotage pour la GRH" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version B" & _
    "eta 1.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Copyright © 2017-2018 "
        '
        'LB_BRIBENOR_FACCEUIL
        '
        Me.LB_BRIBENOR_FACCEUIL.AutoSize = True
        Me.LB_BRIBENOR_FACCEUIL.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.LB_BRIBENOR_FACCEUIL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LB_BRIBENOR_FACCEUIL.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_BRIBENOR_FACCEUIL.ForeColor = System.Drawing.Color.Transparent
        Me.LB_BRIBENOR_FACCEUIL.Location = New System.Drawing.Point(86, 8)
        Me.LB_BRIBENOR_FACCEUIL.Name = "LB_BRIBENOR_FACCEUIL"
        Me.LB_BRIBENOR_FACCEUIL.Size = New System.Drawing.Size(91, 25)
        Me.LB_BRIBENOR_FACCEUIL.TabIndex = 12
        Me.LB_BRIBENOR_FACCEUIL.Text = "BRIBENOR"
        '
        'DEP
        '
        XyDiagram2.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram2.AxisY.VisibleInPanesSerializable = "-1"
        Me.DEP.Diagram = XyDiagram2
        Me.DEP.Legend.AlignmentHorizontal = DevExpress.XtraCharts.LegendAlignmentHorizontal.Center
        Me.DEP.Legend.AlignmentVertical = DevExpress.XtraCharts.LegendAlignmentVertical.TopOutside
        Me.DEP.Legend.MarkerVisible = False
        Me.DEP.Legend.Name = "Default Legend"
        Me.DEP.Legend.TextVisible = False
        Me.DEP.Legend.Title.Text = "Employé par département"
        Me.DEP.Legend.Title.TextColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(73, Byte), Integer), CType(CType(125, Byte), Integer))
        Me.DEP.Legend.Title.Visible = True
        Me.DEP.Location = New System.Drawing.Point(29, 281)
        Me.DEP.Name = "DEP"
        Series2.Name = "Series1"
        Series2.View = StackedBarSeriesView2
        Me.DEP.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series2}
        Me.DEP.Size = New System.Drawing.Size(390, 203)
        Me.DEP.TabIndex = 16
        '
        'CHF
        '
        Me.CHF.Legend.Name = "Default Legend"
        Me.CHF.Location = New System.Drawing.Point(425, 281)
        Me.CHF.Name = "CHF"
        Series3.Name = "Series1"
        Series3.View = PieSeriesView2
        Me.CHF.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series3}
        Me.CHF.Size = New System.Drawing.Size(384, 203)
        Me.CHF.TabIndex = 17
        '
        'LF
        '
        Me.LF.AutoSize = True
        Me.LF.ForeColor = System.Drawing.Color.White
        Me.LF.Location = New System.Drawing.Point(710, 254)
        Me.LF.Name = "LF"
        Me.LF.Size = New System.Drawing.Size(45, 13)
        Me.LF.TabIndex = 18
        Me.LF.Text = "FEMME"
        Me.LF.Visible = False
        '
        'LH
        '
        Me.LH.AutoSize = True
        Me.LH.ForeColor = System.Drawing.Color.White
        Me.LH.Location = New System.Drawing.Point(761, 253)
        Me.LH.Name = "LH"
        Me.LH.Size = New System.Drawing.Size(48, 13)
        Me.LH.TabIndex = 19
        Me.LH.Text = "HOMME"
        Me.LH.Visible = False
        '
        'F_Acceuil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(843, 635)
        Me.Controls.Add(Me.LH)
        Me.Controls.Add(Me.LF)
        Me.Controls.Add(Me.CHF)
        Me.Controls.Add(Me.DEP)
        Me.Controls.Add(Me.BunifuGradientPanel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BunifuSeparator2)
        Me.Controls.Add(Me.NB_POIN)
        Me.Controls.Add(Me.POIN)
        Me.Controls.Add(Me.NB_CON)
        Me.Controls.Add(Me.CON)
        Me.Controls.Add(Me.NB_EMP)
        Me.Controls.Add(Me.EM)
        Me.Controls.Add(Me.PB3)
        Me.Controls.Add(Me.PB2)
        Me.Controls.Add(Me.PB1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BunifuSeparator1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "F_Acceuil"
        Me.Text = "F_Acceuil"
        CType(Me.PB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BunifuGradientPanel1.ResumeLayout(False)
        Me.BunifuGradientPanel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(StackedBarSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DEP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CHF, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BunifuSeparator1 As ns1.BunifuSeparator
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
    Friend WithEvents PB2 As System.Windows.Forms.PictureBox
    Friend WithEvents PB3 As System.Windows.Forms.PictureBox
    Friend WithEvents EM As System.Windows.Forms.Label
    Friend WithEvents NB_EMP As System.Windows.Forms.Label
    Friend WithEvents NB_CON As System.Windows.Forms.Label
    Friend WithEvents CON As System.Windows.Forms.Label
    Friend WithEvents NB_POIN As System.Windows.Forms.Label
    Friend WithEvents POIN As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BunifuSeparator2 As ns1.BunifuSeparator
    Friend WithEvents BunifuGradientPanel1 As ns1.BunifuGradientPanel
    Friend WithEvents LB_BRIBENOR_FACCEUIL As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents DEP As DevExpress.XtraCharts.ChartControl
    Friend WithEvents CHF As DevExpress.XtraCharts.ChartControl
    Friend WithEvents LF As System.Windows.Forms.Label
    Friend WithEvents LH As System.Windows.Forms.Label
End Class
