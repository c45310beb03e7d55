' Shows a temperature reading from analog inputs and logs it. While a card is selected, the timer
' polls both analog inputs. The first input drives the trackbar and is converted to a temperature
' for the label. The raw values and the temperature are appended to the log, and a button loads
' that log into the list box.
Imports System
Imports System.IO

Public Class frmTemp

    Private Sub frmTemp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        clsInitStart.fTemp.MdiParent = MDIForm

        GTrackBarInput1.Cursor = Cursors.No

        ' Timer Intervall 
        cboTimerIntervalAnalogInputs.SelectedIndex = 0
        ' Polling only starts if a card was selected. Otherwise the timer stays off and nothing is
        ' measured or logged.
        If clsInitStart.CardSelected Then
            Timer1.Enabled = True
            clsGlobal.LogFile("Messung gestartet")
        Else
            Timer1.Enabled = False
        End If
    End Sub

    Private Sub frmTemp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        clsGlobal.LogFile("Messung beendet")
    End Sub

    Private Sub ReadLogFile()
        Dim Path As String
        Dim MeinStream As FileStream

        Try
            ' Filestream instanzieren
            Path = Environment.CurrentDirectory & "\LogFile.txt"
            ' FileMode.Open throws when LogFile.txt is missing, which lands in the Catch below.
            MeinStream = New FileStream(Path, System.IO.FileMode.Open)
            ' Streamreader instanzieren 
            Dim MeinStreamreader As New StreamReader(MeinStream)

            ' Listbox löschen 
            lbLogFile.Items.Clear()
            ' Daten in ListBox einlesen
            While Not MeinStreamreader.Peek() = -1
                lbLogFile.Items.Add(MeinStreamreader.ReadLine())
            End While

            ' File schliessen 
            MeinStreamreader.Close()

        Catch ex As Exception
            MsgBox(ex.Message & vbCrLf & "Die Protokolldatei (LogFile.txt) wurde nicht gefunden!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)

        End Try
    End Sub


    Private Sub btnReadLogFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadLogFile.Click
        ReadLogFile()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim Temperatur As String
        Dim InputTemp As Integer
        Dim InputLight As Integer
        Dim Sekunden As Integer

        If clsInitStart.CardSelected Then
            ' The combo item is read as seconds, so "5" gives 5000 ms. A non-numeric or
            ' non-positive item keeps the previous interval.
            If Integer.TryParse(CStr(cboTimerIntervalAnalogInputs.SelectedItem), Sekunden) AndAlso Sekunden > 0 Then
                Timer1.Interval = Sekunden * 1000
            End If
            ' Disabling and re-enabling around the read restarts the countdown, so the next tick
            ' comes one full interval after this one.
            Timer1.Enabled = False

            K8055d.ReadAllAnalog(InputTemp, InputLight)
            GTrackBarInput1.Value = InputTemp
            ' "/" yields a Double. For example, an input of 128 gives 101*128/256 = 50.5, and
            ' minus 23 that is 27.5.
            Temperatur = ((101 * InputTemp / 256) - 23).ToString("0.0")
            lblTemp1.Text = Temperatur
            ' Each log line holds the raw temperature input, the converted temperature and the
            ' light input, separated by tabs.
            clsGlobal.LogFile(InputTemp.ToString & vbTab & Temperatur & vbTab & InputLight.ToString)

            Timer1.Enabled = True
        End If
    End Sub
End Class
