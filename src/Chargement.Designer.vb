<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Chargement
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Chargement))
        Me.T1 = New System.Windows.Forms.Timer(Me.components)
        Me.BunifuElipse1 = New ns1.BunifuElipse(Me.components)
        Me.P1 = New ns1.BunifuGradientPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LB_BRIBENOR_CHARG = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PG = New System.Windows.Forms.ProgressBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PG1 = New ns1.BunifuCircleProgressbar()
        Me.Fade = New ns1.BunifuFormFadeTransition(Me.components)
        Me.P1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'T1
        '
        Me.T1.Enabled = True
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 7
        Me.BunifuElipse1.TargetControl = Me
        '
        'P1
        '
        Me.P1.BackgroundImage = CType(resources.GetObject("P1.BackgroundImage"), System.Drawing.Image)
        Me.P1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.P1.Controls.Add(Me.Label2)
        Me.P1.Controls.Add(Me.LB_BRIBENOR_CHARG)
        Me.P1.Controls.Add(Me.PictureBox1)
        Me.P1.Controls.Add(Me.PG)
        Me.P1.Controls.Add(Me.Label3)
        Me.P1.Controls.Add(Me.Label1)
        Me.P1.Controls.Add(Me.PG1)
        Me.P1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.P1.GradientBottomLeft = System.Drawing.SystemColors.ButtonFace
        Me.P1.GradientBottomRight = System.Drawing.SystemColors.Window
        Me.P1.GradientTopLeft = System.Drawing.Color.LavenderBlush
        Me.P1.GradientTopRight = System.Drawing.SystemColors.GradientActiveCaption
        Me.P1.Location = New System.Drawing.Point(0, 0)
        Me.P1.Name = "P1"
        Me.P1.Quality = 10
        Me.P1.Size = New System.Drawing.Size(564, 302)
        Me.P1.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("BabelSans", 7.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Label2.Location = New System.Drawing.Point(275, 274)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 11)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "VERSION BETA : 1.0"
        '
        'LB_BRIBENOR_CHARG
        '
        Me.LB_BRIBENOR_CHARG.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LB_BRIBENOR_CHARG.AutoSize = True
        Me.LB_BRIBENOR_CHARG.BackColor = System.Drawing.Color.Transparent
        Me.LB_BRIBENOR_CHARG.Font = New System.Drawing.Font("Weltron 2001", 40.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LB_BRIBENOR_CHARG.ForeColor = System.Drawing.Color.DarkMagenta
        Me.LB_BRIBENOR_CHARG.Location = New System.Drawing.Point(187, 189)
        Me.LB_BRIBENOR_CHARG.Name = "LB_BRIBENOR_CHARG"
        Me.LB_BRIBENOR_CHARG.Size = New System.Drawing.Size(193, 97)
        Me.LB_BRIBENOR_CHARG.TabIndex = 9
        Me.LB_BRIBENOR_CHARG.Text = "BRIBENOR"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Image = My.Resources.Resources.ezgif_com_optimize
        Me.PictureBox1.Location = New System.Drawing.Point(240, 99)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(83, 47)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'PG
        '
        Me.PG.Location = New System.Drawing.Point(0, -21)
        Me.PG.Maximum = 250
        Me.PG.Name = "PG"
        Me.PG.Size = New System.Drawing.Size(564, 23)
        Me.PG.TabIndex = 7
        Me.PG.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Bazouk Light SSi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(425, 250)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 39)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "DEVELOPPE PAR " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "JEAN DUPONT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PAUL MARTIN"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Bazouk Light SSi", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(29, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(523, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "APPLICATION REPORTING RESSOURCE HUMAINE"
        '
        'PG1
        '
        Me.PG1.animated = True
        Me.PG1.animationIterval = 9
        Me.PG1.animationSpeed = 100
        Me.PG1.BackColor = System.Drawing.Color.Transparent
        Me.PG1.BackgroundImage = CType(resources.GetObject("PG1.BackgroundImage"), System.Drawing.Image)
        Me.PG1.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!)
        Me.PG1.ForeColor = System.Drawing.Color.White
        Me.PG1.LabelVisible = False
        Me.PG1.LineProgressThickness = 9
        Me.PG1.LineThickness = 2
        Me.PG1.Location = New System.Drawing.Point(212, 53)
        Me.PG1.Margin = New System.Windows.Forms.Padding(10, 9, 10, 9)
        Me.PG1.MaxValue = 100
        Me.PG1.Name = "PG1"
        Me.PG1.ProgressBackColor = System.Drawing.Color.DimGray
        Me.PG1.ProgressColor = System.Drawing.Color.DarkMagenta
        Me.PG1.Size = New System.Drawing.Size(141, 141)
        Me.PG1.TabIndex = 0
        Me.PG1.Value = 20
        '
        'Fade
        '
        Me.Fade.Delay = 1
        '
        'Chargement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(564, 302)
        Me.Controls.Add(Me.P1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Chargement"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chargement"
        Me.P1.ResumeLayout(False)
        Me.P1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents P1 As ns1.BunifuGradientPanel
    Friend WithEvents PG As ProgressBar
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents PG1 As ns1.BunifuCircleProgressbar
    Friend WithEvents T1 As Timer
    Protected WithEvents BunifuElipse1 As ns1.BunifuElipse
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LB_BRIBENOR_CHARG As Label
    Friend WithEvents Fade As ns1.BunifuFormFadeTransition
End Class
