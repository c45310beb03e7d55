<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAnalog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAnalog))
        Me.gbAnalogInput = New System.Windows.Forms.GroupBox()
        Me.gbAnalogInput2 = New System.Windows.Forms.GroupBox()
        Me.GTrackBarInput2 = New gTrackBar.gTrackBar()
        Me.gbAnalogInput1 = New System.Windows.Forms.GroupBox()
        Me.GTrackBarInput1 = New gTrackBar.gTrackBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.gbAnalogOutputs = New System.Windows.Forms.GroupBox()
        Me.gbButtons = New System.Windows.Forms.GroupBox()
        Me.btnClearAllAnalog = New System.Windows.Forms.Button()
        Me.btnSetAllAnalog = New System.Windows.Forms.Button()
        Me.gbAnalogOutput2 = New System.Windows.Forms.GroupBox()
        Me.GTrackBarOutput2 = New gTrackBar.gTrackBar()
        Me.gbAnalogOutput1 = New System.Windows.Forms.GroupBox()
        Me.GTrackBarOutput1 = New gTrackBar.gTrackBar()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.gbAnalogInput.SuspendLayout()
        Me.gbAnalogInput2.SuspendLayout()
        Me.gbAnalogInput1.SuspendLayout()
        Me.gbAnalogOutputs.SuspendLayout()
        Me.gbButtons.SuspendLayout()
        Me.gbAnalogOutput2.SuspendLayout()
        Me.gbAnalogOutput1.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbAnalogInput
        '
        Me.gbAnalogInput.Controls.Add(Me.gbAnalogInput2)
        Me.gbAnalogInput.Controls.Add(Me.gbAnalogInput1)
        Me.gbAnalogInput.Location = New System.Drawing.Point(12, 12)
        Me.gbAnalogInput.Name = "gbAnalogInput"
        Me.gbAnalogInput.Size = New System.Drawing.Size(172, 311)
        Me.gbAnalogInput.TabIndex = 0
        Me.gbAnalogInput.TabStop = False
        Me.gbAnalogInput.Text = "Analog Inputs"
        Me.ToolTip1.SetToolTip(Me.gbAnalogInput, "Analog Inputs 0-5 Volt")
        '
        'gbAnalogInput2
        '
        Me.gbAnalogInput2.Controls.Add(Me.GTrackBarInput2)
        Me.gbAnalogInput2.Location = New System.Drawing.Point(87, 19)
        Me.gbAnalogInput2.Name = "gbAnalogInput2"
        Me.gbAnalogInput2.Size = New System.Drawing.Size(75, 286)
        Me.gbAnalogInput2.TabIndex = 1
        Me.gbAnalogInput2.TabStop = False
        Me.gbAnalogInput2.Text = "Input 2"
        '
        'GTrackBarInput2
        '
        Me.GTrackBarInput2.AButColorA = System.Drawing.Color.CornflowerBlue
        Me.GTrackBarInput2.AButColorB = System.Drawing.Color.Lavender
        Me.GTrackBarInput2.AButColorBorder = System.Drawing.Color.SteelBlue
        Me.GTrackBarInput2.ArrowColorDown = System.Drawing.Color.GhostWhite
        Me.GTrackBarInput2.ArrowColorHover = System.Drawing.Color.DarkBlue
        Me.GTrackBarInput2.ArrowColorUp = System.Drawing.Color.LightSteelBlue
        Me.GTrackBarInput2.BackColor = System.Drawing.SystemColors.Control
        Me.GTrackBarInput2.BorderColor = System.Drawing.Color.Black
        Me.GTrackBarInput2.BorderShow = False
        Me.GTrackBarInput2.BrushDirection = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GTrackBarInput2.BrushStyle = gTrackBar.gTrackBar.eBrushStyle.Texture
        Me.GTrackBarInput2.ChangeLarge = 10
        Me.GTrackBarInput2.ChangeSmall = 1
        Me.GTrackBarInput2.ColorDown = System.Drawing.Color.CornflowerBlue
        Me.GTrackBarInput2.ColorDownBorder = System.Drawing.Color.DarkSlateBlue
        Me.GTrackBarInput2.ColorDownHiLt = System.Drawing.Color.AliceBlue
        Me.GTrackBarInput2.ColorHover = System.Drawing.Color.RoyalBlue
        Me.GTrackBarInput2.ColorHoverBorder = System.Drawing.Color.Blue
        Me.GTrackBarInput2.ColorHoverHiLt = System.Drawing.Color.White
        Me.GTrackBarInput2.ColorUp = System.Drawing.Color.MediumBlue
        Me.GTrackBarInput2.ColorUpBorder = System.Drawing.Color.DarkBlue
        Me.GTrackBarInput2.ColorUpHiLt = System.Drawing.Color.AliceBlue
        Me.GTrackBarInput2.FloatValue = True
        Me.GTrackBarInput2.FloatValueFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GTrackBarInput2.FloatValueFontColor = System.Drawing.Color.MediumBlue
        Me.GTrackBarInput2.Label = Nothing
        Me.GTrackBarInput2.LabelAlighnment = System.Drawing.StringAlignment.Near
        Me.GTrackBarInput2.LabelColor = System.Drawing.Color.MediumBlue
        Me.GTrackBarInput2.LabelFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GTrackBarInput2.LabelPadding = New System.Windows.Forms.Padding(3)
        Me.GTrackBarInput2.LabelShow = False
        Me.GTrackBarInput2.Location = New System.Drawing.Point(16, 19)
        Me.GTrackBarInput2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GTrackBarInput2.MaxValue = 255
        Me.GTrackBarInput2.MinValue = 0
        Me.GTrackBarInput2.Name = "GTrackBarInput2"
        Me.GTrackBarInput2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.GTrackBarInput2.ShowFocus = True
        Me.GTrackBarInput2.Size = New System.Drawing.Size(43, 261)
        Me.GTrackBarInput2.SliderCapEnd = System.Drawing.Drawing2D.LineCap.Round
        Me.GTrackBarInput2.SliderCapStart = System.Drawing.Drawing2D.LineCap.Round
        Me.GTrackBarInput2.SliderColorHigh = System.Drawing.Color.DarkGray
        Me.GTrackBarInput2.SliderColorLow = System.Drawing.Color.Red
        Me.GTrackBarInput2.SliderFocalPt = CType(resources.GetObject("GTrackBarInput2.SliderFocalPt"), System.Drawing.PointF)
        Me.GTrackBarInput2.SliderHighlightPt = CType(resources.GetObject("GTrackBarInput2.SliderHighlightPt"), System.Drawing.PointF)
        Me.GTrackBarInput2.SliderShape = gTrackBar.gTrackBar.eShape.Ellipse
        Me.GTrackBarInput2.SliderSize = New System.Drawing.Size(25, 15)
        Me.GTrackBarInput2.SliderWidth = 5
        Me.GTrackBarInput2.TabIndex = 1
        Me.GTrackBarInput2.TickColor = System.Drawing.Color.DarkGray
        Me.GTrackBarInput2.TickInterval = 10
        Me.GTrackBarInput2.TickType = gTrackBar.gTrackBar.eTickType.TickBoth
        Me.GTrackBarInput2.TickWidth = 5
        Me.GTrackBarInput2.UpDownAutoWidth = True
        Me.GTrackBarInput2.UpDownWidth = 30
        Me.GTrackBarInput2.Value = 0
        Me.GTrackBarInput2.ValueBox = gTrackBar.gTrackBar.eValueBox.Right
        Me.GTrackBarInput2.ValueBoxBackColor = System.Drawing.Color.White
        Me.GTrackBarInput2.ValueBoxBorder = System.Drawing.Color.MediumBlue
        Me.GTrackBarInput2.ValueBoxFont = New System.Drawing.Font("Arial", 8.25!)
        Me.GTrackBarInput2.ValueBoxFontColor = System.Drawing.Color.MediumBlue
        Me.GTrackBarInput2.ValueBoxShape = gTrackBar.gTrackBar.eShape.RectangleRounded
        Me.GTrackBarInput2.ValueBoxSize = New System.Drawing.Size(30, 20)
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
        Me.GTrackBarInput1.BrushStyle = gTrackBar.gTrackBar.eBrushStyle.Texture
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
        Me.GTrackBarInput1.SliderShape = gTrackBar.gTrackBar.eShape.Ellipse
        Me.GTrackBarInput1.SliderSize = New System.Drawing.Size(25, 15)
        Me.GTrackBarInput1.SliderWidth = 5
        Me.GTrackBarInput1.TabIndex = 0
        Me.GTrackBarInput1.TickColor = System.Drawing.Color.DarkGray
        Me.GTrackBarInput1.TickInterval = 10
        Me.GTrackBarInput1.TickType = gTrackBar.gTrackBar.eTickType.TickBoth
        Me.GTrackBarInput1.TickWidth = 5
        Me.GTrackBarInput1.UpDownAutoWidth = True
        Me.GTrackBarInput1.UpDownWidth = 30
        Me.GTrackBarInput1.Value = 0
        Me.GTrackBarInput1.ValueBox = gTrackBar.gTrackBar.eValueBox.Right
        Me.GTrackBarInput1.ValueBoxBackColor = System.Drawing.Color.White
        Me.GTrackBarInput1.ValueBoxBorder = System.Drawing.Color.MediumBlue
        Me.GTrackBarInput1.ValueBoxFont = New System.Drawing.Font("Arial", 8.25!)
        Me.GTrackBarInput1.ValueBoxFontColor = System.Drawing.Color.MediumBlue
        Me.GTrackBarInput1.ValueBoxShape = gTrackBar.gTrackBar.eShape.RectangleRounded
        Me.GTrackBarInput1.ValueBoxSize = New System.Drawing.Size(30, 20)
        '
        'Timer1
        '
        '
        'gbAnalogOutputs
        '
        Me.gbAnalogOutputs.Controls.Add(Me.gbButtons)
        Me.gbAnalogOutputs.Controls.Add(Me.gbAnalogOutput2)
        Me.gbAnalogOutputs.Controls.Add(Me.gbAnalogOutput1)
        Me.gbAnalogOutputs.Location = New System.Drawing.Point(190, 12)
        Me.gbAnalogOutputs.Name = "gbAnalogOutputs"
        Me.gbAnalogOutputs.Size = New System.Drawing.Size(291, 311)
        Me.gbAnalogOutputs.TabIndex = 1
        Me.gbAnalogOutputs.TabStop = False
        Me.gbAnalogOutputs.Text = "Analoge Outputs"
        Me.ToolTip1.SetToolTip(Me.gbAnalogOutputs, "Analoge Outputs 0-5 Volt")
        '
        'gbButtons
        '
        Me.gbButtons.Controls.Add(Me.btnClearAllAnalog)
        Me.gbButtons.Controls.Add(Me.btnSetAllAnalog)
        Me.gbButtons.Location = New System.Drawing.Point(168, 238)
        Me.gbButtons.Name = "gbButtons"
        Me.gbButtons.Size = New System.Drawing.Size(117, 67)
        Me.gbButtons.TabIndex = 3
        Me.gbButtons.TabStop = False
        '
        'btnClearAllAnalog
        '
        Me.btnClearAllAnalog.Location = New System.Drawing.Point(11, 38)
        Me.btnClearAllAnalog.Name = "btnClearAllAnalog"
        Me.btnClearAllAnalog.Size = New System.Drawing.Size(94, 22)
        Me.btnClearAllAnalog.TabIndex = 1
        Me.btnClearAllAnalog.Text = "Clear All Analog"
        Me.btnClearAllAnalog.UseVisualStyleBackColor = True
        '
        'btnSetAllAnalog
        '
        Me.btnSetAllAnalog.Location = New System.Drawing.Point(11, 10)
        Me.btnSetAllAnalog.Name = "btnSetAllAnalog"
        Me.btnSetAllAnalog.Size = New System.Drawing.Size(94, 22)
        Me.btnSetAllAnalog.TabIndex = 0
        Me.btnSetAllAnalog.Text = "Set All Analog"
        Me.btnSetAllAnalog.UseVisualStyleBackColor = True
        '
        'gbAnalogOutput2
        '
        Me.gbAnalogOutput2.Controls.Add(Me.GTrackBarOutput2)
        Me.gbAnalogOutput2.Location = New System.Drawing.Point(87, 19)
        Me.gbAnalogOutput2.Name = "gbAnalogOutput2"
        Me.gbAnalogOutput2.Size = New System.Drawing.Size(75, 286)
        Me.gbAnalogOutput2.TabIndex = 2
        Me.gbAnalogOutput2.TabStop = False
        Me.gbAnalogOutput2.Text = "Output 2"
        '
        'GTrackBarOutput2
        '
        Me.GTrackBarOutput2.AButColorA = System.Drawing.Color.CornflowerBlue
        Me.GTrackBarOutput2.AButColorB = System.Drawing.Color.Lavender
        Me.GTrackBarOutput2.AButColorBorder = System.Drawing.Color.SteelBlue
        Me.GTrackBarOutput2.ArrowColorDown = System.Drawing.Color.GhostWhite
        Me.GTrackBarOutput2.ArrowColorHover = System.Drawing.Color.DarkBlue
        Me.GTrackBarOutput2.ArrowColorUp = System.Drawing.Color.LightSteelBlue
        Me.GTrackBarOutput2.BackColor = System.Drawing.SystemColors.Control
        Me.GTrackBarOutput2.BorderColor = System.Drawing.Color.Black
        Me.GTrackBarOutput2.BorderShow = False
        Me.GTrackBarOutput2.BrushDirection = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GTrackBarOutput2.BrushStyle = gTrackBar.gTrackBar.eBrushStyle.Texture
        Me.GTrackBarOutput2.ChangeLarge = 10
        Me.GTrackBarOutput2.ChangeSmall = 1
        Me.GTrackBarOutput2.ColorDown = System.Drawing.Color.CornflowerBlue
        Me.GTrackBarOutput2.ColorDownBorder = System.Drawing.Color.DarkSlateBlue
        Me.GTrackBarOutput2.ColorDownHiLt = System.Drawing.Color.AliceBlue
        Me.GTrackBarOutput2.ColorHover = System.Drawing.Color.RoyalBlue
        Me.GTrackBarOutput2.ColorHoverBorder = System.Drawing.Color.Blue
        Me.GTrackBarOutput2.ColorHoverHiLt = System.Drawing.Color.White
        Me.GTrackBarOutput2.ColorUp = System.Drawing.Color.MediumBlue
        Me.GTrackBarOutput2.ColorUpBorder = System.Drawing.Color.DarkBlue
        Me.GTrackBarOutput2.ColorUpHiLt = System.Drawing.Color.AliceBlue
        Me.GTrackBarOutput2.FloatValue = True
        Me.GTrackBarOutput2.FloatValueFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GTrackBarOutput2.FloatValueFontColor = System.Drawing.Color.MediumBlue
        Me.GTrackBarOutput2.Label = Nothing
        Me.GTrackBarOutput2.LabelAlighnment = System.Drawing.StringAlignment.Near
        Me.GTrackBarOutput2.LabelColor = System.Drawing.Color.MediumBlue
        Me.GTrackBarOutput2.LabelFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GTrackBarOutput2.LabelPadding = New System.Windows.Forms.Padding(3)
        Me.GTrackBarOutput2.LabelShow = False
        Me.GTrackBarOutput2.Location = New System.Drawing.Point(15, 19)
        Me.GTrackBarOutput2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GTrackBarOutput2.MaxValue = 255
        Me.GTrackBarOutput2.MinValue = 0
        Me.GTrackBarOutput2.Name = "GTrackBarOutput2"
        Me.GTrackBarOutput2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.GTrackBarOutput2.ShowFocus = True
        Me.GTrackBarOutput2.Size = New System.Drawing.Size(43, 261)
        Me.GTrackBarOutput2.SliderCapEnd = System.Drawing.Drawing2D.LineCap.Round
        Me.GTrackBarOutput2.SliderCapStart = System.Drawing.Drawing2D.LineCap.Round
        Me.GTrackBarOutput2.SliderColorHigh = System.Drawing.Color.DarkGray
        Me.GTrackBarOutput2.SliderColorLow = System.Drawing.Color.Red
        Me.GTrackBarOutput2.SliderFocalPt = CType(resources.GetObject("GTrackBarOutput2.SliderFocalPt"), System.Drawing.PointF)
        Me.GTrackBarOutput2.SliderHighlightPt = CType(resources.GetObject("GTrackBarOutput2.SliderHighlightPt"), System.Drawing.PointF)
        Me.GTrackBarOutput2.SliderShape = gTrackBar.gTrackBar.eShape.Ellipse
        Me.GTrackBarOutput2.SliderSize = New System.Drawing.Size(25, 15)
        Me.GTrackBarOutput2.SliderWidth = 5
        Me.GTrackBarOutput2.TabIndex = 0
        Me.GTrackBarOutput2.TickColor = System.Drawing.Color.DarkGray
        Me.GTrackBarOutput2.TickInterval = 10
        Me.GTrackBarOutput2.TickType = gTrackBar.gTrackBar.eTickType.TickBoth
        Me.GTrackBarOutput2.TickWidth = 5
        Me.GTrackBarOutput2.UpDownAutoWidth = True
        Me.GTrackBarOutput2.UpDownWidth = 30
        Me.GTrackBarOutput2.Value = 0
        Me.GTrackBarOutput2.ValueBox = gTrackBar.gTrackBar.eValueBox.Right
        Me.GTrackBarOutput2.ValueBoxBackColor = System.Drawing.Color.White
        Me.GTrackBarOutput2.ValueBoxBorder = System.Drawing.Color.MediumBlue
        Me.GTrackBarOutput2.ValueBoxFont = New System.Drawing.Font("Arial", 8.25!)
        Me.GTrackBarOutput2.ValueBoxFontColor = System.Drawing.Color.MediumBlue
        Me.GTrackBarOutput2.ValueBoxShape = gTrackBar.gTrackBar.eShape.RectangleRounded
        Me.GTrackBarOutput2.ValueBoxSize = New System.Drawing.Size(30, 20)
        '
        'gbAnalogOutput1
        '
        Me.gbAnalogOutput1.Controls.Add(Me.GTrackBarOutput1)
        Me.gbAnalogOutput1.Location = New System.Drawing.Point(6, 19)
        Me.gbAnalogOutput1.Name = "gbAnalogOutput1"
        Me.gbAnalogOutput1.Size = New System.Drawing.Size(75, 286)
        Me.gbAnalogOutput1.TabIndex = 1
        Me.gbAnalogOutput1.TabStop = False
        Me.gbAnalogOutput1.Text = "Output 1"
        '
        'GTrackBarOutput1
        '
        Me.GTrackBarOutput1.AButColorA = System.Drawing.Color.CornflowerBlue
        Me.GTrackBarOutput1.AButColorB = System.Drawing.Color.Lavender
        Me.GTrackBarOutput1.AButColorBorder = System.Drawing.Color.SteelBlue
        Me.GTrackBarOutput1.ArrowColorDown = System.Drawing.Color.GhostWhite
        Me.GTrackBarOutput1.ArrowColorHover = System.Drawing.Color.DarkBlue
        Me.GTrackBarOutput1.ArrowColorUp = System.Drawing.Color.LightSteelBlue
        Me.GTrackBarOutput1.BackColor = System.Drawing.SystemColors.Control
        Me.GTrackBarOutput1.BorderColor = System.Drawing.Color.Black
        Me.GTrackBarOutput1.BorderShow = False
        Me.GTrackBarOutput1.BrushDirection = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.GTrackBarOutput1.BrushStyle = gTrackBar.gTrackBar.eBrushStyle.Texture
        Me.GTrackBarOutput1.ChangeLarge = 10
        Me.GTrackBarOutput1.ChangeSmall = 1
        Me.GTrackBarOutput1.ColorDown = System.Drawing.Color.CornflowerBlue
        Me.GTrackBarOutput1.ColorDownBorder = System.Drawing.Color.DarkSlateBlue
        Me.GTrackBarOutput1.ColorDownHiLt = System.Drawing.Color.AliceBlue
        Me.GTrackBarOutput1.ColorHover = System.Drawing.Color.RoyalBlue
        Me.GTrackBarOutput1.ColorHoverBorder = System.Drawing.Color.Blue
        Me.GTrackBarOutput1.ColorHoverHiLt = System.Drawing.Color.White
        Me.GTrackBarOutput1.ColorUp = System.Drawing.Color.MediumBlue
        Me.GTrackBarOutput1.ColorUpBorder = System.Drawing.Color.DarkBlue
        Me.GTrackBarOutput1.ColorUpHiLt = System.Drawing.Color.AliceBlue
        Me.GTrackBarOutput1.FloatValue = True
        Me.GTrackBarOutput1.FloatValueFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.GTrackBarOutput1.FloatValueFontColor = System.Drawing.Color.MediumBlue
        Me.GTrackBarOutput1.Label = Nothing
        Me.GTrackBarOutput1.LabelAlighnment = System.Drawing.StringAlignment.Near
        Me.GTrackBarOutput1.LabelColor = System.Drawing.Color.MediumBlue
        Me.GTrackBarOutput1.LabelFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GTrackBarOutput1.LabelPadding = New System.Windows.Forms.Padding(3)
        Me.GTrackBarOutput1.LabelShow = False
        Me.GTrackBarOutput1.Location = New System.Drawing.Point(16, 18)
        Me.GTrackBarOutput1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.GTrackBarOutput1.MaxValue = 255
        Me.GTrackBarOutput1.MinValue = 0
        Me.GTrackBarOutput1.Name = "GTrackBarOutput1"
        Me.GTrackBarOutput1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.GTrackBarOutput1.ShowFocus = True
        Me.GTrackBarOutput1.Size = New System.Drawing.Size(43, 261)
        Me.GTrackBarOutput1.SliderCapEnd = System.Drawing.Drawing2D.LineCap.Round
        Me.GTrackBarOutput1.SliderCapStart = System.Drawing.Drawing2D.LineCap.Round
        Me.GTrackBarOutput1.SliderColorHigh = System.Drawing.Color.DarkGray
        Me.GTrackBarOutput1.SliderColorLow = System.Drawing.Color.Red
        Me.GTrackBarOutput1.SliderFocalPt = CType(resources.GetObject("GTrackBarOutput1.SliderFocalPt"), System.Drawing.PointF)
        Me.GTrackBarOutput1.SliderHighlightPt = CType(resources.GetObject("GTrackBarOutput1.SliderHighlightPt"), System.Drawing.PointF)
        Me.GTrackBarOutput1.SliderShape = gTrackBar.gTrackBar.eShape.Ellipse
        Me.GTrackBarOutput1.SliderSize = New System.Drawing.Size(25, 15)
        Me.GTrackBarOutput1.SliderWidth = 5
        Me.GTrackBarOutput1.TabIndex = 0
        Me.GTrackBarOutput1.TickColor = System.Drawing.Color.DarkGray
        Me.GTrackBarOutput1.TickInterval = 10
        Me.GTrackBarOutput1.TickType = gTrackBar.gTrackBar.eTickType.TickBoth
        Me.GTrackBarOutput1.TickWidth = 5
        Me.GTrackBarOutput1.UpDownAutoWidth = True
        Me.GTrackBarOutput1.UpDownWidth = 30
        Me.GTrackBarOutput1.Value = 0
        Me.GTrackBarOutput1.ValueBox = gTrackBar.gTrackBar.eValueBox.Right
        Me.GTrackBarOutput1.ValueBoxBackColor = System.Drawing.Color.White
        Me.GTrackBarOutput1.ValueBoxBorder = System.Drawing.Color.MediumBlue
        Me.GTrackBarOutput1.ValueBoxFont = New System.Drawing.Font("Arial", 8.25!)
        Me.GTrackBarOutput1.ValueBoxFontColor = System.Drawing.Color.MediumBlue
        Me.GTrackBarOutput1.ValueBoxShape = gTrackBar.gTrackBar.eShape.RectangleRounded
        Me.GTrackBarOutput1.ValueBoxSize = New System.Drawing.Size(30, 20)
        '
        'frmAnalog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(495, 330)
        Me.Controls.Add(Me.gbAnalogOutputs)
        Me.Controls.Add(Me.gbAnalogInput)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAnalog"
        Me.Text = "Analoge Signale"
        Me.gbAnalogInput.ResumeLayout(False)
        Me.gbAnalogInput2.ResumeLayout(False)
        Me.gbAnalogInput1.ResumeLayout(False)
        Me.gbAnalogOutputs.ResumeLayout(False)
        Me.gbButtons.ResumeLayout(False)
        Me.gbAnalogOutput2.ResumeLayout(False)
        Me.gbAnalogOutput1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbAnalogInput As System.Windows.Forms.GroupBox
    Friend WithEvents gbAnalogInput2 As System.Windows.Forms.GroupBox
    Friend WithEvents gbAnalogInput1 As System.Windows.Forms.GroupBox
    Friend WithEvents GTrackBarInput1 As gTrackBar.gTrackBar
    Friend WithEvents GTrackBarInput2 As gTrackBar.gTrackBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents gbAnalogOutputs As System.Windows.Forms.GroupBox
    Friend WithEvents gbAnalogOutput2 As System.Windows.Forms.GroupBox
    Friend WithEvents GTrackBarOutput2 As gTrackBar.gTrackBar
    Friend WithEvents gbAnalogOutput1 As System.Windows.Forms.GroupBox
    Friend WithEvents GTrackBarOutput1 As gTrackBar.gTrackBar
    Friend WithEvents gbButtons As System.Windows.Forms.GroupBox
    Friend WithEvents btnSetAllAnalog As System.Windows.Forms.Button
    Friend WithEvents btnClearAllAnalog As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
