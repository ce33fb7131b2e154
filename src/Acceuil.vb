''' <summary>
''' Acts as the main shell of the application. Menu buttons swap borderless forms into P2_CONTENU
''' through Afficher, which tracks the visible one in page and hides the one before it. A timer
''' copies weather values from the document loaded in WB into labels. The password and mail forms
''' open as separate windows, and the quit button ends the application.
''' </summary>
Public Class Acceuil
    ' La page (formulaire sans bordure) affichée dans P2_CONTENU.
    Private page As Form

    ' Affiche une page dans la zone de contenu, une seule à la fois.
    Public Sub Afficher(f As Form)
        ' Earlier pages are only hidden, not removed, so each keeps its state when shown again,
        ' and clicking the current page's button does not hide it.
        If page IsNot Nothing AndAlso page IsNot f Then page.Hide()
        ' TopLevel must be False before a form can be added as a child control, otherwise
        ' Controls.Add throws.
        f.TopLevel = False
        f.Dock = DockStyle.Fill
        P2_CONTENU.Controls.Add(f)
        f.Show()
        ' BringToFront puts this page above the hidden pages that share P2_CONTENU.
        f.BringToFront()
        page = f
    End Sub

    ' Le tableau de bord s'affiche à chaque ouverture.
    Private Sub Acceuil_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Visible Then Afficher(F_Acceuil)
    End Sub

    ' Recopie la météo de la page chargée par WB à la connexion ; sans page, rien ne change.
    Private Sub TEMPS_Tick(sender As Object, e As EventArgs) Handles TEMPS.Tick
        Dim doc As HtmlDocument = WB.Document
        If doc Is Nothing OrElse doc.GetElementById("wob_tm") Is Nothing Then Return
        MCP.Text = doc.GetElementById("wob_loc").InnerText
        ' For example, a temperature text of "21" is shown as "21 °C".
        MDEG.Text = doc.GetElementById("wob_tm").InnerText & " °C"
        MINF.Text = doc.GetElementById("wob_dc").InnerText
        MPIC.ImageLocation = doc.GetElementById("wob_tci").GetAttribute("src")
    End Sub

    Private Sub BT_SYSTEM_Click(sender As Object, e As EventArgs) Handles BT_SYSTEM.Click
        Afficher(F_SYSTEM)
    End Sub

    Private Sub BT_NAVIGATION_Click(sender As Object, e As EventArgs) Handles BT_NAVIGATION.Click
        ' The navigation page reloads the Google home page on every click before it is shown.
        F_NAVIGATION.F_GOOG.Navigate("https://www.google.com/")
        Afficher(F_NAVIGATION)
    End Sub

    Private Sub BT_PASSE_Click(sender As Object, e As EventArgs) Handles BT_PASSE.Click
        ' These forms open as their own windows outside P2_CONTENU, so page is left unchanged.
        ChangerPasse.Show()
    End Sub

    Private Sub BT_MAIL_Click(sender As Object, e As EventArgs) Handles BT_MAIL.Click
        F_changerMail.Show()
    End Sub

    Private Sub BT_ACCEUIL_Click(sender As Object, e As EventArgs) Handles BT_ACCEUIL.Click
        Afficher(F_Acceuil)
    End Sub

    Private Sub BT_STAT_Click(sender As Object, e As EventArgs) Handles BT_STAT.Click
        Afficher(F_STAT)
    End Sub

    Private Sub BT_POINTAGE_Click(sender As Object, e As EventArgs) Handles BT_POINTAGE.Click
        Afficher(F_POINTAGE)
    End Sub

    Private Sub BT_RH_Click(sender As Object, e As EventArgs) Handles BT_RH.Click
        Afficher(F_RH)
    End Sub

    Private Sub BT_GE_Click(sender As Object, e As EventArgs) Handles BT_GE.Click
        Afficher(F_GE)
    End Sub

    Private Sub BT_AN_Click(sender As Object, e As EventArgs) Handles BT_AN.Click
        Afficher(F_AN)
    End Sub

    Private Sub BT_QUITTER_Click(sender As Object, e As EventArgs) Handles BT_QUITTER.Click
        ' Application.Exit closes every open form and ends the message loop.
        Application.Exit()
    End Sub
End Class
