Module clsInitStart

    'Die Fenster der Anwendung
    Public fConnect As New frmConnect
    Public fAnalog As New frmAnalog
    Public fDigital As New frmDigital
    Public fTemp As New frmTemp

    'Statusbar Meldung beim Öffnen des Verbindungsfensters
    Public sConnect As String = "Card-Adresse einstellen und Verbinden betätigen"

    'True, sobald eine Card gefunden wurde
    Public CardSelected As Boolean

    'Timer Intervalle in ms: Analoge Eingänge und Lauflicht-Test
    Public Timer1Interval As Integer = 100
    Public Timer2Interval As Integer = 200

End Module
