<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDigital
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDigital))
        Me.gbInputs = New System.Windows.Forms.GroupBox
        Me.gbInput2 = New System.Windows.Forms.GroupBox
        Me.lblInput2 = New System.Windows.Forms.Label
        Me.btnReset2 = New System.Windows.Forms.Button
        Me.lblCounter2 = New System.Windows.Forms.Label
        Me.gbInput3to5 = New System.Windows.Forms.GroupBox
        Me.lblInput5 = New System.Windows.Forms.Label
        Me.lblInput4 = New System.Windows.Forms.Label
        Me.lblInput3 = New System.Windows.Forms.Label
        Me.gbInput1 = New System.Windows.Forms.GroupBox
        Me.lblInput1 = New System.Windows.Forms.Label
        Me.btnReset1 = New System.Windows.Forms.Button
        Me.lblCounter1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.gbOutputs = New System.Windows.Forms.GroupBox
        Me.gbOutputButtons = New System.Windows.Forms.GroupBox
        Me.cbOutputTest = New System.Windows.Forms.CheckBox
        Me.btnClearAllDigitalOutputs = New System.Windows.Forms.Button
        Me.btnSetAllDigitalOutputs = New System.Windows.Forms.Button
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.gbInputs.SuspendLayout()
        Me.gbInput2.SuspendLayout()
        Me.gbInput3to5.SuspendLayout()
        Me.gbInput1.SuspendLayout()
        Me.gbOutputs.SuspendLayout()
        Me.gbOutputButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbInputs
        '
        Me.gbInputs.Controls.Add(Me.gbInput2)
        Me.gbInputs.Controls.Add(Me.gbInput3to5)
        Me.gbInputs.Controls.Add(Me.gbInput1)
        Me.gbInputs.Location = New System.Drawing.Point(12, 12)
        Me.gbInputs.Name = "gbInputs"
        Me.gbInputs.Size = New System.Drawing.Size(230, 208)
        Me.gbInputs.TabIndex = 0
        Me.gbInputs.TabStop = False
        Me.gbInputs.Text = "Digitale Inputs"
        '
        'gbInput2
        '
        Me.gbInput2.Controls.Add(Me.lblInput2)
        Me.gbInput2.Controls.Add(Me.btnReset2)
        Me.gbInput2.Controls.Add(Me.lblCounter2)
        Me.gbInput2.Location = New System.Drawing.Point(19, 79)
        Me.gbInput2.Name = "gbInput2"
        Me.gbInput2.Size = New System.Drawing.Size(201, 50)
        Me.gbInput2.TabIndex = 3
        Me.gbInput2.TabStop = False
        Me.gbInput2.Text = "Input"
        Me.ToolTip1.SetToolTip(Me.gbInput2, "Digitaler Eingang 2 mit Zähler")
        '
        'lblInput2
        '
        Me.lblInput2.Image = My.Resources.Resources.DiodeGn
        Me.lblInput2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblInput2.Location = New System.Drawing.Point(10, 21)
        Me.lblInput2.Name = "lblInput2"
        Me.lblInput2.Size = New System.Drawing.Size(38, 17)
        Me.lblInput2.TabIndex = 4
        Me.lblInput2.Text = "2"
        Me.lblInput2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnReset2
        '
        Me.btnReset2.Location = New System.Drawing.Point(106, 16)
        Me.btnReset2.Name = "btnReset2"
        Me.btnReset2.Size = New System.Drawing.Size(85, 22)
        Me.btnReset2.TabIndex = 2
        Me.btnReset2.Text = "Reset Counter"
        Me.btnReset2.UseVisualStyleBackColor = True
        '
        'lblCounter2
        '
        Me.lblCounter2.AutoSize = True
        Me.lblCounter2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblCounter2.Location = New System.Drawing.Point(56, 21)
        Me.lblCounter2.Name = "lblCounter2"
        Me.lblCounter2.Size = New System.Drawing.Size(44, 13)
        Me.lblCounter2.TabIndex = 1
        Me.lblCounter2.Text = "Counter"
        '
        'gbInput3to5
        '
        Me.gbInput3to5.Controls.Add(Me.lblInput5)
        Me.gbInput3to5.Controls.Add(Me.lblInput4)
        Me.gbInput3to5.Controls.Add(Me.lblInput3)
        Me.gbInput3to5.Location = New System.Drawing.Point(19, 143)
        Me.gbInput3to5.Name = "gbInput3to5"
        Me.gbInput3to5.Size = New System.Drawing.Size(201, 51)
        Me.gbInput3to5.TabIndex = 2
        Me.gbInput3to5.TabStop = False
        Me.gbInput3to5.Text = "Input"
        Me.ToolTip1.SetToolTip(Me.gbInput3to5, "Digitaler Eingang 3 bis 5")
        '
        'lblInput5
        '
        Me.lblInput5.Image = My.Resources.Resources.DiodeGn
        Me.lblInput5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblInput5.Location = New System.Drawing.Point(153, 16)
        Me.lblInput5.Name = "lblInput5"
        Me.lblInput5.Size = New System.Drawing.Size(38, 17)
        Me.lblInput5.TabIndex = 7
        Me.lblInput5.Text = "5"
        Me.lblInput5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInput4
        '
        Me.lblInput4.Image = My.Resources.Resources.DiodeGn
        Me.lblInput4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblInput4.Location = New System.Drawing.Point(81, 16)
        Me.lblInput4.Name = "lblInput4"
        Me.lblInput4.Size = New System.Drawing.Size(38, 17)
        Me.lblInput4.TabIndex = 6
        Me.lblInput4.Text = "4"
        Me.lblInput4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInput3
        '
        Me.lblInput3.Image = My.Resources.Resources.DiodeGn
        Me.lblInput3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblInput3.Location = New System.Drawing.Point(10, 16)
        Me.lblInput3.Name = "lblInput3"
        Me.lblInput3.Size = New System.Drawing.Size(38, 17)
        Me.lblInput3.TabIndex = 5
        Me.lblInput3.Text = "3"
        Me.lblInput3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'gbInput1
        '
        Me.gbInput1.Controls.Add(Me.lblInput1)
        Me.gbInput1.Controls.Add(Me.btnReset1)
        Me.gbInput1.Controls.Add(Me.lblCounter1)
        Me.gbInput1.Location = New System.Drawing.Point(19, 20)
        Me.gbInput1.Name = "gbInput1"
        Me.gbInput1.Size = New System.Drawing.Size(201, 45)
        Me.gbInput1.TabIndex = 0
        Me.gbInput1.TabStop = False
        Me.gbInput1.Text = "Input"
        Me.ToolTip1.SetToolTip(Me.gbInput1, "Digitaler Eingang 1 mit Zähler")
        '
        'lblInput1
        '
        Me.lblInput1.Image = My.Resources.Resources.DiodeGn
        Me.lblInput1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblInput1.Location = New System.Drawing.Point(9, 19)
        Me.lblInput1.Name = "lblInput1"
        Me.lblInput1.Size = New System.Drawing.Size(38, 17)
        Me.lblInput1.TabIndex = 3
        Me.lblInput1.Text = "1"
        Me.lblInput1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnReset1
        '
        Me.btnReset1.Location = New System.Drawing.Point(106, 15)
        Me.btnReset1.Name = "btnReset1"
        Me.btnReset1.Size = New System.Drawing.Size(85, 22)
        Me.btnReset1.TabIndex = 2
        Me.btnReset1.Text = "Reset Counter"
        Me.btnReset1.UseVisualStyleBackColor = True
        '
        'lblCounter1
        '
        Me.lblCounter1.AutoSize = True
        Me.lblCounter1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblCounter1.Location = New System.Drawing.Point(56, 20)
        Me.lblCounter1.Name = "lblCounter1"
        Me.lblCounter1.Size = New System.Drawing.Size(44, 13)
        Me.lblCounter1.TabIndex = 1
        Me.lblCounter1.Text = "Counter"
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'gbOutputs
        '
        Me.gbOutputs.Controls.Add(Me.gbOutputButtons)
        Me.gbOutputs.Location = New System.Drawing.Point(264, 12)
        Me.gbOutputs.Name = "gbOutputs"
        Me.gbOutputs.Size = New System.Drawing.Size(212, 208)
        Me.gbOutputs.TabIndex = 1
        Me.gbOutputs.TabStop = False
        Me.gbOutputs.Text = "Outputs"
        Me.ToolTip1.SetToolTip(Me.gbOutputs, "Digitale Ausgänge 1 bis 8")
        '
        'gbOutputButtons
        '
        Me.gbOutputButtons.Controls.Add(Me.cbOutputTest)
        Me.gbOutputButtons.Controls.Add(Me.btnClearAllDigitalOutputs)
        Me.gbOutputButtons.Controls.Add(Me.btnSetAllDigitalOutputs)
        Me.gbOutputButtons.Location = New System.Drawing.Point(92, 19)
        Me.gbOutputButtons.Name = "gbOutputButtons"
        Me.gbOutputButtons.Size = New System.Drawing.Size(109, 175)
        Me.gbOutputButtons.TabIndex = 16
        Me.gbOutputButtons.TabStop = False
        '
        'cbOutputTest
        '
        Me.cbOutputTest.Appearance = System.Windows.Forms.Appearance.Button
        Me.cbOutputTest.Location = New System.Drawing.Point(6, 144)
        Me.cbOutputTest.Name = "cbOutputTest"
        Me.cbOutputTest.Size = New System.Drawing.Size(94, 25)
        Me.cbOutputTest.TabIndex = 2
        Me.cbOutputTest.Text = "Start/Stop Test"
        Me.cbOutputTest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbOutputTest.UseVisualStyleBackColor = True
        '
        'btnClearAllDigitalOutputs
        '
        Me.btnClearAllDigitalOutputs.Location = New System.Drawing.Point(6, 47)
        Me.btnClearAllDigitalOutputs.Name = "btnClearAllDigitalOutputs"
        Me.btnClearAllDigitalOutputs.Size = New System.Drawing.Size(94, 23)
        Me.btnClearAllDigitalOutputs.TabIndex = 1
        Me.btnClearAllDigitalOutputs.Text = "Clear All Outputs"
        Me.btnClearAllDigitalOutputs.UseVisualStyleBackColor = True
        '
        'btnSetAllDigitalOutputs
        '
        Me.btnSetAllDigitalOutputs.Location = New System.Drawing.Point(6, 15)
        Me.btnSetAllDigitalOutputs.Name = "btnSetAllDigitalOutputs"
        Me.btnSetAllDigitalOutputs.Size = New System.Drawing.Size(94, 23)
        Me.btnSetAllDigitalOutputs.TabIndex = 0
        Me.btnSetAllDigitalOutputs.Text = "Set All Outputs"
        Me.btnSetAllDigitalOutputs.UseVisualStyleBackColor = True
        '
        'Timer2
        '
        '
        'ToolTip1
        '
        '
        'frmDigital
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(487, 232)
        Me.Controls.Add(Me.gbOutputs)
        Me.Controls.Add(Me.gbInputs)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDigital"
        Me.Text = "Digitale Signale"
        Me.gbInputs.ResumeLayout(False)
        Me.gbInput2.ResumeLayout(False)
        Me.gbInput2.PerformLayout()
        Me.gbInput3to5.ResumeLayout(False)
        Me.gbInput1.ResumeLayout(False)
        Me.gbInput1.PerformLayout()
        Me.gbOutputs.ResumeLayout(False)
        Me.gbOutputButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbInputs As System.Windows.Forms.GroupBox
    Friend WithEvents gbInput3to5 As System.Windows.Forms.GroupBox
    Friend WithEvents gbInput1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnReset1 As System.Windows.Forms.Button
    Friend WithEvents lblCounter1 As System.Windows.Forms.Label
    Friend WithEvents gbInput2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnReset2 As System.Windows.Forms.Button
    Friend WithEvents lblCounter2 As System.Windows.Forms.Label
    Friend WithEvents lblInput1 As System.Windows.Forms.Label
    Friend WithEvents lblInput2 As System.Windows.Forms.Label
    Friend WithEvents lblInput5 As System.Windows.Forms.Label
    Friend WithEvents lblInput4 As System.Windows.Forms.Label
    Friend WithEvents lblInput3 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents gbOutputs As System.Windows.Forms.GroupBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents gbOutputButtons As System.Windows.Forms.GroupBox
    Friend WithEvents cbOutputTest As System.Windows.Forms.CheckBox
    Friend WithEvents btnClearAllDigitalOutputs As System.Windows.Forms.Button
    Friend WithEvents btnSetAllDigitalOutputs As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
