''' <summary>
''' Timer-driven loading form: each tick advances the bar by 5, starts a fade at 220, and switches
''' to the login form at the maximum.
''' </summary>
Public Class Chargement
    Private Sub Chargement_Load(sender As Object, e As EventArgs)

        Me.T1.Start()

        login.Show()
    End Sub

    Private Sub T1_Tick(sender As Object, e As EventArgs) Handles T1.Tick
        PG.Increment(5)
        ' Reached after 44 ticks of 5, six ticks before hiding.
        If PG.Value = 220 Then
            Fade.ShowAsyc(Me)
        End If
        ' Increment clamps the value at Maximum, so this equality still holds even if Maximum
        ' isn't a multiple of 5.
        If PG.Value = PG.Maximum Then
            Me.Hide()
            login.Show()
            ' Stopping the timer keeps later ticks from repeating the hide and the login show.
            T1.Stop()

        End If

    End Sub
End Class
