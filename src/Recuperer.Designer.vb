<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Recuperer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Recuperer))
        Me.PASS = New System.Windows.Forms.Label()
        Me.INF_PASS = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.T1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BT_REC = New ns1.BunifuThinButton2()
        Me.TB_EMAIL = New ns1.BunifuMetroTextbox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PASS
        '
        Me.PASS.AutoSize = True
        Me.PASS.BackColor = System.Drawing.Color.Transparent
        Me.PASS.Font = New System.Drawing.Font("Gadugi", 10.0!, System.Drawing.FontStyle.Bold)
        Me.PASS.ForeColor = System.Drawing.Color.DarkMagenta
        Me.PASS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PASS.Location = New System.Drawing.Point(226, 245)
        Me.PASS.Name = "PASS"
        Me.PASS.Size = New System.Drawing.Size(43, 18)
        Me.PASS.TabIndex = 316
        Me.PASS.Text = "PASS"
        Me.PASS.Visible = False
        '
        'INF_PASS
        '
        Me.INF_PASS.AutoSize = True
        Me.INF_PASS.BackColor = System.Drawing.Color.Transparent
        Me.INF_PASS.Font = New System.Drawing.Font("Gadugi", 9.0!)
        Me.INF_PASS.ForeColor = System.Drawing.Color.DimGray
        Me.INF_PASS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.INF_PASS.Location = New System.Drawing.Point(82, 245)
        Me.INF_PASS.Name = "INF_PASS"
        Me.INF_PASS.Size = New System.Drawing.Size(138, 16)
        Me.INF_PASS.TabIndex = 315
        Me.INF_PASS.Text = "* Votre Mot de passe est "
        Me.INF_PASS.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Bazouk Light SSi", 20.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(17, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(342, 28)
        Me.Label4.TabIndex = 312
        Me.Label4.Text = "Recuperation du mot passe"
        '
        'T1
        '
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.Forgot_Password_Filled_100
        Me.PictureBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PictureBox1.Location = New System.Drawing.Point(124, 65)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(116, 83)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 317
        Me.PictureBox1.TabStop = False
        '
        'BT_REC
        '
        Me.BT_REC.ActiveBorderThickness = 1
        Me.BT_REC.ActiveCornerRadius = 20
        Me.BT_REC.ActiveFillColor = System.Drawing.Color.DarkMagenta
        Me.BT_REC.ActiveForecolor = System.Drawing.Color.White
        Me.BT_REC.ActiveLineColor = System.Drawing.Color.DarkMagenta
        Me.BT_REC.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BT_REC.BackgroundImage = CType(resources.GetObject("BT_REC.BackgroundImage"), System.Drawing.Image)
        Me.BT_REC.ButtonText = "Validation"
        Me.BT_REC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_REC.Font = New System.Drawing.Font("Century Gothic", 12.0!)
        Me.BT_REC.ForeColor = System.Drawing.Color.SeaGreen
        Me.BT_REC.IdleBorderThickness = 2
        Me.BT_REC.IdleCornerRadius = 20
        Me.BT_REC.IdleFillColor = System.Drawing.Color.White
        Me.BT_REC.IdleForecolor = System.Drawing.Color.DarkMagenta
        Me.BT_REC.IdleLineColor = System.Drawing.Color.DarkMagenta
        Me.BT_REC.Location = New System.Drawing.Point(97, 281)
        Me.BT_REC.Margin = New System.Windows.Forms.Padding(5)
        Me.BT_REC.Name = "BT_REC"
        Me.BT_REC.Size = New System.Drawing.Size(181, 41)
        Me.BT_REC.TabIndex = 313
        Me.BT_REC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TB_EMAIL
        '
        Me.TB_EMAIL.BorderColorFocused = System.Drawing.Color.DarkMagenta
        Me.TB_EMAIL.BorderColorIdle = System.Drawing.Color.Gray
        Me.TB_EMAIL.BorderColorMouseHover = System.Drawing.Color.DarkMagenta
        Me.TB_EMAIL.BorderThickness = 3
        Me.TB_EMAIL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_EMAIL.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.TB_EMAIL.ForeColor = System.Drawing.Color.Gray
        Me.TB_EMAIL.isPassword = False
        Me.TB_EMAIL.Location = New System.Drawing.Point(13, 185)
        Me.TB_EMAIL.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_EMAIL.Name = "TB_EMAIL"
        Me.TB_EMAIL.Size = New System.Drawing.Size(346, 44)
        Me.TB_EMAIL.TabIndex = 318
        Me.TB_EMAIL.Text = "Adresse E-mail"
        Me.TB_EMAIL.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Recuperer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(371, 336)
        Me.Controls.Add(Me.TB_EMAIL)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PASS)
        Me.Controls.Add(Me.INF_PASS)
        Me.Controls.Add(Me.BT_REC)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Recuperer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recuperer"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents PASS As Label
    Friend WithEvents INF_PASS As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents BT_REC As ns1.BunifuThinButton2
    Friend WithEvents T1 As Timer
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents TB_EMAIL As ns1.BunifuMetroTextbox
End Class
