<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_PASS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_PASS))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.TB_PASSWORD_MAIL = New MetroFramework.Controls.MetroTextBox()
        Me.BT_SUIV = New ns1.BunifuThinButton2()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Bazouk Light SSi", 24.0!)
        Me.Label1.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(35, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 33)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "MOT DE PASSE"
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(29, 45)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(237, 23)
        Me.SeparatorControl1.TabIndex = 7
        '
        'TB_PASSWORD_MAIL
        '
        Me.TB_PASSWORD_MAIL.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.TB_PASSWORD_MAIL.ForeColor = System.Drawing.Color.Black
        Me.TB_PASSWORD_MAIL.Icon = My.Resources.Resources.téléchargement__1_
        Me.TB_PASSWORD_MAIL.Lines = New String(-1) {}
        Me.TB_PASSWORD_MAIL.Location = New System.Drawing.Point(12, 87)
        Me.TB_PASSWORD_MAIL.MaxLength = 32767
        Me.TB_PASSWORD_MAIL.Name = "TB_PASSWORD_MAIL"
        Me.TB_PASSWORD_MAIL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TB_PASSWORD_MAIL.PromptText = "Mot de passe de votre e_mail"
        Me.TB_PASSWORD_MAIL.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TB_PASSWORD_MAIL.SelectedText = ""
        Me.TB_PASSWORD_MAIL.Size = New System.Drawing.Size(287, 30)
        Me.TB_PASSWORD_MAIL.TabIndex = 1
        Me.TB_PASSWORD_MAIL.UseSelectable = True
        '
        'BT_SUIV
        '
        Me.BT_SUIV.ActiveBorderThickness = 1
        Me.BT_SUIV.ActiveCornerRadius = 20
        Me.BT_SUIV.ActiveFillColor = System.Drawing.Color.SeaGreen
        Me.BT_SUIV.ActiveForecolor = System.Drawing.Color.White
        Me.BT_SUIV.ActiveLineColor = System.Drawing.Color.SeaGreen
        Me.BT_SUIV.BackColor = System.Drawing.SystemColors.Control
        Me.BT_SUIV.BackgroundImage = CType(resources.GetObject("BT_SUIV.BackgroundImage"), System.Drawing.Image)
        Me.BT_SUIV.ButtonText = "Suivant"
        Me.BT_SUIV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_SUIV.Font = New System.Drawing.Font("Century Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BT_SUIV.ForeColor = System.Drawing.Color.SeaGreen
        Me.BT_SUIV.IdleBorderThickness = 1
        Me.BT_SUIV.IdleCornerRadius = 20
        Me.BT_SUIV.IdleFillColor = System.Drawing.Color.White
        Me.BT_SUIV.IdleForecolor = System.Drawing.Color.SeaGreen
        Me.BT_SUIV.IdleLineColor = System.Drawing.Color.SeaGreen
        Me.BT_SUIV.Location = New System.Drawing.Point(75, 140)
        Me.BT_SUIV.Margin = New System.Windows.Forms.Padding(5)
        Me.BT_SUIV.Name = "BT_SUIV"
        Me.BT_SUIV.Size = New System.Drawing.Size(161, 41)
        Me.BT_SUIV.TabIndex = 0
        Me.BT_SUIV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'F_PASS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(311, 195)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SeparatorControl1)
        Me.Controls.Add(Me.TB_PASSWORD_MAIL)
        Me.Controls.Add(Me.BT_SUIV)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_PASS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Mot de passe"
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BT_SUIV As ns1.BunifuThinButton2
    Friend WithEvents TB_PASSWORD_MAIL As MetroFramework.Controls.MetroTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
End Class
