<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIForm
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.tsbConnect = New System.Windows.Forms.ToolStripButton
        Me.tsbAnalog = New System.Windows.Forms.ToolStripButton
        Me.tsbDigital = New System.Windows.Forms.ToolStripButton
        Me.tsbTemp = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip
        '
        Me.ToolStrip.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbConnect, Me.tsbAnalog, Me.tsbDigital, Me.tsbTemp})
        Me.ToolStrip.Name = "ToolStrip"
        '
        'tsbConnect
        '
        Me.tsbConnect.Image = Global.MdiApp.My.Resources.Resources.Connect_32x32
        Me.tsbConnect.Name = "tsbConnect"
        Me.tsbConnect.Text = "Verbindung"
        '
        'tsbAnalog
        '
        Me.tsbAnalog.Image = Global.MdiApp.My.Resources.Resources.Analog_32x32
        Me.tsbAnalog.Name = "tsbAnalog"
        Me.tsbAnalog.Text = "Analog"
        '
        'tsbDigital
        '
        Me.tsbDigital.Image = Global.MdiApp.My.Resources.Resources.Digital_32x32
        Me.tsbDigital.Name = "tsbDigital"
        Me.tsbDigital.Text = "Digital"
        '
        'tsbTemp
        '
        Me.tsbTemp.Image = Global.MdiApp.My.Resources.Resources.AnalogTemp_32x32
        Me.tsbTemp.Name = "tsbTemp"
        Me.tsbTemp.Text = "Temperatur"
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Name = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Text = "Status"
        '
        'MDIForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.ToolStrip)
        Me.IsMdiContainer = True
        Me.Name = "MDIForm"
        Me.Text = "MdiApp"
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbConnect As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbAnalog As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDigital As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbTemp As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
End Class
