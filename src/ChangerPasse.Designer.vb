<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChangerPasse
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChangerPasse))
        Me.LB_PASS_ACTUEL = New ns1.BunifuCustomLabel()
        Me.LB_PASS_NV = New ns1.BunifuCustomLabel()
        Me.LB_PASS_CONFIRM = New ns1.BunifuCustomLabel()
        Me.TB_PASS_ACTUEL = New ns1.BunifuMetroTextbox()
        Me.TB_PASS_NV = New ns1.BunifuMetroTextbox()
        Me.TB_PASS_CONFIRM = New ns1.BunifuMetroTextbox()
        Me.LB_PASS_DIFF = New ns1.BunifuCustomLabel()
        Me.LB_PASS_INCORRECT = New ns1.BunifuCustomLabel()
        Me.BT_MODIF_PASS = New ns1.BunifuThinButton2()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LB_PASS_ACTUEL
        '
        Me.LB_PASS_ACTUEL.AutoSize = True
        Me.LB_PASS_ACTUEL.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.LB_PASS_ACTUEL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LB_PASS_ACTUEL.Location = New System.Drawing.Point(27, 66)
        Me.LB_PASS_ACTUEL.Name = "LB_PASS_ACTUEL"
        Me.LB_PASS_ACTUEL.Size = New System.Drawing.Size(139, 17)
        Me.LB_PASS_ACTUEL.TabIndex = 0
        Me.LB_PASS_ACTUEL.Text = "Mot de passe actuel"
        '
        'LB_PASS_NV
        '
        Me.LB_PASS_NV.AutoSize = True
        Me.LB_PASS_NV.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.LB_PASS_NV.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LB_PASS_NV.Location = New System.Drawing.Point(27, 166)
        Me.LB_PASS_NV.Name = "LB_PASS_NV"
        Me.LB_PASS_NV.Size = New System.Drawing.Size(160, 17)
        Me.LB_PASS_NV.TabIndex = 1
        Me.LB_PASS_NV.Text = "Nouveau mot de passe"
        '
        'LB_PASS_CONFIRM
        '
        Me.LB_PASS_CONFIRM.AutoSize = True
        Me.LB_PASS_CONFIRM.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.LB_PASS_CONFIRM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.LB_PASS_CONFIRM.Location = New System.Drawing.Point(27, 233)
        Me.LB_PASS_CONFIRM.Name = "LB_PASS_CONFIRM"
        Me.LB_PASS_CONFIRM.Size = New System.Drawing.Size(241, 17)
        Me.LB_PASS_CONFIRM.TabIndex = 2
        Me.LB_PASS_CONFIRM.Text = "Confirmer le nouveau mot de passe"
        '
        'TB_PASS_ACTUEL
        '
        Me.TB_PASS_ACTUEL.BorderColorFocused = System.Drawing.Color.DarkMagenta
        Me.TB_PASS_ACTUEL.BorderColorIdle = System.Drawing.Color.Gray
        Me.TB_PASS_ACTUEL.BorderColorMouseHover = System.Drawing.Color.DarkMagenta
        Me.TB_PASS_ACTUEL.BorderThickness = 2
        Me.TB_PASS_ACTUEL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_PASS_ACTUEL.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.TB_PASS_ACTUEL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TB_PASS_ACTUEL.isPassword = False
        Me.TB_PASS_ACTUEL.Location = New System.Drawing.Point(27, 87)
        Me.TB_PASS_ACTUEL.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_PASS_ACTUEL.Name = "TB_PASS_ACTUEL"
        Me.TB_PASS_ACTUEL.Size = New System.Drawing.Size(321, 35)
        Me.TB_PASS_ACTUEL.TabIndex = 3
        Me.TB_PASS_ACTUEL.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'TB_PASS_NV
        '
        Me.TB_PASS_NV.BorderColorFocused = System.Drawing.Color.DarkMagenta
        Me.TB_PASS_NV.BorderColorIdle = System.Drawing.Color.Gray
        Me.TB_PASS_NV.BorderColorMouseHover = System.Drawing.Color.DarkMagenta
        Me.TB_PASS_NV.BorderThickness = 2
        Me.TB_PASS_NV.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_PASS_NV.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.TB_PASS_NV.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TB_PASS_NV.isPassword = False
        Me.TB_PASS_NV.Location = New System.Drawing.Point(30, 187)
        Me.TB_PASS_NV.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_PASS_NV.Name = "TB_PASS_NV"
        Me.TB_PASS_NV.Size = New System.Drawing.Size(318, 36)
        Me.TB_PASS_NV.TabIndex = 4
        Me.TB_PASS_NV.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'TB_PASS_CONFIRM
        '
        Me.TB_PASS_CONFIRM.BorderColorFocused = System.Drawing.Color.DarkMagenta
        Me.TB_PASS_CONFIRM.BorderColorIdle = System.Drawing.Color.Gray
        Me.TB_PASS_CONFIRM.BorderColorMouseHover = System.Drawing.Color.DarkMagenta
        Me.TB_PASS_CONFIRM.BorderThickness = 2
        Me.TB_PASS_CONFIRM.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_PASS_CONFIRM.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.TB_PASS_CONFIRM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TB_PASS_CONFIRM.isPassword = False
        Me.TB_PASS_CONFIRM.Location = New System.Drawing.Point(31, 257)
        Me.TB_PASS_CONFIRM.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_PASS_CONFIRM.Name = "TB_PASS_CONFIRM"
        Me.TB_PASS_CONFIRM.Size = New System.Drawing.Size(317, 33)
        Me.TB_PASS_CONFIRM.TabIndex = 5
        Me.TB_PASS_CONFIRM.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'LB_PASS_DIFF
        '
        Me.LB_PASS_DIFF.AutoSize = True
        Me.LB_PASS_DIFF.ForeColor = System.Drawing.Color.Red
        Me.LB_PASS_DIFF.Location = New System.Drawing.Point(28, 294)
        Me.LB_PASS_DIFF.Name = "LB_PASS_DIFF"
        Me.LB_PASS_DIFF.Size = New System.Drawing.Size(208, 13)
        Me.LB_PASS_DIFF.TabIndex = 8
        Me.LB_PASS_DIFF.Text = "* Les mots de passe ne correspondent pas"
        Me.LB_PASS_DIFF.Visible = False
        '
        'LB_PASS_INCORRECT
        '
        Me.LB_PASS_INCORRECT.AutoSize = True
        Me.LB_PASS_INCORRECT.ForeColor = System.Drawing.Color.Red
        Me.LB_PASS_INCORRECT.Location = New System.Drawing.Point(28, 126)
        Me.LB_PASS_INCORRECT.Name = "LB_PASS_INCORRECT"
        Me.LB_PASS_INCORRECT.Size = New System.Drawing.Size(122, 13)
        Me.LB_PASS_INCORRECT.TabIndex = 9
        Me.LB_PASS_INCORRECT.Text = "* Mot de passe incorrect"
        Me.LB_PASS_INCORRECT.Visible = False
        '
        'BT_MODIF_PASS
        '
        Me.BT_MODIF_PASS.ActiveBorderThickness = 1
        Me.BT_MODIF_PASS.ActiveCornerRadius = 20
        Me.BT_MODIF_PASS.ActiveFillColor = System.Drawing.Color.DarkMagenta
        Me.BT_MODIF_PASS.ActiveForecolor = System.Drawing.Color.White
        Me.BT_MODIF_PASS.ActiveLineColor = System.Drawing.Color.DarkMagenta
        Me.BT_MODIF_PASS.BackColor = System.Drawing.SystemColors.Control
        Me.BT_MODIF_PASS.BackgroundImage = CType(resources.GetObject("BT_MODIF_PASS.BackgroundImage"), System.Drawing.Image)
        Me.BT_MODIF_PASS.ButtonText = "Validation"
        Me.BT_MODIF_PASS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_MODIF_PASS.Font = New System.Drawing.Font("Century Gothic", 12.0!)
        Me.BT_MODIF_PASS.ForeColor = System.Drawing.Color.SeaGreen
        Me.BT_MODIF_PASS.IdleBorderThickness = 2
        Me.BT_MODIF_PASS.IdleCornerRadius = 20
        Me.BT_MODIF_PASS.IdleFillColor = System.Drawing.Color.White
        Me.BT_MODIF_PASS.IdleForecolor = System.Drawing.Color.DarkMagenta
        Me.BT_MODIF_PASS.IdleLineColor = System.Drawing.Color.DarkMagenta
        Me.BT_MODIF_PASS.Location = New System.Drawing.Point(97, 329)
        Me.BT_MODIF_PASS.Margin = New System.Windows.Forms.Padding(5)
        Me.BT_MODIF_PASS.Name = "BT_MODIF_PASS"
        Me.BT_MODIF_PASS.Size = New System.Drawing.Size(181, 41)
        Me.BT_MODIF_PASS.TabIndex = 314
        Me.BT_MODIF_PASS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Bazouk Light SSi", 20.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(26, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(322, 28)
        Me.Label4.TabIndex = 315
        Me.Label4.Text = "CHANGER MOT DE PASSE"
        '
        'ChangerPasse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(379, 383)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.BT_MODIF_PASS)
        Me.Controls.Add(Me.LB_PASS_INCORRECT)
        Me.Controls.Add(Me.LB_PASS_DIFF)
        Me.Controls.Add(Me.TB_PASS_CONFIRM)
        Me.Controls.Add(Me.TB_PASS_NV)
        Me.Controls.Add(Me.TB_PASS_ACTUEL)
        Me.Controls.Add(Me.LB_PASS_CONFIRM)
        Me.Controls.Add(Me.LB_PASS_NV)
        Me.Controls.Add(Me.LB_PASS_ACTUEL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ChangerPasse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Changer mot de passe"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LB_PASS_ACTUEL As ns1.BunifuCustomLabel
    Friend WithEvents LB_PASS_NV As ns1.BunifuCustomLabel
    Friend WithEvents LB_PASS_CONFIRM As ns1.BunifuCustomLabel
    Friend WithEvents TB_PASS_ACTUEL As ns1.BunifuMetroTextbox
    Friend WithEvents TB_PASS_NV As ns1.BunifuMetroTextbox
    Friend WithEvents TB_PASS_CONFIRM As ns1.BunifuMetroTextbox
    Friend WithEvents LB_PASS_DIFF As ns1.BunifuCustomLabel
    Friend WithEvents LB_PASS_INCORRECT As ns1.BunifuCustomLabel
    Friend WithEvents BT_MODIF_PASS As ns1.BunifuThinButton2
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
