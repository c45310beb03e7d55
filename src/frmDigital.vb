''' <summary>
''' Drives a front panel for a digital I/O card through K8055d. Eight generated checkboxes show and
''' set the outputs, while five labels and two counters show the inputs. Timer1 polls the inputs and
''' counters, and Timer2, started by the test checkbox, walks a single lit output from channel 1 to
''' 8 and back to 1. The field n holds the walk position between ticks and is not reset when the
''' test stops, so a restarted test continues where it left off. Green and red diode images stand
''' for off and on, and most actions do nothing when clsInitStart.CardSelected is False.
''' </summary>
Public Class frmDigital
    ''' <summary>
    ''' Current channel of the test walk; it is 0 before the first Timer2 tick.
    ''' </summary>
    Dim n As Integer
    ''' <summary>
    ''' Only slots 1 to 8 are filled, so channel numbers index the array directly.
    ''' </summary>
    Dim cbOutput(8) As CheckBox

    Private Sub frmDigital_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        clsInitStart.fDigital.MdiParent = MDIForm


        ' Input polling runs only if a card is already selected when the form loads.
        If clsInitStart.CardSelected = True Then
            Timer1.Enabled = True
        Else
            Timer1.Enabled = False
        End If

        'Erstellung der Checkboxen und des Bildes für die digitalen Ausgänge

        For n As Integer = 1 To 8
            cbOutput(n) = New CheckBox
            cbOutput(n).Size = New Size(50, 16)
            cbOutput(n).Text = n
            ' Tag holds the channel's bit weight (channel 3 gets 4), which cbOutput_Click sums
            ' into one output value.
            cbOutput(n).Tag = 2 ^ (n - 1)
            cbOutput(n).Image = My.Resources.DiodeGn
            cbOutput(n).ImageAlign = ContentAlignment.MiddleRight
            ' Rows are 24 pixels apart, starting at y=14 for channel 1.
            cbOutput(n).Location = New Point(15, 24 * n - 10)
            gbOutputs.Controls.Add(cbOutput(n)) 'Die Checkboxen werden in der Groupbox (gbOutputs) hinzugefügt
            AddHandler cbOutput(n).Click, AddressOf cbOutput_Click
        Next

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If clsInitStart.CardSelected = True Then
            Timer1.Enabled = False 'Stop timer while reading inputs
            ReadAllDigitalInputs()
            ' Re-enabling restarts the interval, so the next read comes a full interval after this
            ' one ends.
            Timer1.Enabled = True
        End If

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        If clsInitStart.CardSelected = True Then
            ' The interval is read again on each tick, so a changed setting takes effect without
            ' restarting the test.
            Timer2.Interval = clsInitStart.Timer2Interval

            ' On the first tick n is 0, so the checkbox guard below skips and the walk starts at
            ' channel 1.
            K8055d.ClearDigitalChannel(n)
            If n > 0 And n <= 9 Then
                cbOutput(n).Checked = False
                cbOutput(n).Image = My.Resources.DiodeGn
            End If
            n = n + 1
            ' After channel 8 the walk wraps: n=8 is cleared, becomes 9, then 1.
            If n = 9 Then n = 1
            K8055d.SetDigitalChannel(n)
            cbOutput(n).Checked = True
            cbOutput(n).Image = My.Resources.DiodeRed
        End If

    End Sub

    Private Sub btnReset1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset1.Click
        K8055d.ResetCounter(1)

    End Sub

    Private Sub btnReset2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset2.Click
        K8055d.ResetCounter(2)

    End Sub

    Private Sub btnSetAllDigitalOutputs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetAllDigitalOutputs.Click
        If clsInitStart.CardSelected = True Then
            For n As Integer = 1 To 8
                cbOutput(n).Checked = True
                cbOutput(n).Image = My.Resources.DiodeRed
            Next
            K8055d.SetAllDigital()
        End If
    End Sub

    Private Sub btnClearAllDigitalOutputs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAllDigitalOutputs.Click
        ClearAllDigitalOutputs()
    End Sub

    Private Sub cbOutputTest_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbOutputTest.CheckedChanged
        ' Every other case, including unticking, stops the walk and unticks all boxes; the card
        ' itself is cleared only when one is selected.
        If clsInitStart.CardSelected = True And cbOutputTest.Checked = True Then
            Timer2.Enabled = True
        Else
            Timer2.Enabled = False
            For n As Integer = 1 To 8
                cbOutput(n).Checked = False
            Next
            ClearAllDigitalOutputs()
        End If
    End Sub

    Private Sub cbOutput_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim OutputValue As Integer
        OutputValue = 0

        If clsInitStart.CardSelected = True Then
            For n As Integer = 1 To 8
                If cbOutput(n).Checked Then
                    ' Checked boxes add their weights, so channels 1 and 3 give 1+4=5, written to
                    ' all outputs at once.
                    OutputValue += CInt(cbOutput(n).Tag)
                    cbOutput(n).Image = My.Resources.DiodeRed
                Else
                    cbOutput(n).Image = My.Resources.DiodeGn
                End If
            Next

            K8055d.WriteAllDigital(OutputValue)

        End If

    End Sub

    Private Sub ReadAllDigitalInputs()
        Dim InputValue As Integer

        InputValue = K8055d.ReadAllDigital()

        'Inputs
        If (InputValue And 1) <> 0 Then
            lblInput1.Image = My.Resources.DiodeRed
        Else
            lblInput1.Image = My.Resources.DiodeGn
        End If

        ' Masking and then dividing by the bit weight leaves 0 or 1, so an InputValue of 6 lights
        ' inputs 2 and 3.
        If ((InputValue And 2) \ 2) <> 0 Then
            lblInput2.Image = My.Resources.DiodeRed
        Else
            lblInput2.Image = My.Resources.DiodeGn
        End If

        If ((InputValue And 4) \ 4) <> 0 Then
            lblInput3.Image = My.Resources.DiodeRed
        Else
            lblInput3.Image = My.Resources.DiodeGn
        End If

        If ((InputValue And 8) \ 8) <> 0 Then
            lblInput4.Image = My.Resources.DiodeRed
        Else
            lblInput4.Image = My.Resources.DiodeGn
        End If

        If ((InputValue And 16) \ 16) <> 0 Then
            lblInput5.Image = My.Resources.DiodeRed
        Else
            lblInput5.Image = My.Resources.DiodeGn
        End If

        'Read Counters
        lblCounter1.Text = K8055d.ReadCounter(1).ToString
        ' Counters are read on every poll, so a reset shows on the next tick.
        lblCounter2.Text = K8055d.ReadCounter(2).ToString
    End Sub

    ''' <summary>
    ''' Used by the Clear All button and when the test walk stops; it resets the boxes and images
    ''' before clearing the card.
    ''' </summary>
    Private Sub ClearAllDigitalOutputs()
        If clsInitStart.CardSelected = True Then
            For n As Integer = 1 To 8
                cbOutput(n).Checked = False
                cbOutput(n).Image = My.Resources.DiodeGn
            Next
            K8055d.ClearAllDigital()
        End If
    End Sub
End Class
