Imports ns1

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class F_changerMail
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_changerMail))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.MT_MODIF_MAIL = New MetroFramework.Controls.MetroTextBox()
        Me.BT_MODIF_MAIL = New ns1.BunifuThinButton2()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label1.Name = "Label1"
        '
        'SeparatorControl1
        '
        resources.ApplyResources(Me.SeparatorControl1, "SeparatorControl1")
        Me.SeparatorControl1.Name = "SeparatorControl1"
        '
        'MT_MODIF_MAIL
        '
        Me.MT_MODIF_MAIL.FontSize = MetroFramework.MetroTextBoxSize.Medium
        Me.MT_MODIF_MAIL.ForeColor = System.Drawing.Color.Black
        Me.MT_MODIF_MAIL.Icon = My.Resources.Resources.Email_961
        Me.MT_MODIF_MAIL.Lines = New String(-1) {}
        resources.ApplyResources(Me.MT_MODIF_MAIL, "MT_MODIF_MAIL")
        Me.MT_MODIF_MAIL.MaxLength = 32767
        Me.MT_MODIF_MAIL.Name = "MT_MODIF_MAIL"
        Me.MT_MODIF_MAIL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.MT_MODIF_MAIL.PromptText = "Nouveau  adresse mail"
        Me.MT_MODIF_MAIL.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.MT_MODIF_MAIL.SelectedText = ""
        Me.MT_MODIF_MAIL.UseSelectable = True
        '
        'BT_MODIF_MAIL
        '
        Me.BT_MODIF_MAIL.ActiveBorderThickness = 1
        Me.BT_MODIF_MAIL.ActiveCornerRadius = 20
        Me.BT_MODIF_MAIL.ActiveFillColor = System.Drawing.Color.SlateBlue
        Me.BT_MODIF_MAIL.ActiveForecolor = System.Drawing.Color.White
        Me.BT_MODIF_MAIL.ActiveLineColor = System.Drawing.Color.SlateBlue
        Me.BT_MODIF_MAIL.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.BT_MODIF_MAIL, "BT_MODIF_MAIL")
        Me.BT_MODIF_MAIL.ButtonText = "Modifier"
        Me.BT_MODIF_MAIL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BT_MODIF_MAIL.ForeColor = System.Drawing.Color.SlateBlue
        Me.BT_MODIF_MAIL.IdleBorderThickness = 1
        Me.BT_MODIF_MAIL.IdleCornerRadius = 20
        Me.BT_MODIF_MAIL.IdleFillColor = System.Drawing.Color.White
        Me.BT_MODIF_MAIL.IdleForecolor = System.Drawing.Color.SlateBlue
        Me.BT_MODIF_MAIL.IdleLineColor = System.Drawing.Color.SlateBlue
        Me.BT_MODIF_MAIL.Name = "BT_MODIF_MAIL"
        Me.BT_MODIF_MAIL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'F_changerMail
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SeparatorControl1)
        Me.Controls.Add(Me.MT_MODIF_MAIL)
        Me.Controls.Add(Me.BT_MODIF_MAIL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "F_changerMail"
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BT_MODIF_MAIL As BunifuThinButton2
    Friend WithEvents MT_MODIF_MAIL As MetroFramework.Controls.MetroTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
End Class
