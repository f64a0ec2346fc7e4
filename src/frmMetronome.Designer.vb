<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMetronome
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblTempolbl As System.Windows.Forms.Label
    Friend WithEvents nudTempo As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnStartStop As System.Windows.Forms.Button
    Friend WithEvents lblBeat As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents tBeat As System.Windows.Forms.Timer
    Friend WithEvents tCloseTime As System.Windows.Forms.Timer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lblTempolbl = New System.Windows.Forms.Label
        Me.nudTempo = New System.Windows.Forms.NumericUpDown
        Me.btnStartStop = New System.Windows.Forms.Button
        Me.lblBeat = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.tBeat = New System.Windows.Forms.Timer(Me.components)
        Me.tCloseTime = New System.Windows.Forms.Timer(Me.components)
        CType(Me.nudTempo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTempolbl
        '
        Me.lblTempolbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTempolbl.Location = New System.Drawing.Point(12, 16)
        Me.lblTempolbl.Name = "lblTempolbl"
        Me.lblTempolbl.Size = New System.Drawing.Size(168, 23)
        Me.lblTempolbl.TabIndex = 0
        Me.lblTempolbl.Text = "Tempo (beats per minute):"
        Me.lblTempolbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudTempo
        '
        Me.nudTempo.Location = New System.Drawing.Point(188, 18)
        Me.nudTempo.Maximum = New Decimal(New Integer() {208, 0, 0, 0})
        Me.nudTempo.Minimum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.nudTempo.Name = "nudTempo"
        Me.nudTempo.Size = New System.Drawing.Size(64, 20)
        Me.nudTempo.TabIndex = 1
        Me.nudTempo.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'btnStartStop
        '
        Me.btnStartStop.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStartStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStartStop.Location = New System.Drawing.Point(16, 112)
        Me.btnStartStop.Name = "btnStartStop"
        Me.btnStartStop.Size = New System.Drawing.Size(104, 23)
        Me.btnStartStop.TabIndex = 2
        Me.btnStartStop.Text = "Start"
        '
        'lblBeat
        '
        Me.lblBeat.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBeat.Location = New System.Drawing.Point(16, 56)
        Me.lblBeat.Name = "lblBeat"
        Me.lblBeat.Size = New System.Drawing.Size(232, 40)
        Me.lblBeat.TabIndex = 3
        Me.lblBeat.Text = "-"
        Me.lblBeat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnClose
        '
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(144, 112)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(104, 23)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        '
        'tBeat
        '
        Me.tBeat.Interval = 500
        '
        'tCloseTime
        '
        Me.tCloseTime.Interval = 50
        '
        'frmMetronome
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(264, 151)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblBeat)
        Me.Controls.Add(Me.btnStartStop)
        Me.Controls.Add(Me.nudTempo)
        Me.Controls.Add(Me.lblTempolbl)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMetronome"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Metronome"
        CType(Me.nudTempo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
