Public Class MDIForm

    'Ein geschlossenes Fenster wird neu erstellt, ein offenes nur aktiviert. Das MDI-Fenster
    'wird vor dem Anzeigen gesetzt: unter Mono löst ein erst in Load gesetztes MdiParent
    'Load ein zweites Mal aus.
    Private Sub ShowScreen(ByVal screen As Form)
        screen.MdiParent = Me
        screen.Show()
        screen.Activate()
    End Sub

    Private Sub tsbConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbConnect.Click
        If clsInitStart.fConnect.IsDisposed Then clsInitStart.fConnect = New frmConnect
        ShowScreen(clsInitStart.fConnect)
    End Sub

    Private Sub tsbAnalog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAnalog.Click
        If clsInitStart.fAnalog.IsDisposed Then clsInitStart.fAnalog = New frmAnalog
        ShowScreen(clsInitStart.fAnalog)
    End Sub

    Private Sub tsbDigital_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDigital.Click
        If clsInitStart.fDigital.IsDisposed Then clsInitStart.fDigital = New frmDigital
        ShowScreen(clsInitStart.fDigital)
    End Sub

    Private Sub tsbTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbTemp.Click
        If clsInitStart.fTemp.IsDisposed Then clsInitStart.fTemp = New frmTemp
        ShowScreen(clsInitStart.fTemp)
    End Sub

End Class
