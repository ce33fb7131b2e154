<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Inscription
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Inscription))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TB_ID = New ns1.BunifuMetroTextbox()
        Me.TB_EMAIL = New ns1.BunifuMetroTextbox()
        Me.TB_LOGIN = New ns1.BunifuMetroTextbox()
        Me.TB_PASS = New ns1.BunifuMetroTextbox()
        Me.BT_VALD = New ns1.BunifuThinButton2()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Bazouk Light SSi", 20.0!)
        Me.Label4.ForeColor = System.Drawing.Color.Gray
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(117, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(157, 28)
        Me.Label4.TabIndex = 313
        Me.Label4.Text = "INSCRIPTION"
        '
        'TB_ID
        '
        Me.TB_ID.BorderColorFocused = System.Drawing.Color.DarkMagenta
        Me.TB_ID.BorderColorIdle = System.Drawing.Color.DimGray
        Me.TB_ID.BorderColorMouseHover = System.Drawing.Color.DarkMagenta
        Me.TB_ID.BorderThickness = 3
        Me.TB_ID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_ID.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.TB_ID.ForeColor = System.Drawing.Color.Gray
        Me.TB_ID.isPassword = False
        Me.TB_ID.Location = New System.Drawing.Point(13, 63)
        Me.TB_ID.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_ID.Name = "TB_ID"
        Me.TB_ID.Size = New System.Drawing.Size(370, 44)
        Me.TB_ID.TabIndex = 314
        Me.TB_ID.Text = "Matricule employe"
        Me.TB_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'TB_EMAIL
        '
        Me.TB_EMAIL.BorderColorFocused = System.Drawing.Color.DarkMagenta
        Me.TB_EMAIL.BorderColorIdle = System.Drawing.Color.DimGray
        Me.TB_EMAIL.BorderColorMouseHover = System.Drawing.Color.DarkMagenta
        Me.TB_EMAIL.BorderThickness = 3
        Me.TB_EMAIL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_EMAIL.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.TB_EMAIL.ForeColor = System.Drawing.Color.Gray
        Me.TB_EMAIL.isPassword = False
        Me.TB_EMAIL.Location = New System.Drawing.Point(13, 115)
        Me.TB_EMAIL.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_EMAIL.Name = "TB_EMAIL"
        Me.TB_EMAIL.Size = New System.Drawing.Size(370, 44)
        Me.TB_EMAIL.TabIndex = 315
        Me.TB_EMAIL.Text = "Adresse E-mail"
        Me.TB_EMAIL.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'TB_LOGIN
        '
        Me.TB_LOGIN.BorderColorFocused = System.Drawing.Color.DarkMagenta
        Me.TB_LOGIN.BorderColorIdle = System.Drawing.Color.DimGray
        Me.TB_LOGIN.BorderColorMouseHover = System.Drawing.Color.DarkMagenta
        Me.TB_LOGIN.BorderThickness = 3
        Me.TB_LOGIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_LOGIN.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.TB_LOGIN.ForeColor = System.Drawing.Color.Gray
        Me.TB_LOGIN.isPassword = False
        Me.TB_LOGIN.Location = New System.Drawing.Point(13, 167)
        Me.TB_LOGIN.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_LOGIN.Name = "TB_LOGIN"
        Me.TB_LOGIN.Size = New System.Drawing.Size(370, 44)
        Me.TB_LOGIN.TabIndex = 316
        Me.TB_LOGIN.Text = "Login"
        Me.TB_LOGIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'TB_PASS
        '
        Me.TB_PASS.BorderColorFocused = System.Drawing.Color.DarkMagenta
        Me.TB_PASS.BorderColorIdle = System.Drawing.Color.DimGray
        Me.TB_PASS.BorderColorMouseHover = System.Drawing.Color.DarkMagenta
        Me.TB_PASS.BorderThickness = 3
        Me.TB_PASS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TB_PASS.Font = New System.Drawing.Font("Century Gothic", 9.75!)
        Me.TB_PASS.ForeColor = System.Drawing.Color.Gray
        Me.TB_PASS.isPassword = False
        Me.TB_PASS.Location = New System.Drawing.Point(13, 219)
        Me.TB_PASS.Margin = New System.Windows.Forms.Padding(4)
        Me.TB_PASS.Name = "TB_PASS"
        Me.TB_PASS.Size = New System.Drawing.Size(370, 44)
        Me.TB_PASS.TabIndex = 317
        Me.TB_PASS.Text = "Mot de passe"
        Me.TB_PASS.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'BT_VALD
        '
        Me.BT_VALD.ActiveBorderThickness = 1
        Me.BT_VALD.ActiveCornerRadius = 20
        Me.BT_VALD.ActiveFillColor = System.Drawing.Color.DarkMagenta
        Me.BT_VALD.ActiveForecolor = System.Drawing.Color.White
        Me.BT_VALD.ActiveLineColor = System.Drawing.Color.DarkMagenta
        Me.BT_VALD.BackColor = System.Drawing.SystemColors.Control
        Me.BT_VALD.BackgroundImage = CType(resources.GetObject("BT_VALD.BackgroundImage"), System.Drawing.Image)
        Me.BT_VALD.ButtonText = "Validation"
        Me.BT_VALD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_VALD.Font = New System.Drawing.Font("Century Gothic", 12.0!)
        Me.BT_VALD.ForeColor = System.Drawing.Color.SeaGreen
        Me.BT_VALD.IdleBorderThickness = 2
        Me.BT_VALD.IdleCornerRadius = 20
        Me.BT_VALD.IdleFillColor = System.Drawing.Color.White
        Me.BT_VALD.IdleForecolor = System.Drawing.Color.DarkMagenta
        Me.BT_VALD.IdleLineColor = System.Drawing.Color.DarkMagenta
        Me.BT_VALD.Location = New System.Drawing.Point(112, 290)
        Me.BT_VALD.Margin = New System.Windows.Forms.Padding(5)
        Me.BT_VALD.Name = "BT_VALD"
        Me.BT_VALD.Size = New System.Drawing.Size(181, 41)
        Me.BT_VALD.TabIndex = 313
        Me.BT_VALD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Inscription
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(406, 346)
        Me.Controls.Add(Me.BT_VALD)
        Me.Controls.Add(Me.TB_PASS)
        Me.Controls.Add(Me.TB_LOGIN)
        Me.Controls.Add(Me.TB_EMAIL)
        Me.Controls.Add(Me.TB_ID)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Inscription"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inscription"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label4 As Label
    Friend WithEvents TB_ID As ns1.BunifuMetroTextbox
    Friend WithEvents TB_EMAIL As ns1.BunifuMetroTextbox
    Friend WithEvents TB_LOGIN As ns1.BunifuMetroTextbox
    Friend WithEvents TB_PASS As ns1.BunifuMetroTextbox
    Friend WithEvents BT_VALD As ns1.BunifuThinButton2
End Class
