Public Class frmConnect

    Private Sub frmConnect_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Tabpage mit dem entsprechendem Control füllen
        clsInitStart.fConnect.MdiParent = MDIForm
        'Statusbar Meldung eintragen
        MDIForm.ToolStripStatusLabel.Text = clsInitStart.sConnect
    End Sub

    Private Sub ReadCardAdress()
        'Hardware Adresse ermitteln und anzeigen
        Dim iCardAdress As Integer = 3
        Dim iDeviceAdress As Integer = 9
        ' Each checked jumper clears a bit of 3: SK5 subtracts 1 and SK6 subtracts 2. Both checked
        ' (the designer default) gives 0, and only SK6 checked gives 1.
        If cbSK5.Checked = True Then iCardAdress = iCardAdress - 1
        If cbSK6.Checked = True Then iCardAdress = iCardAdress - 2
        iDeviceAdress = K8055d.OpenDevice(iCardAdress)
        'Übergabewerte der eingestellten Device Adresse
        'Wert -1 Fehler keine Card gefunden
        'Wert 0 bis 3 entspricht der gefundenen Device Adress

        Select Case iDeviceAdress
            ' Any other return value leaves the status bar and CardSelected unchanged.
            Case 0, 1, 2, 3
                'Card-Adresse gefunden
                MDIForm.ToolStripStatusLabel.Image = My.Resources.DiodeRed
                MDIForm.ToolStripStatusLabel.Text = "Verbunden mit Card-Adress: " & iDeviceAdress.ToString
                clsInitStart.CardSelected = True
            Case -1
                'Card-Adresse nicht gefunden
                MDIForm.ToolStripStatusLabel.Image = Nothing
                ' Shows the requested address, because the returned value here is -1.
                MDIForm.ToolStripStatusLabel.Text = "Fehler! - Card-Adresse: " & iCardAdress.ToString & " wurde nicht gefunden!"
                clsInitStart.CardSelected = False
        End Select
    End Sub


    Private Sub btnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnect.Click
        ReadCardAdress()
    End Sub

End Class
