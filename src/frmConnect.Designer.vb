<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConnect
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConnect))
        Me.gbCardAdress = New System.Windows.Forms.GroupBox
        Me.cbSK5 = New System.Windows.Forms.CheckBox
        Me.cbSK6 = New System.Windows.Forms.CheckBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.gbConnect = New System.Windows.Forms.GroupBox
        Me.btnConnect = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.gbCardAdress.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbConnect.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbCardAdress
        '
        Me.gbCardAdress.Controls.Add(Me.cbSK5)
        Me.gbCardAdress.Controls.Add(Me.cbSK6)
        Me.gbCardAdress.Controls.Add(Me.PictureBox1)
        Me.gbCardAdress.Location = New System.Drawing.Point(12, 12)
        Me.gbCardAdress.Name = "gbCardAdress"
        Me.gbCardAdress.Size = New System.Drawing.Size(217, 89)
        Me.gbCardAdress.TabIndex = 1
        Me.gbCardAdress.TabStop = False
        Me.gbCardAdress.Text = "Card-Adress     (siehe Jamper-Position)"
        '
        'cbSK5
        '
        Me.cbSK5.AutoSize = True
        Me.cbSK5.Checked = True
        Me.cbSK5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbSK5.Location = New System.Drawing.Point(16, 24)
        Me.cbSK5.Name = "cbSK5"
        Me.cbSK5.Size = New System.Drawing.Size(15, 14)
        Me.cbSK5.TabIndex = 2
        Me.cbSK5.UseVisualStyleBackColor = True
        '
        'cbSK6
        '
        Me.cbSK6.AutoSize = True
        Me.cbSK6.Checked = True
        Me.cbSK6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbSK6.Location = New System.Drawing.Point(16, 44)
        Me.cbSK6.Name = "cbSK6"
        Me.cbSK6.Size = New System.Drawing.Size(15, 14)
        Me.cbSK6.TabIndex = 1
        Me.cbSK6.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.MdiApp.My.Resources.Resources.BoardAdress
        Me.PictureBox1.Location = New System.Drawing.Point(9, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(194, 62)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Card-Adresse gemäß der Jamper-Position auf dem Board einstellen")
        '
        'gbConnect
        '
        Me.gbConnect.Controls.Add(Me.btnConnect)
        Me.gbConnect.Location = New System.Drawing.Point(12, 107)
        Me.gbConnect.Name = "gbConnect"
        Me.gbConnect.Size = New System.Drawing.Size(217, 90)
        Me.gbConnect.TabIndex = 2
        Me.gbConnect.TabStop = False
        Me.gbConnect.Text = "Kommunikation zur Hardware herstellen"
        Me.ToolTip1.SetToolTip(Me.gbConnect, "Taste Verbinden betätigen um die Kommunikation zur Hardware herzustellen")
        '
        'btnConnect
        '
        Me.btnConnect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConnect.Image = Global.MdiApp.My.Resources.Resources.Connect_32x32
        Me.btnConnect.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnConnect.Location = New System.Drawing.Point(50, 30)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(119, 44)
        Me.btnConnect.TabIndex = 0
        Me.btnConnect.Text = "Verbinden"
        Me.btnConnect.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnConnect.UseVisualStyleBackColor = True
        '
        'frmConnect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(244, 212)
        Me.Controls.Add(Me.gbConnect)
        Me.Controls.Add(Me.gbCardAdress)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmConnect"
        Me.Text = "Verbindung zur Hardware herstellen"
        Me.gbCardAdress.ResumeLayout(False)
        Me.gbCardAdress.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbConnect.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbCardAdress As System.Windows.Forms.GroupBox
    Friend WithEvents cbSK5 As System.Windows.Forms.CheckBox
    Friend WithEvents cbSK6 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents gbConnect As System.Windows.Forms.GroupBox
    Friend WithEvents btnConnect As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
