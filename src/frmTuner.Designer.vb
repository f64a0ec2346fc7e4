Partial Class frmTuner
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLowE As System.Windows.Forms.MenuItem
    Friend WithEvents mnuA As System.Windows.Forms.MenuItem
    Friend WithEvents mnuD As System.Windows.Forms.MenuItem
    Friend WithEvents mnuG As System.Windows.Forms.MenuItem
    Friend WithEvents mnuB As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHighE As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSep1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents lblD As System.Windows.Forms.Label
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents lblLowE As System.Windows.Forms.Label
    Friend WithEvents lblG As System.Windows.Forms.Label
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents lblHighE As System.Windows.Forms.Label
    Friend WithEvents tCloseTime As System.Windows.Forms.Timer

    Private components As System.ComponentModel.IContainer

    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem19 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTuning As System.Windows.Forms.MenuItem
    Friend WithEvents mnuStdTune As System.Windows.Forms.MenuItem
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmTuner))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuLowE = New System.Windows.Forms.MenuItem
        Me.mnuA = New System.Windows.Forms.MenuItem
        Me.mnuD = New System.Windows.Forms.MenuItem
        Me.mnuG = New System.Windows.Forms.MenuItem
        Me.mnuB = New System.Windows.Forms.MenuItem
        Me.mnuHighE = New System.Windows.Forms.MenuItem
        Me.mnuSep1 = New System.Windows.Forms.MenuItem
        Me.mnuClose = New System.Windows.Forms.MenuItem
        Me.mnuTuning = New System.Windows.Forms.MenuItem
        Me.mnuStdTune = New System.Windows.Forms.MenuItem
        Me.MenuItem18 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.MenuItem19 = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MenuItem13 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MenuItem14 = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.MenuItem15 = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.MenuItem16 = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.MenuItem17 = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuAbout = New System.Windows.Forms.MenuItem
        Me.lblD = New System.Windows.Forms.Label
        Me.lblA = New System.Windows.Forms.Label
        Me.lblLowE = New System.Windows.Forms.Label
        Me.lblG = New System.Windows.Forms.Label
        Me.lblB = New System.Windows.Forms.Label
        Me.lblHighE = New System.Windows.Forms.Label
        Me.tCloseTime = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(232, 448)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(0, 448)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(232, 32)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuTuning, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuLowE, Me.mnuA, Me.mnuD, Me.mnuG, Me.mnuB, Me.mnuHighE, Me.mnuSep1, Me.mnuClose})
        Me.mnuFile.Text = "&File"
        '
        'mnuLowE
        '
        Me.mnuLowE.Index = 0
        Me.mnuLowE.Shortcut = System.Windows.Forms.Shortcut.CtrlL
        Me.mnuLowE.Text = "&Low E Note"
        '
        'mnuA
        '
        Me.mnuA.Index = 1
        Me.mnuA.Shortcut = System.Windows.Forms.Shortcut.CtrlA
        Me.mnuA.Text = "&A Note"
        '
        'mnuD
        '
        Me.mnuD.Index = 2
        Me.mnuD.Shortcut = System.Windows.Forms.Shortcut.CtrlD
        Me.mnuD.Text = "&D Note"
        '
        'mnuG
        '
        Me.mnuG.Index = 3
        Me.mnuG.Shortcut = System.Windows.Forms.Shortcut.CtrlG
        Me.mnuG.Text = "&G Note"
        '
        'mnuB
        '
        Me.mnuB.Index = 4
        Me.mnuB.Shortcut = System.Windows.Forms.Shortcut.CtrlB
        Me.mnuB.Text = "&B Note"
        '
        'mnuHighE
        '
        Me.mnuHighE.Index = 5
        Me.mnuHighE.Shortcut = System.Windows.Forms.Shortcut.CtrlH
        Me.mnuHighE.Text = "&High E Note"
        '
        'mnuSep1
        '
        Me.mnuSep1.Index = 6
        Me.mnuSep1.Text = "-"
        '
        'mnuClose
        '
        Me.mnuClose.Index = 7
        Me.mnuClose.Shortcut = System.Windows.Forms.Shortcut.CtrlC
        Me.mnuClose.Text = "&Close"
        '
        'mnuTuning
        '
        Me.mnuTuning.Index = 1
        Me.mnuTuning.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuStdTune, Me.MenuItem18, Me.MenuItem5})
        Me.mnuTuning.Text = "Tuning"
        '
        'mnuStdTune
        '
        Me.mnuStdTune.Checked = True
        Me.mnuStdTune.Index = 0
        Me.mnuStdTune.RadioCheck = True
        Me.mnuStdTune.Text = "Standard 440MHz (EADGBE)"
        '
        'MenuItem18
        '
        Me.MenuItem18.Index = 1
        Me.MenuItem18.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem3, Me.MenuItem4, Me.MenuItem19})
        Me.MenuItem18.Text = "Other Tunings"
        Me.MenuItem18.Visible = False
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 0
        Me.MenuItem3.Text = "1/2 Step Down (Eb,Ab,Db,Gb,Bb.Eb)"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 1
        Me.MenuItem4.Text = "Drop D (D,A,D,G,B,E)"
        '
        'MenuItem19
        '
        Me.MenuItem19.Index = 2
        Me.MenuItem19.Text = "Double Drop D (D,A,D,G,B.D)"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 2
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem6, Me.MenuItem13, Me.MenuItem7, Me.MenuItem8, Me.MenuItem14, Me.MenuItem9, Me.MenuItem15, Me.MenuItem10, Me.MenuItem11, Me.MenuItem16, Me.MenuItem12, Me.MenuItem17})
        Me.MenuItem5.Text = "Open Tunings"
        Me.MenuItem5.Visible = False
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 0
        Me.MenuItem6.Text = "Open A"
        '
        'MenuItem13
        '
        Me.MenuItem13.Index = 1
        Me.MenuItem13.Text = "Open A#"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 2
        Me.MenuItem7.Text = "Open B"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 3
        Me.MenuItem8.Text = "Open C"
        '
        'MenuItem14
        '
        Me.MenuItem14.Index = 4
        Me.MenuItem14.Text = "Open C#"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 5
        Me.MenuItem9.Text = "Open D"
        '
        'MenuItem15
        '
        Me.MenuItem15.Index = 6
        Me.MenuItem15.Text = "Open D#"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 7
        Me.MenuItem10.Text = "Open E"
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 8
        Me.MenuItem11.Text = "Open F"
        '
        'MenuItem16
        '
        Me.MenuItem16.Index = 9
        Me.MenuItem16.Text = "Open F#"
        '
        'MenuItem12
        '
        Me.MenuItem12.Index = 10
        Me.MenuItem12.Text = "Open G"
        '
        'MenuItem17
        '
        Me.MenuItem17.Index = 11
        Me.MenuItem17.Text = "Open G#"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 2
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAbout})
        Me.mnuHelp.Text = "&Help"
        '
        'mnuAbout
        '
        Me.mnuAbout.Index = 0
        Me.mnuAbout.Shortcut = System.Windows.Forms.Shortcut.CtrlO
        Me.mnuAbout.Text = "Ab&out"
        '
        'lblD
        '
        Me.lblD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblD.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblD.ForeColor = System.Drawing.Color.Red
        Me.lblD.Location = New System.Drawing.Point(16, 56)
        Me.lblD.Name = "lblD"
        Me.lblD.Size = New System.Drawing.Size(16, 23)
        Me.lblD.TabIndex = 2
        Me.lblD.Text = "D"
        Me.lblD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblA
        '
        Me.lblA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblA.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblA.ForeColor = System.Drawing.Color.Red
        Me.lblA.Location = New System.Drawing.Point(16, 140)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(16, 23)
        Me.lblA.TabIndex = 3
        Me.lblA.Text = "A"
        Me.lblA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLowE
        '
        Me.lblLowE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblLowE.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLowE.ForeColor = System.Drawing.Color.Red
        Me.lblLowE.Location = New System.Drawing.Point(16, 220)
        Me.lblLowE.Name = "lblLowE"
        Me.lblLowE.Size = New System.Drawing.Size(16, 23)
        Me.lblLowE.TabIndex = 4
        Me.lblLowE.Text = "E"
        Me.lblLowE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblG
        '
        Me.lblG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblG.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblG.ForeColor = System.Drawing.Color.Red
        Me.lblG.Location = New System.Drawing.Point(200, 64)
        Me.lblG.Name = "lblG"
        Me.lblG.Size = New System.Drawing.Size(16, 23)
        Me.lblG.TabIndex = 5
        Me.lblG.Text = "G"
        Me.lblG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblB
        '
        Me.lblB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblB.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB.ForeColor = System.Drawing.Color.Red
        Me.lblB.Location = New System.Drawing.Point(200, 140)
        Me.lblB.Name = "lblB"
        Me.lblB.Size = New System.Drawing.Size(16, 23)
        Me.lblB.TabIndex = 6
        Me.lblB.Text = "B"
        Me.lblB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHighE
        '
        Me.lblHighE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblHighE.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHighE.ForeColor = System.Drawing.Color.Red
        Me.lblHighE.Location = New System.Drawing.Point(200, 220)
        Me.lblHighE.Name = "lblHighE"
        Me.lblHighE.Size = New System.Drawing.Size(16, 23)
        Me.lblHighE.TabIndex = 7
        Me.lblHighE.Text = "E"
        Me.lblHighE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tCloseTime
        '
        Me.tCloseTime.Interval = 50
        '
        'frmTuner
        '
        Me.AcceptButton = Me.btnClose
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(232, 477)
        Me.Controls.Add(Me.lblHighE)
        Me.Controls.Add(Me.lblB)
        Me.Controls.Add(Me.lblG)
        Me.Controls.Add(Me.lblLowE)
        Me.Controls.Add(Me.lblA)
        Me.Controls.Add(Me.lblD)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.PictureBox1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.MinimizeBox = False
        Me.Name = "frmTuner"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tuner"
        Me.ResumeLayout(False)

    End Sub

End Class
