<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTemp
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTemp))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.gbTemp1 = New System.Windows.Forms.GroupBox()
        Me.lblTemp1 = New System.Windows.Forms.Label()
        Me.gbAnalogInput = New System.Windows.Forms.GroupBox()
        Me.gbAnalogInput1 = New System.Windows.Forms.GroupBox()
        Me.GTrackBarInput1 = New gTrackBar.gTrackBar()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.gbButtons = New System.Windows.Forms.GroupBox()
        Me.btnReadLogFile = New System.Windows.Forms.Button()
        Me.lbLogFile = New System.Windows.Forms.ListBox()
        Me.gbTimeIntervall = New System.Windows.Forms.GroupBox()
        Me.lblSekunden = New System.Windows.Forms.Label()
        Me.cboTimerIntervalAnalogInputs = New System.Windows.Forms.ComboBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.gbTemp1.SuspendLayout()
        Me.gbAnalogInput.SuspendLayout()
        Me.gbAnalogInput1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.gbButtons.SuspendLayout()
        Me.gbTimeIntervall.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(413, 345)
        Me.TabControl1.TabIndex = 5
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.gbAnalogInput)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(405, 319)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Messung"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'gbTemp1
        '
        Me.gbTemp1.Controls.Add(Me.lblTemp1)
        Me.gbTemp1.Location = New System.Drawing.Point(87, 19)
        Me.gbTemp1.Name = "gbTemp1"
        Me.gbTemp1.Size = New System.Drawing.Size(88, 57)
        Me.gbTemp1.TabIndex = 4
        Me.gbTemp1.TabStop = False
        Me.gbTemp1.Text = "Temperatur"
        '
        'lblTemp1
        '
        Me.lblTemp1.AutoSize = True
        Me.lblTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemp1.Location = New System.Drawing.Point(15, 25)
        Me.lblTemp1.Name = "lblTemp1"
        Me.lblTemp1.Size = New System.Drawing.Size(27, 20)
        Me.lblTemp1.TabIndex = 0
        Me.lblTemp1.Text = "°C"
        '
        'gbAnalogInput
        '
        Me.gbAnalogInput.Controls.Add(Me.gbTemp1)
        Me.gbAnalogInput.Controls.Add(Me.gbTimeIntervall)
        Me.gbAnalogInput.Controls.Add(Me.gbAnalogInput1)
        Me.gbAnalogInput.Location = New System.Drawing.Point(6, 6)
        Me.gbAnalogInput.Name = "gbAnalogInput"
        Me.gbAnalogInput.Size = New System.Drawing.Size(187, 311)
        Me.gbAnalogInput.TabIndex = 2
        Me.gbAnalogInput.TabStop = False
        Me.gbAnalogInput.Text = "Analog"
        '
        'gbAnalogInput1
        '
        Me.gbAnalogInput1.Controls.Add(Me.GTrackBarInput1)
        Me.gbAnalogInput1.Location = New System.Drawing.Point(6, 19)
        Me.gbAnalogInput1.Name = "gbAnalogInput1"
        Me.gbAnalogInput1.Size = New System.Drawing.Size(75, 286)
        Me.gbAnalogInput1.TabIndex = 0
        Me.gbAnalogInput1.TabStop = False
        Me.gbAnalogInput1.Text = "Input 1"
        '
        'GTrackBarInput1
        '
        Me.GTrackBarInput1.AButColorA = System.Drawing.Color.CornflowerBlue
        Me.GTrackBarInput1.AButColorB = System.Drawing.Color.Lavender
        Me.GTrackBarInput1.AButColorBorder = System.Drawing.Color.SteelBlue
        Me.GTrackBarInput1.ArrowColorDown = System.Drawing.Color.GhostWhite
        Me.GTrackBarInput1.ArrowColorHover = System.Drawing.Color.DarkBlue
        Me.GTrackBarInput1.ArrowColorUp = System.Drawing.Color.LightSteelBlue
        Me.GTrackBarInput1.BackColor = System.Drawing.SystemColors.Control
        Me.GTrackBarInput1.BorderColor = System.Drawing.Color.Black
        Me.GTrackBarInput1.BorderShow = False
        Me.GTrackBarInput1.BrushDirection = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GTrackBarInput1.BrushStyle = gTrackBar.gTrackBar.eBrushStyle.Gradient_Ellipse
        Me.GTrackBarInput1.ChangeLarge = 10
        Me.GTrackBarInput1.ChangeSmall = 1
        Me.GTrackBarInput1.ColorDown = System.Drawing.Color.CornflowerBlue
        Me.GTrackBarInput1.ColorDownBorder = System.Drawing.Color.DarkSlateBlue
        Me.GTrackBarInput1.ColorDownHiLt = System.Drawing.Color.AliceBlue
        Me.GTrackBarInput1.ColorHover = System.Drawing.Color.RoyalBlue
        Me.GTrackBarInput1.ColorHoverBorder = System.Drawing.Color.Blue
        Me.GTrackBarInput1.ColorHoverHiLt = System.Drawing.Color.White
        Me.GTrackBarInput1.ColorUp = System.Drawing.Color.MediumBlue
        Me.GTrackBarInput1.ColorUpBorder = System.Drawing.Color.DarkBlue
        Me.GTrackBarInput1.ColorUpHiLt = System.Drawing.Color.AliceBlue
        Me.GTrackBarInput1.FloatValue = True
        Me.GTrackBarInput1.FloatValueFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GTrackBarInput1.FloatValueFontColor = System.Drawing.Color.MediumBlue
        Me.GTrackBarInput1.Label = Nothing
        Me.GTrackBarInput1.LabelAlighnment = System.Drawing.StringAlignment.Near
        Me.GTrackBarInput1.LabelColor = System.Drawing.Color.MediumBlue
        Me.GTrackBarInput1.LabelFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GTrackBarInput1.LabelPadding = New System.Windows.Forms.Padding(3)
        Me.GTrackBarInput1.LabelShow = False
        Me.GTrackBarInput1.Location = New System.Drawing.Point(15, 19)
        Me.GTrackBarInput1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GTrackBarInput1.MaxValue = 255
        Me.GTrackBarInput1.MinValue = 0
        Me.GTrackBarInput1.Name = "GTrackBarInput1"
        Me.GTrackBarInput1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.GTrackBarInput1.ShowFocus = True
        Me.GTrackBarInput1.Size = New System.Drawing.Size(43, 261)
        Me.GTrackBarInput1.SliderCapEnd = System.Drawing.Drawing2D.LineCap.Round
        Me.GTrackBarInput1.SliderCapStart = System.Drawing.Drawing2D.LineCap.Round
        Me.GTrackBarInput1.SliderColorHigh = System.Drawing.Color.DarkGray
        Me.GTrackBarInput1.SliderColorLow = System.Drawing.Color.Red
        Me.GTrackBarInput1.SliderFocalPt = CType(resources.GetObject("GTrackBarInput1.SliderFocalPt"), System.Drawing.PointF)
        Me.GTrackBarInput1.SliderHighlightPt = CType(resources.GetObject("GTrackBarInput1.SliderHighlightPt"), System.Drawing.PointF)
        Me.GTrackBarInput1.SliderShape = gTrackBar.gTrackBar.eShape.Normal
        Me.GTrackBarInput1.SliderSize = New System.Drawing.Size(25, 15)
        Me.GTrackBarInput1.SliderWidth = 5
        Me.GTrackBarInput1.TabIndex = 0
        Me.GTrackBarInput1.TickColor = System.Drawing.Color.DarkGray
        Me.GTrackBarInput1.TickInterval = 10
        Me.GTrackBarInput1.TickType = gTrackBar.gTrackBar.eTickType.Top
        Me.GTrackBarInput1.TickWidth = 5
        Me.GTrackBarInput1.UpDownAutoWidth = True
        Me.GTrackBarInput1.UpDownWidth = 30
        Me.GTrackBarInput1.Value = 0
        Me.GTrackBarInput1.ValueBox = gTrackBar.gTrackBar.eValueBox.Right
        Me.GTrackBarInput1.ValueBoxBackColor = System.Drawing.Color.White
        Me.GTrackBarInput1.ValueBoxBorder = System.Drawing.Color.MediumBlue
        Me.GTrackBarInput1.ValueBoxFont = New System.Drawing.Font("Arial", 8.25!)
        Me.GTrackBarInput1.ValueBoxFontColor = System.Drawing.Color.MediumBlue
        Me.GTrackBarInput1.ValueBoxShape = gTrackBar.gTrackBar.eShape.Rounded
        Me.GTrackBarInput1.ValueBoxSize = New System.Drawing.Size(30, 20)
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.gbButtons)
        Me.TabPage2.Controls.Add(Me.lbLogFile)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(405, 319)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Log File"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'gbButtons
        '
        Me.gbButtons.Controls.Add(Me.btnReadLogFile)
        Me.gbButtons.Location = New System.Drawing.Point(6, 263)
        Me.gbButtons.Name = "gbButtons"
        Me.gbButtons.Size = New System.Drawing.Size(393, 48)
        Me.gbButtons.TabIndex = 5
        Me.gbButtons.TabStop = False
        '
        'btnReadLogFile
        '
        Me.btnReadLogFile.Location = New System.Drawing.Point(6, 17)
        Me.btnReadLogFile.Name = "btnReadLogFile"
        Me.btnReadLogFile.Size = New System.Drawing.Size(90, 22)
        Me.btnReadLogFile.TabIndex = 0
        Me.btnReadLogFile.Text = "LogFile laden"
        Me.btnReadLogFile.UseVisualStyleBackColor = True
        '
        'lbLogFile
        '
        Me.lbLogFile.FormattingEnabled = True
        Me.lbLogFile.Location = New System.Drawing.Point(6, 6)
        Me.lbLogFile.Name = "lbLogFile"
        Me.lbLogFile.Size = New System.Drawing.Size(393, 251)
        Me.lbLogFile.TabIndex = 4
        '
        'gbTimeIntervall
        '
        Me.gbTimeIntervall.Controls.Add(Me.lblSekunden)
        Me.gbTimeIntervall.Controls.Add(Me.cboTimerIntervalAnalogInputs)
        Me.gbTimeIntervall.Location = New System.Drawing.Point(87, 256)
        Me.gbTimeIntervall.Name = "gbTimeIntervall"
        Me.gbTimeIntervall.Size = New System.Drawing.Size(88, 49)
        Me.gbTimeIntervall.TabIndex = 4
        Me.gbTimeIntervall.TabStop = False
        Me.gbTimeIntervall.Text = "Messinterval"
        '
        'lblSekunden
        '
        Me.lblSekunden.AutoSize = True
        Me.lblSekunden.Location = New System.Drawing.Point(70, 22)
        Me.lblSekunden.Name = "lblSekunden"
        Me.lblSekunden.Size = New System.Drawing.Size(12, 13)
        Me.lblSekunden.TabIndex = 1
        Me.lblSekunden.Text = "s"
        '
        'cboTimerIntervalAnalogInputs
        '
        Me.cboTimerIntervalAnalogInputs.FormattingEnabled = True
        Me.cboTimerIntervalAnalogInputs.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "20", "30", "40", "50", "60", ""})
        Me.cboTimerIntervalAnalogInputs.Location = New System.Drawing.Point(6, 19)
        Me.cboTimerIntervalAnalogInputs.Name = "cboTimerIntervalAnalogInputs"
        Me.cboTimerIntervalAnalogInputs.Size = New System.Drawing.Size(58, 21)
        Me.cboTimerIntervalAnalogInputs.TabIndex = 0
        '
        'frmTemp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(439, 371)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTemp"
        Me.Text = "Temperaturmessung"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.gbTemp1.ResumeLayout(False)
        Me.gbTemp1.PerformLayout()
        Me.gbAnalogInput.ResumeLayout(False)
        Me.gbAnalogInput1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.gbButtons.ResumeLayout(False)
        Me.gbTimeIntervall.ResumeLayout(False)
        Me.gbTimeIntervall.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents gbAnalogInput As System.Windows.Forms.GroupBox
    Friend WithEvents gbAnalogInput1 As System.Windows.Forms.GroupBox
    Friend WithEvents GTrackBarInput1 As gTrackBar.gTrackBar
    Friend WithEvents gbButtons As System.Windows.Forms.GroupBox
    Friend WithEvents btnReadLogFile As System.Windows.Forms.Button
    Friend WithEvents lbLogFile As System.Windows.Forms.ListBox
    Friend WithEvents gbTemp1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblTemp1 As System.Windows.Forms.Label
    Friend WithEvents gbTimeIntervall As System.Windows.Forms.GroupBox
    Friend WithEvents lblSekunden As System.Windows.Forms.Label
    Friend WithEvents cboTimerIntervalAnalogInputs As System.Windows.Forms.ComboBox
End Class
