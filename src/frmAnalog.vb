''' <summary>
''' Polls two analog inputs and drives two analog outputs. While CardSelected is true at load, a
''' timer copies the two values from ReadAllAnalog onto the input trackbars. Each output trackbar
''' sends its value to OutputAnalogChannel, and the buttons call SetAllAnalog or ClearAllAnalog and
''' then move both output trackbars to 255 or 0.
''' </summary>
Public Class frmAnalog

    Private Sub frmAnalog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        fAnalog.MdiParent = MDIForm

        ' The No cursor marks the input trackbars as display only, since the timer sets their
        ' values.
        GTrackBarInput1.Cursor = Cursors.No
        GTrackBarInput2.Cursor = Cursors.No

        If CardSelected Then
            Timer1.Enabled = True
        Else
            Timer1.Enabled = False
        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim Data1, Data2 As Integer

        If CardSelected Then
            ' Timer1Interval is read again on every tick, so a change takes effect from the next
            ' tick.
            Timer1.Interval = Timer1Interval
            ' The timer stays off during the read and restarts only after both trackbars are
            ' updated.
            Timer1.Enabled = False
            ReadAllAnalog(Data1, Data2)
            GTrackBarInput1.Value = Data1
            GTrackBarInput2.Value = Data2
            Timer1.Enabled = True
        End If

    End Sub

    Private Sub GTrackBarOutput1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTrackBarOutput1.ValueChanged

        ' Channels are numbered from 1, and the trackbar value is passed unscaled.
        OutputAnalogChannel(1, GTrackBarOutput1.Value)

    End Sub

    Private Sub GTrackBarOutput2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTrackBarOutput2.ValueChanged

        OutputAnalogChannel(2, GTrackBarOutput2.Value)

    End Sub

    Private Sub btnSetAllAnalog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetAllAnalog.Click

        SetAllAnalog()
        GTrackBarOutput1.Value = 255
        GTrackBarOutput2.Value = 255

    End Sub

    Private Sub btnClearAllAnalog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearAllAnalog.Click

        ClearAllAnalog()
        GTrackBarOutput1.Value = 0
        GTrackBarOutput2.Value = 0

    End Sub

End Class
