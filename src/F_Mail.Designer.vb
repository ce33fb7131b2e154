<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Mail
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_Mail))
        Me.TB_DESTINATAIRE = New MetroFramework.Controls.MetroTextBox
        Me.TB_OBJET = New MetroFramework.Controls.MetroTextBox
        Me.TB_DESCRIPTION = New System.Windows.Forms.RichTextBox
        Me.NOTIFICATION1 = New DevExpress.XtraBars.ToastNotifications.ToastNotificationsManager(Me.components)
        Me.BT_Envoyer = New DevExpress.XtraEditors.SimpleButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.BT_FCH = New ns1.BunifuImageButton
        CType(Me.NOTIFICATION1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BT_FCH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TB_DESTINATAIRE
        '
        Me.TB_DESTINATAIRE.Lines = New String(-1) {}
        Me.TB_DESTINATAIRE.Location = New System.Drawing.Point(12, 12)
        Me.TB_DESTINATAIRE.MaxLength = 32767
        Me.TB_DESTINATAIRE.Name = "TB_DESTINATAIRE"
        Me.TB_DESTINATAIRE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_DESTINATAIRE.PromptText = "Destinataires"
        Me.TB_DESTINATAIRE.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TB_DESTINATAIRE.SelectedText = ""
        Me.TB_DESTINATAIRE.Size = New System.Drawing.Size(295, 30)
        Me.TB_DESTINATAIRE.TabIndex = 0
        Me.TB_DESTINATAIRE.UseSelectable = True
        '
        'TB_OBJET
        '
        Me.TB_OBJET.Lines = New String(-1) {}
        Me.TB_OBJET.Location = New System.Drawing.Point(12, 43)
        Me.TB_OBJET.MaxLength = 32767
        Me.TB_OBJET.Name = "TB_OBJET"
        Me.TB_OBJET.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TB_OBJET.PromptText = "Objet"
        Me.TB_OBJET.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TB_OBJET.SelectedText = ""
        Me.TB_OBJET.Size = New System.Drawing.Size(295, 30)
        Me.TB_OBJET.TabIndex = 1
        Me.TB_OBJET.UseSelectable = True
        '
        'TB_DESCRIPTION
        '
        Me.TB_DESCRIPTION.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TB_DESCRIPTION.Location = New System.Drawing.Point(12, 74)
        Me.TB_DESCRIPTION.Name = "TB_DESCRIPTION"
        Me.TB_DESCRIPTION.Size = New System.Drawing.Size(295, 104)
        Me.TB_DESCRIPTION.TabIndex = 2
        Me.TB_DESCRIPTION.Text = ""
        '
        'NOTIFICATION1
        '
        Me.NOTIFICATION1.ApplicationId = "b0911e7c-38dc-4c86-bc87-ed0db623896a"
        Me.NOTIFICATION1.ApplicationName = "e-GRH"
        Me.NOTIFICATION1.CreateApplicationShortcut = DevExpress.Utils.DefaultBoolean.[False]
        Me.NOTIFICATION1.Notifications.AddRange(New DevExpress.XtraBars.ToastNotifications.IToastNotificationProperties() {New DevExpress.XtraBars.ToastNotifications.ToastNotification("eae1d603-533a-424b-80c4-f23ceeffe112", My.Resources.Resources.Message_Filled_100, "Votre mail a été envoyé", "", "", DevExpress.XtraBars.ToastNotifications.ToastNotificationTemplate.ImageAndText04)})
        '
        'BT_Envoyer
        '
        Me.BT_Envoyer.Appearance.BackColor = System.Drawing.Color.MediumBlue
        Me.BT_Envoyer.Appearance.BackColor2 = System.Drawing.Color.MediumSpringGreen
        Me.BT_Envoyer.Appearance.BorderColor = System.Drawing.Color.Thistle
        Me.BT_Envoyer.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BT_Envoyer.Appearance.ForeColor = System.Drawing.Color.White
        Me.BT_Envoyer.Appearance.Image = My.Resources.Resources.Search_50
        Me.BT_Envoyer.Appearance.Options.UseBackColor = True
        Me.BT_Envoyer.Appearance.Options.UseBorderColor = True
        Me.BT_Envoyer.Appearance.Options.UseFont = True
        Me.BT_Envoyer.Appearance.Options.UseForeColor = True
        Me.BT_Envoyer.Appearance.Options.UseImage = True
        Me.BT_Envoyer.Appearance.Options.UseTextOptions = True
        Me.BT_Envoyer.AppearanceDisabled.BackColor = System.Drawing.Color.Navy
        Me.BT_Envoyer.AppearanceDisabled.BackColor2 = System.Drawing.Color.Navy
        Me.BT_Envoyer.AppearanceDisabled.BorderColor = System.Drawing.Color.Navy
        Me.BT_Envoyer.AppearanceDisabled.Options.UseBackColor = True
        Me.BT_Envoyer.AppearanceDisabled.Options.UseBorderColor = True
        Me.BT_Envoyer.AppearanceDisabled.Options.UseFont = True
        Me.BT_Envoyer.AppearanceDisabled.Options.UseForeColor = True
        Me.BT_Envoyer.AppearanceDisabled.Options.UseImage = True
        Me.BT_Envoyer.AppearanceDisabled.Options.UseTextOptions = True
        Me.BT_Envoyer.Image = CType(resources.GetObject("BT_Envoyer.Image"), System.Drawing.Image)
        Me.BT_Envoyer.Location = New System.Drawing.Point(91, 193)
        Me.BT_Envoyer.LookAndFeel.SkinMaskColor = System.Drawing.Color.Crimson
        Me.BT_Envoyer.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Crimson
        Me.BT_Envoyer.LookAndFeel.SkinName = "DevExpress Dark Style"
        Me.BT_Envoyer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.BT_Envoyer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BT_Envoyer.Name = "BT_Envoyer"
        Me.BT_Envoyer.ShowFocusRectangle = DevExpress.Utils.DefaultBoolean.[False]
        Me.BT_Envoyer.Size = New System.Drawing.Size(128, 40)
        Me.BT_Envoyer.TabIndex = 380
        Me.BT_Envoyer.Text = "Envoyer"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(50, 153)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 17)
        Me.Label1.TabIndex = 384
        Me.Label1.Text = "Choisir Fichier"
        '
        'BT_FCH
        '
        Me.BT_FCH.BackColor = System.Drawing.Color.White
        Me.BT_FCH.Image = CType(resources.GetObject("BT_FCH.Image"), System.Drawing.Image)
        Me.BT_FCH.ImageActive = Nothing
        Me.BT_FCH.Location = New System.Drawing.Point(16, 142)
        Me.BT_FCH.Name = "BT_FCH"
        Me.BT_FCH.Size = New System.Drawing.Size(29, 32)
        Me.BT_FCH.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BT_FCH.TabIndex = 383
        Me.BT_FCH.TabStop = False
        Me.BT_FCH.Zoom = 10
        '
        'F_Mail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(316, 245)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BT_FCH)
        Me.Controls.Add(Me.BT_Envoyer)
        Me.Controls.Add(Me.TB_DESCRIPTION)
        Me.Controls.Add(Me.TB_OBJET)
        Me.Controls.Add(Me.TB_DESTINATAIRE)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "F_Mail"
        Me.Text = "Nouveau message"
        CType(Me.NOTIFICATION1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BT_FCH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TB_DESTINATAIRE As MetroFramework.Controls.MetroTextBox
    Friend WithEvents TB_OBJET As MetroFramework.Controls.MetroTextBox
    Friend WithEvents TB_DESCRIPTION As RichTextBox
    Friend WithEvents NOTIFICATION1 As DevExpress.XtraBars.ToastNotifications.ToastNotificationsManager
    Friend WithEvents BT_FICHIER As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BT_Envoyer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As Label
    Friend WithEvents BT_FCH As ns1.BunifuImageButton
End Class
