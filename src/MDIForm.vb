Public Class MDIForm

    'Ein geschlossenes Fenster wird neu erstellt, ein offenes nur aktiviert. Das MDI-Fenster
    'wird vor dem Anzeigen gesetzt: unter Mono löst ein erst in Load gesetztes MdiParent
    'Load ein zweites Mal aus.
    Private Sub ShowScreen(Of T As {Form, New})(ByRef screen As T)
        If screen.IsDisposed Then screen = New T
        screen.MdiParent = Me
        screen.Show()
        screen.Activate()
    End Sub

    Private Sub tsbConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbConnect.Click
        ShowScreen(clsInitStart.fConnect)
    End Sub

    Private Sub tsbAnalog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAnalog.Click
        ShowScreen(clsInitStart.fAnalog)
    End Sub

    Private Sub tsbDigital_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDigital.Click
        ShowScreen(clsInitStart.fDigital)
    End Sub

    Private Sub tsbTemp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbTemp.Click
        ShowScreen(clsInitStart.fTemp)
    End Sub

End Class
