<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Acceuil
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
        Me.TEMPS = New System.Windows.Forms.Timer(Me.components)
        Me.BunifuElipse1 = New ns1.BunifuElipse(Me.components)
        Me.P1_MENU = New ns1.BunifuGradientPanel()
        Me.BT_QUITTER = New ns1.BunifuFlatButton()
        Me.BT_SYSTEM = New ns1.BunifuFlatButton()
        Me.BT_NAVIGATION = New ns1.BunifuFlatButton()
        Me.BT_PASSE = New ns1.BunifuFlatButton()
        Me.BT_MAIL = New ns1.BunifuFlatButton()
        Me.BT_ACCEUIL = New ns1.BunifuFlatButton()
        Me.BT_STAT = New ns1.BunifuFlatButton()
        Me.BT_POINTAGE = New ns1.BunifuFlatButton()
        Me.BT_RH = New ns1.BunifuFlatButton()
        Me.BT_GE = New ns1.BunifuFlatButton()
        Me.BT_AN = New ns1.BunifuFlatButton()
        Me.UN = New System.Windows.Forms.Label()
        Me.ID_PIC = New System.Windows.Forms.PictureBox()
        Me.P3_SLIDE = New ns1.BunifuGradientPanel()
        Me.MPIC = New System.Windows.Forms.PictureBox()
        Me.MINF = New System.Windows.Forms.Label()
        Me.MDEG = New System.Windows.Forms.Label()
        Me.MCP = New System.Windows.Forms.Label()
        Me.LB_MDAVIC = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.P2_CONTENU = New System.Windows.Forms.Panel()
        Me.WB = New System.Windows.Forms.WebBrowser()
        Me.P1_MENU.SuspendLayout()
        CType(Me.ID_PIC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.P3_SLIDE.SuspendLayout()
        CType(Me.MPIC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TEMPS
        '
        Me.TEMPS.Interval = 1000
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 7
        Me.BunifuElipse1.TargetControl = Me
        '
        'P1_MENU
        '
        Me.P1_MENU.Controls.Add(Me.BT_QUITTER)
        Me.P1_MENU.Controls.Add(Me.BT_SYSTEM)
        Me.P1_MENU.Controls.Add(Me.BT_NAVIGATION)
        Me.P1_MENU.Controls.Add(Me.BT_PASSE)
        Me.P1_MENU.Controls.Add(Me.BT_MAIL)
        Me.P1_MENU.Controls.Add(Me.BT_ACCEUIL)
        Me.P1_MENU.Controls.Add(Me.BT_STAT)
        Me.P1_MENU.Controls.Add(Me.BT_POINTAGE)
        Me.P1_MENU.Controls.Add(Me.BT_RH)
        Me.P1_MENU.Controls.Add(Me.BT_GE)
        Me.P1_MENU.Controls.Add(Me.BT_AN)
        Me.P1_MENU.Controls.Add(Me.UN)
        Me.P1_MENU.Controls.Add(Me.ID_PIC)
        Me.P1_MENU.Dock = System.Windows.Forms.DockStyle.Left
        Me.P1_MENU.GradientBottomLeft = System.Drawing.SystemColors.ButtonFace
        Me.P1_MENU.GradientBottomRight = System.Drawing.SystemColors.Window
        Me.P1_MENU.GradientTopLeft = System.Drawing.Color.LavenderBlush
        Me.P1_MENU.GradientTopRight = System.Drawing.SystemColors.GradientActiveCaption
        Me.P1_MENU.Location = New System.Drawing.Point(0, 70)
        Me.P1_MENU.Name = "P1_MENU"
        Me.P1_MENU.Quality = 10
        Me.P1_MENU.Size = New System.Drawing.Size(200, 690)
        Me.P1_MENU.TabIndex = 0
        '
        'BT_QUITTER
        '
        Me.BT_QUITTER.ButtonText = "Quitter"
        Me.BT_QUITTER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_QUITTER.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BT_QUITTER.Iconimage = Global.e_GRH.My.Resources.Resources.Cancel_26
        Me.BT_QUITTER.Name = "BT_QUITTER"
        Me.BT_QUITTER.Normalcolor = System.Drawing.Color.DarkGray
        Me.BT_QUITTER.OnHovercolor = System.Drawing.Color.Firebrick
        Me.BT_QUITTER.Size = New System.Drawing.Size(200, 40)
        Me.BT_QUITTER.TabIndex = 20
        Me.BT_QUITTER.Textcolor = System.Drawing.Color.White
        '
        'BT_SYSTEM
        '
        Me.BT_SYSTEM.ButtonText = "Système"
        Me.BT_SYSTEM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_SYSTEM.Location = New System.Drawing.Point(0, 150)
        Me.BT_SYSTEM.Name = "BT_SYSTEM"
        Me.BT_SYSTEM.Normalcolor = System.Drawing.Color.Transparent
        Me.BT_SYSTEM.OnHovercolor = System.Drawing.Color.DarkMagenta
        Me.BT_SYSTEM.Size = New System.Drawing.Size(200, 40)
        Me.BT_SYSTEM.TabIndex = 10
        Me.BT_SYSTEM.Textcolor = System.Drawing.Color.DimGray
        '
        'BT_NAVIGATION
        '
        Me.BT_NAVIGATION.ButtonText = "Navigateur"
        Me.BT_NAVIGATION.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_NAVIGATION.Location = New System.Drawing.Point(0, 192)
        Me.BT_NAVIGATION.Name = "BT_NAVIGATION"
        Me.BT_NAVIGATION.Normalcolor = System.Drawing.Color.Transparent
        Me.BT_NAVIGATION.OnHovercolor = System.Drawing.Color.DarkMagenta
        Me.BT_NAVIGATION.Size = New System.Drawing.Size(200, 40)
        Me.BT_NAVIGATION.TabIndex = 11
        Me.BT_NAVIGATION.Textcolor = System.Drawing.Color.DimGray
        '
        'BT_PASSE
        '
        Me.BT_PASSE.ButtonText = "Mot de passe"
        Me.BT_PASSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_PASSE.Location = New System.Drawing.Point(0, 234)
        Me.BT_PASSE.Name = "BT_PASSE"
        Me.BT_PASSE.Normalcolor = System.Drawing.Color.Transparent
        Me.BT_PASSE.OnHovercolor = System.Drawing.Color.DarkMagenta
        Me.BT_PASSE.Size = New System.Drawing.Size(200, 40)
        Me.BT_PASSE.TabIndex = 12
        Me.BT_PASSE.Textcolor = System.Drawing.Color.DimGray
        '
        'BT_MAIL
        '
        Me.BT_MAIL.ButtonText = "Adresse e-mail"
        Me.BT_MAIL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_MAIL.Location = New System.Drawing.Point(0, 276)
        Me.BT_MAIL.Name = "BT_MAIL"
        Me.BT_MAIL.Normalcolor = System.Drawing.Color.Transparent
        Me.BT_MAIL.OnHovercolor = System.Drawing.Color.DarkMagenta
        Me.BT_MAIL.Size = New System.Drawing.Size(200, 40)
        Me.BT_MAIL.TabIndex = 13
        Me.BT_MAIL.Textcolor = System.Drawing.Color.DimGray
        '
        'BT_ACCEUIL
        '
        Me.BT_ACCEUIL.ButtonText = "Tableau de bord"
        Me.BT_ACCEUIL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_ACCEUIL.Location = New System.Drawing.Point(0, 318)
        Me.BT_ACCEUIL.Name = "BT_ACCEUIL"
        Me.BT_ACCEUIL.Normalcolor = System.Drawing.Color.Transparent
        Me.BT_ACCEUIL.OnHovercolor = System.Drawing.Color.DarkMagenta
        Me.BT_ACCEUIL.Size = New System.Drawing.Size(200, 40)
        Me.BT_ACCEUIL.TabIndex = 14
        Me.BT_ACCEUIL.Textcolor = System.Drawing.Color.DimGray
        '
        'BT_STAT
        '
        Me.BT_STAT.ButtonText = "Statistiques"
        Me.BT_STAT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_STAT.Location = New System.Drawing.Point(0, 360)
        Me.BT_STAT.Name = "BT_STAT"
        Me.BT_STAT.Normalcolor = System.Drawing.Color.Transparent
        Me.BT_STAT.OnHovercolor = System.Drawing.Color.DarkMagenta
        Me.BT_STAT.Size = New System.Drawing.Size(200, 40)
        Me.BT_STAT.TabIndex = 15
        Me.BT_STAT.Textcolor = System.Drawing.Color.DimGray
        '
        'BT_POINTAGE
        '
        Me.BT_POINTAGE.ButtonText = "Pointage"
        Me.BT_POINTAGE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_POINTAGE.Location = New System.Drawing.Point(0, 402)
        Me.BT_POINTAGE.Name = "BT_POINTAGE"
        Me.BT_POINTAGE.Normalcolor = System.Drawing.Color.Transparent
        Me.BT_POINTAGE.OnHovercolor = System.Drawing.Color.DarkMagenta
        Me.BT_POINTAGE.Size = New System.Drawing.Size(200, 40)
        Me.BT_POINTAGE.TabIndex = 16
        Me.BT_POINTAGE.Textcolor = System.Drawing.Color.DimGray
        '
        'BT_RH
        '
        Me.BT_RH.ButtonText = "Personnel"
        Me.BT_RH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_RH.Location = New System.Drawing.Point(0, 444)
        Me.BT_RH.Name = "BT_RH"
        Me.BT_RH.Normalcolor = System.Drawing.Color.Transparent
        Me.BT_RH.OnHovercolor = System.Drawing.Color.DarkMagenta
        Me.BT_RH.Size = New System.Drawing.Size(200, 40)
        Me.BT_RH.TabIndex = 17
        Me.BT_RH.Textcolor = System.Drawing.Color.DimGray
        '
        'BT_GE
        '
        Me.BT_GE.ButtonText = "Fiche employé"
        Me.BT_GE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_GE.Location = New System.Drawing.Point(0, 486)
        Me.BT_GE.Name = "BT_GE"
        Me.BT_GE.Normalcolor = System.Drawing.Color.Transparent
        Me.BT_GE.OnHovercolor = System.Drawing.Color.DarkMagenta
        Me.BT_GE.Size = New System.Drawing.Size(200, 40)
        Me.BT_GE.TabIndex = 18
        Me.BT_GE.Textcolor = System.Drawing.Color.DimGray
        '
        'BT_AN
        '
        Me.BT_AN.ButtonText = "Anomalies et congés"
        Me.BT_AN.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_AN.Location = New System.Drawing.Point(0, 528)
        Me.BT_AN.Name = "BT_AN"
        Me.BT_AN.Normalcolor = System.Drawing.Color.Transparent
        Me.BT_AN.OnHovercolor = System.Drawing.Color.DarkMagenta
        Me.BT_AN.Size = New System.Drawing.Size(200, 40)
        Me.BT_AN.TabIndex = 19
        Me.BT_AN.Textcolor = System.Drawing.Color.DimGray
        '
        'UN
        '
        Me.UN.BackColor = System.Drawing.Color.Transparent
        Me.UN.Font = New System.Drawing.Font("Gadugi", 11.0!, System.Drawing.FontStyle.Bold)
        Me.UN.ForeColor = System.Drawing.Color.DarkMagenta
        Me.UN.Location = New System.Drawing.Point(0, 110)
        Me.UN.Name = "UN"
        Me.UN.Size = New System.Drawing.Size(200, 24)
        Me.UN.TabIndex = 1
        Me.UN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ID_PIC
        '
        Me.ID_PIC.BackColor = System.Drawing.Color.Transparent
        Me.ID_PIC.Location = New System.Drawing.Point(60, 15)
        Me.ID_PIC.Name = "ID_PIC"
        Me.ID_PIC.Size = New System.Drawing.Size(80, 90)
        Me.ID_PIC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.ID_PIC.TabIndex = 0
        Me.ID_PIC.TabStop = False
        '
        'P3_SLIDE
        '
        Me.P3_SLIDE.Controls.Add(Me.MPIC)
        Me.P3_SLIDE.Controls.Add(Me.MINF)
        Me.P3_SLIDE.Controls.Add(Me.MDEG)
        Me.P3_SLIDE.Controls.Add(Me.MCP)
        Me.P3_SLIDE.Controls.Add(Me.LB_MDAVIC)
        Me.P3_SLIDE.Controls.Add(Me.PictureBox1)
        Me.P3_SLIDE.Dock = System.Windows.Forms.DockStyle.Top
        Me.P3_SLIDE.GradientBottomLeft = System.Drawing.SystemColors.ButtonFace
        Me.P3_SLIDE.GradientBottomRight = System.Drawing.SystemColors.Window
        Me.P3_SLIDE.GradientTopLeft = System.Drawing.Color.LavenderBlush
        Me.P3_SLIDE.GradientTopRight = System.Drawing.SystemColors.GradientActiveCaption
        Me.P3_SLIDE.Location = New System.Drawing.Point(0, 0)
        Me.P3_SLIDE.Name = "P3_SLIDE"
        Me.P3_SLIDE.Quality = 10
        Me.P3_SLIDE.Size = New System.Drawing.Size(1080, 70)
        Me.P3_SLIDE.TabIndex = 1
        '
        'MPIC
        '
        Me.MPIC.BackColor = System.Drawing.Color.Transparent
        Me.MPIC.Location = New System.Drawing.Point(1010, 10)
        Me.MPIC.Name = "MPIC"
        Me.MPIC.Size = New System.Drawing.Size(50, 50)
        Me.MPIC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.MPIC.TabIndex = 5
        Me.MPIC.TabStop = False
        '
        'MINF
        '
        Me.MINF.BackColor = System.Drawing.Color.Transparent
        Me.MINF.ForeColor = System.Drawing.Color.DimGray
        Me.MINF.Location = New System.Drawing.Point(800, 44)
        Me.MINF.Name = "MINF"
        Me.MINF.Size = New System.Drawing.Size(200, 18)
        Me.MINF.TabIndex = 4
        Me.MINF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MDEG
        '
        Me.MDEG.BackColor = System.Drawing.Color.Transparent
        Me.MDEG.Font = New System.Drawing.Font("Gadugi", 12.0!, System.Drawing.FontStyle.Bold)
        Me.MDEG.ForeColor = System.Drawing.Color.DarkMagenta
        Me.MDEG.Location = New System.Drawing.Point(800, 24)
        Me.MDEG.Name = "MDEG"
        Me.MDEG.Size = New System.Drawing.Size(200, 20)
        Me.MDEG.TabIndex = 3
        Me.MDEG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MCP
        '
        Me.MCP.BackColor = System.Drawing.Color.Transparent
        Me.MCP.ForeColor = System.Drawing.Color.DimGray
        Me.MCP.Location = New System.Drawing.Point(800, 6)
        Me.MCP.Name = "MCP"
        Me.MCP.Size = New System.Drawing.Size(200, 18)
        Me.MCP.TabIndex = 2
        Me.MCP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LB_MDAVIC
        '
        Me.LB_MDAVIC.AutoSize = True
        Me.LB_MDAVIC.BackColor = System.Drawing.Color.Transparent
        Me.LB_MDAVIC.Font = New System.Drawing.Font("Gadugi", 20.0!, System.Drawing.FontStyle.Bold)
        Me.LB_MDAVIC.ForeColor = System.Drawing.Color.DarkMagenta
        Me.LB_MDAVIC.Location = New System.Drawing.Point(80, 18)
        Me.LB_MDAVIC.Name = "LB_MDAVIC"
        Me.LB_MDAVIC.TabIndex = 1
        Me.LB_MDAVIC.Text = "BRIBENOR"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = Global.e_GRH.My.Resources.Resources.General_Electrics_Filled_500
        Me.PictureBox1.Location = New System.Drawing.Point(10, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'P2_CONTENU
        '
        Me.P2_CONTENU.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P2_CONTENU.Location = New System.Drawing.Point(200, 70)
        Me.P2_CONTENU.Name = "P2_CONTENU"
        Me.P2_CONTENU.Size = New System.Drawing.Size(880, 690)
        Me.P2_CONTENU.TabIndex = 2
        '
        'WB
        '
        Me.WB.Location = New System.Drawing.Point(0, 0)
        Me.WB.Name = "WB"
        Me.WB.ScriptErrorsSuppressed = True
        Me.WB.Size = New System.Drawing.Size(20, 20)
        Me.WB.TabIndex = 3
        Me.WB.Visible = False
        '
        'Acceuil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1080, 760)
        Me.Controls.Add(Me.P2_CONTENU)
        Me.Controls.Add(Me.P1_MENU)
        Me.Controls.Add(Me.P3_SLIDE)
        Me.Controls.Add(Me.WB)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Acceuil"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Acceuil"
        Me.P1_MENU.ResumeLayout(False)
        CType(Me.ID_PIC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.P3_SLIDE.ResumeLayout(False)
        Me.P3_SLIDE.PerformLayout()
        CType(Me.MPIC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TEMPS As Timer
    Friend WithEvents BunifuElipse1 As ns1.BunifuElipse
    Friend WithEvents P1_MENU As ns1.BunifuGradientPanel
    Friend WithEvents BT_QUITTER As ns1.BunifuFlatButton
    Friend WithEvents BT_SYSTEM As ns1.BunifuFlatButton
    Friend WithEvents BT_NAVIGATION As ns1.BunifuFlatButton
    Friend WithEvents BT_PASSE As ns1.BunifuFlatButton
    Friend WithEvents BT_MAIL As ns1.BunifuFlatButton
    Friend WithEvents BT_ACCEUIL As ns1.BunifuFlatButton
    Friend WithEvents BT_STAT As ns1.BunifuFlatButton
    Friend WithEvents BT_POINTAGE As ns1.BunifuFlatButton
    Friend WithEvents BT_RH As ns1.BunifuFlatButton
    Friend WithEvents BT_GE As ns1.BunifuFlatButton
    Friend WithEvents BT_AN As ns1.BunifuFlatButton
    Friend WithEvents UN As Label
    Friend WithEvents ID_PIC As PictureBox
    Friend WithEvents P3_SLIDE As ns1.BunifuGradientPanel
    Friend WithEvents MPIC As PictureBox
    Friend WithEvents MINF As Label
    Friend WithEvents MDEG As Label
    Friend WithEvents MCP As Label
    Friend WithEvents LB_MDAVIC As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents P2_CONTENU As Panel
    Friend WithEvents WB As WebBrowser
End Class
