''' <summary>
''' Drives the whole application through its main MDI window as a user would, clicking toolbar
''' buttons and form controls, then checks the status bar, the MDI children and what the k8055d
''' functions read back. Each fixture inherits ScreenFixture, whose setup clears the outputs and
''' counters, resets CardSelected and shows the main window, so most tests call Connect first.
''' Changes made through form timers are awaited with WaitFor.
''' </summary>
<TestFixture>
Public Class StartTests
    Inherits ScreenFixture

    <Test>
    Public Sub MainWindowOpensEachScreenOnceAndAgainAfterClosing()
        main.tsbConnect.PerformClick()
        main.tsbAnalog.PerformClick()
        main.tsbDigital.PerformClick()
        main.tsbTemp.PerformClick()
        main.tsbAnalog.PerformClick()
        ' The second Analog click only activates the open screen, so four children remain, not
        ' five.
        Assert.That(main.MdiChildren, [Is].EquivalentTo(New Form() {MdiApp.clsInitStart.fConnect, MdiApp.clsInitStart.fAnalog, MdiApp.clsInitStart.fDigital, MdiApp.clsInitStart.fTemp}))
        Assert.That(main.ToolStripStatusLabel.Text, [Is].EqualTo(MdiApp.clsInitStart.sConnect))

        ' Closing disposes the form, so the next click builds a new frmDigital and stores it back
        ' into the module field through ByRef, and the assertions check that new instance.
        MdiApp.clsInitStart.fDigital.Close()
        main.tsbDigital.PerformClick()
        Assert.That(main.MdiChildren, Has.Length.EqualTo(4).And.Member(MdiApp.clsInitStart.fDigital))
        Assert.That(MdiApp.clsInitStart.fDigital.Visible)
    End Sub

End Class

<TestFixture>
Public Class ConnectTests
    Inherits ScreenFixture

    <Test>
    Public Sub BothJumpersSetConnectsCardZero()
        Connect()
        ' Both jumper boxes checked give address 0; IsRed checks that the middle pixel of the
        ' status image has more red than green.
        Assert.That(main.ToolStripStatusLabel.Text, [Is].EqualTo("Verbunden mit Card-Adress: 0"))
        Assert.That(IsRed(main.ToolStripStatusLabel.Image))
        Assert.That(MdiApp.clsInitStart.CardSelected)
    End Sub

    <Test>
    Public Sub EachClearedJumperSetsItsAddressBit()
        Connect()
        Dim f As MdiApp.frmConnect = MdiApp.clsInitStart.fConnect
        ' Clearing SK5 alone gives address 1 and clearing SK6 alone gives 2, so each box is one
        ' address bit; no card is expected there, so the image is removed and CardSelected goes
        ' back to False.
        f.cbSK5.Checked = False
        f.btnConnect.PerformClick()
        Assert.That(main.ToolStripStatusLabel.Text, [Is].EqualTo("Fehler! - Card-Adresse: 1 wurde nicht gefunden!"))
        Assert.That(main.ToolStripStatusLabel.Image, [Is].Null)
        Assert.That(MdiApp.clsInitStart.CardSelected, [Is].False)

        f.cbSK5.Checked = True
        f.cbSK6.Checked = False
        f.btnConnect.PerformClick()
        Assert.That(main.ToolStripStatusLabel.Text, [Is].EqualTo("Fehler! - Card-Adresse: 2 wurde nicht gefunden!"))
    End Sub

End Class

<TestFixture>
Public Class AnalogTests
    Inherits ScreenFixture

    <Test>
    Public Sub OutputSlidersAndButtonsWriteTheOutputsAndInputsFollow()
        Connect()
        main.tsbAnalog.PerformClick()
        Dim f As MdiApp.frmAnalog = MdiApp.clsInitStart.fAnalog
        ' The input sliders, refreshed by the form's timer, are expected to read back the 100 and
        ' 200 written to the outputs.
        f.GTrackBarOutput1.Value = 100
        f.GTrackBarOutput2.Value = 200
        Assert.That(WaitFor(Function() f.GTrackBarInput1.Value = 100 AndAlso f.GTrackBarInput2.Value = 200))

        f.btnSetAllAnalog.PerformClick()
        Assert.That(WaitFor(Function() f.GTrackBarInput1.Value = 255 AndAlso f.GTrackBarInput2.Value = 255))
        f.btnClearAllAnalog.PerformClick()
        Assert.That(WaitFor(Function() f.GTrackBarInput1.Value = 0 AndAlso f.GTrackBarInput2.Value = 0))
    End Sub

End Class

<TestFixture>
Public Class DigitalTests
    Inherits ScreenFixture

    Private f As MdiApp.frmDigital

    Private Function Box(ByVal n As Integer) As CheckBox
        Return f.gbOutputs.Controls.OfType(Of CheckBox)().First(Function(c) c.Text = n.ToString)
    End Function

    Private Sub OpenDigital()
        Connect()
        main.tsbDigital.PerformClick()
        f = MdiApp.clsInitStart.fDigital
    End Sub

    <Test>
    Public Sub OutputBoxesWriteTheirByteAndInputsShowIt()
        OpenDigital()
        ' Boxes 1 and 3 are bits 0 and 2, so the byte read back is 1 + 4 = 5, and only their
        ' images turn red.
        UserClick(Box(1))
        UserClick(Box(3))
        Assert.That(MdiApp.K8055d.ReadAllDigital(), [Is].EqualTo(5))
        Assert.That(IsRed(Box(3).Image) AndAlso Not IsRed(Box(2).Image))
        Assert.That(WaitFor(Function() IsRed(f.lblInput1.Image) AndAlso Not IsRed(f.lblInput2.Image) AndAlso IsRed(f.lblInput3.Image)))

        ' Input 1 went on once, so counter 1 shows 1 until Reset sets it back to 0.
        Assert.That(WaitFor(Function() f.lblCounter1.Text = "1"))
        f.btnReset1.PerformClick()
        Assert.That(WaitFor(Function() f.lblCounter1.Text = "0"))
    End Sub

    <Test>
    Public Sub AClickWritesOnlyTheFinalByte()
        OpenDigital()
        ' Each counter is expected to read exactly 1, one count for its channel's single
        ' switch-on; a higher count would mean a click wrote more than one byte.
        UserClick(Box(2))
        UserClick(Box(1))
        Assert.That(WaitFor(Function() f.lblCounter1.Text = "1"))
        Assert.That(f.lblCounter2.Text, [Is].EqualTo("1"))
    End Sub

    <Test>
    Public Sub SetAllAndClearAllOutputs()
        OpenDigital()
        f.btnSetAllDigitalOutputs.PerformClick()
        ' The byte read back is 31, its five low bits set, while all eight boxes show checked.
        Assert.That(MdiApp.K8055d.ReadAllDigital(), [Is].EqualTo(31))
        Assert.That(Enumerable.Range(1, 8).All(Function(n) Box(n).Checked))
        f.btnClearAllDigitalOutputs.PerformClick()
        Assert.That(MdiApp.K8055d.ReadAllDigital(), [Is].EqualTo(0))
        Assert.That(Enumerable.Range(1, 8).Any(Function(n) Box(n).Checked), [Is].False)
    End Sub

    <Test>
    Public Sub RunningLightStepsOneChannelATickAndClearsWhenStopped()
        OpenDigital()
        f.cbOutputTest.Checked = True
        ' The running light switches on one output per timer tick, first channel 1 and then
        ' channel 2; unchecking must clear all outputs and boxes at once, without waiting.
        Assert.That(WaitFor(Function() MdiApp.K8055d.ReadAllDigital() = 1 AndAlso Box(1).Checked))
        Assert.That(WaitFor(Function() MdiApp.K8055d.ReadAllDigital() = 2 AndAlso Box(2).Checked AndAlso Not Box(1).Checked))
        f.cbOutputTest.Checked = False
        Assert.That(MdiApp.K8055d.ReadAllDigital(), [Is].EqualTo(0))
        Assert.That(Enumerable.Range(1, 8).Any(Function(n) Box(n).Checked), [Is].False)
    End Sub

End Class

<TestFixture>
Public Class TempTests
    Inherits ScreenFixture

    Private Function LogLines() As String()
        Return IO.File.ReadAllLines(IO.Path.Combine(Environment.CurrentDirectory, "LogFile.txt"))
    End Function

    <Test>
    Public Sub AReadingShowsAndLogsTheTemperature()
        ' Set before connecting, so the first reading already sees 128 on input 1 and 40 on input
        ' 2; 128 is expected to show as 27.5.
        MdiApp.K8055d.OutputAnalogChannel(1, 128)
        MdiApp.K8055d.OutputAnalogChannel(2, 40)
        Connect()
        main.tsbTemp.PerformClick()
        Dim f As MdiApp.frmTemp = MdiApp.clsInitStart.fTemp
        ' Formatted with the current culture, so the decimal separator matches the label and the
        ' log.
        Assert.That(WaitFor(Function() f.lblTemp1.Text = (27.5).ToString("0.0")))
        Assert.That(f.GTrackBarInput1.Value, [Is].EqualTo(128))
        Assert.That(LogLines()(0), Does.EndWith(vbTab & "Messung gestartet"))
        ' Each reading logs a tab-separated line ending in raw input 1, the temperature with one
        ' decimal and raw input 2.
        Assert.That(LogLines()(1), Does.EndWith(vbTab & "128" & vbTab & (27.5).ToString("0.0") & vbTab & "40"))

        ' The log list is on the second tab; after reading, it should hold exactly the lines of
        ' LogFile.txt.
        f.TabControl1.SelectedTab = f.TabPage2
        f.btnReadLogFile.PerformClick()
        Assert.That(f.lbLogFile.Items, [Is].EqualTo(LogLines()))
        f.Close()
        Assert.That(LogLines().Last(), Does.EndWith(vbTab & "Messung beendet"))
    End Sub

End Class
