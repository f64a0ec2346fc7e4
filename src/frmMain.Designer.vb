Partial Public Class frmMain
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuChords As System.Windows.Forms.MenuItem
    Friend WithEvents mnuScales As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSep1 As System.Windows.Forms.MenuItem
    Friend WithEvents icoNotify As System.Windows.Forms.NotifyIcon
    Friend WithEvents mnuTuner As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMetronome As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCrdProg As System.Windows.Forms.MenuItem
    Friend WithEvents cMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents cmnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents statMain As System.Windows.Forms.StatusBar
    Friend WithEvents tDateTime As System.Windows.Forms.Timer
    Friend WithEvents lblChords As System.Windows.Forms.Label
    Friend WithEvents pbChords As System.Windows.Forms.PictureBox
    Friend WithEvents lblCrdProg As System.Windows.Forms.Label
    Friend WithEvents lblScales As System.Windows.Forms.Label
    Friend WithEvents pbCrdProg As System.Windows.Forms.PictureBox
    Friend WithEvents pbScales As System.Windows.Forms.PictureBox
    Friend WithEvents lblTuner As System.Windows.Forms.Label
    Friend WithEvents lblMetronome As System.Windows.Forms.Label
    Friend WithEvents pbTuner As System.Windows.Forms.PictureBox
    Friend WithEvents pbMetronome As System.Windows.Forms.PictureBox
    Friend WithEvents statClockPanel As System.Windows.Forms.StatusBarPanel
    Friend WithEvents statOpenPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents statOpenPanel2 As System.Windows.Forms.StatusBarPanel
    Public WithEvents statOpenPanel0 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ttMain As System.Windows.Forms.ToolTip
    Friend WithEvents tCloseTime As System.Windows.Forms.Timer
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuMkScale As System.Windows.Forms.MenuItem
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuChords = New System.Windows.Forms.MenuItem
        Me.mnuCrdProg = New System.Windows.Forms.MenuItem
        Me.mnuScales = New System.Windows.Forms.MenuItem
        Me.mnuTuner = New System.Windows.Forms.MenuItem
        Me.mnuMetronome = New System.Windows.Forms.MenuItem
        Me.mnuMkScale = New System.Windows.Forms.MenuItem
        Me.mnuSep1 = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuAbout = New System.Windows.Forms.MenuItem
        Me.lblChords = New System.Windows.Forms.Label
        Me.pbChords = New System.Windows.Forms.PictureBox
        Me.icoNotify = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.cMenu1 = New System.Windows.Forms.ContextMenu
        Me.cmnuExit = New System.Windows.Forms.MenuItem
        Me.statMain = New System.Windows.Forms.StatusBar
        Me.statOpenPanel0 = New System.Windows.Forms.StatusBarPanel
        Me.statOpenPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.statOpenPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.statClockPanel = New System.Windows.Forms.StatusBarPanel
        Me.tDateTime = New System.Windows.Forms.Timer(Me.components)
        Me.lblCrdProg = New System.Windows.Forms.Label
        Me.lblScales = New System.Windows.Forms.Label
        Me.pbCrdProg = New System.Windows.Forms.PictureBox
        Me.pbScales = New System.Windows.Forms.PictureBox
        Me.lblTuner = New System.Windows.Forms.Label
        Me.lblMetronome = New System.Windows.Forms.Label
        Me.pbTuner = New System.Windows.Forms.PictureBox
        Me.pbMetronome = New System.Windows.Forms.PictureBox
        Me.ttMain = New System.Windows.Forms.ToolTip(Me.components)
        Me.tCloseTime = New System.Windows.Forms.Timer(Me.components)
        CType(Me.statOpenPanel0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.statOpenPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.statOpenPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.statClockPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.MenuItem1, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuChords, Me.mnuCrdProg, Me.mnuScales, Me.mnuTuner, Me.mnuMetronome, Me.mnuMkScale, Me.mnuSep1, Me.mnuExit})
        Me.mnuFile.Text = "&File"
        '
        'mnuChords
        '
        Me.mnuChords.Index = 0
        Me.mnuChords.Shortcut = System.Windows.Forms.Shortcut.CtrlC
        Me.mnuChords.Text = "&Chords"
        '
        'mnuCrdProg
        '
        Me.mnuCrdProg.Index = 1
        Me.mnuCrdProg.Shortcut = System.Windows.Forms.Shortcut.CtrlP
        Me.mnuCrdProg.Text = "Chord &Progressions"
        '
        'mnuScales
        '
        Me.mnuScales.Index = 2
        Me.mnuScales.Shortcut = System.Windows.Forms.Shortcut.CtrlS
        Me.mnuScales.Text = "&Scales"
        '
        'mnuTuner
        '
        Me.mnuTuner.Index = 3
        Me.mnuTuner.Shortcut = System.Windows.Forms.Shortcut.CtrlT
        Me.mnuTuner.Text = "&Tuner"
        '
        'mnuMetronome
        '
        Me.mnuMetronome.Index = 4
        Me.mnuMetronome.Shortcut = System.Windows.Forms.Shortcut.CtrlM
        Me.mnuMetronome.Text = "&Metronome"
        '
        'mnuMkScale
        '
        Me.mnuMkScale.Index = 5
        Me.mnuMkScale.Text = "Make Scale"
        Me.mnuMkScale.Visible = False
        '
        'mnuSep1
        '
        Me.mnuSep1.Index = 6
        Me.mnuSep1.Text = "-"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 7
        Me.mnuExit.Shortcut = System.Windows.Forms.Shortcut.CtrlX
        Me.mnuExit.Text = "E&xit"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 1
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem2, Me.MenuItem3, Me.MenuItem4})
        Me.MenuItem1.Text = "&Lessons"
        Me.MenuItem1.Visible = False
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 0
        Me.MenuItem2.Text = "Beginner"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Text = "Intermediate"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 2
        Me.MenuItem4.Text = "Advanced"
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
        Me.mnuAbout.Shortcut = System.Windows.Forms.Shortcut.CtrlA
        Me.mnuAbout.Text = "&About"
        '
        'lblChords
        '
        Me.lblChords.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblChords.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChords.Location = New System.Drawing.Point(16, 32)
        Me.lblChords.Name = "lblChords"
        Me.lblChords.Size = New System.Drawing.Size(80, 23)
        Me.lblChords.TabIndex = 0
        Me.lblChords.Text = "&Chords"
        Me.lblChords.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ttMain.SetToolTip(Me.lblChords, "Click to View Chords")
        '
        'pbChords
        '
        Me.pbChords.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbChords.Image = CType(resources.GetObject("pbChords.Image"), System.Drawing.Image)
        Me.pbChords.Location = New System.Drawing.Point(16, 64)
        Me.pbChords.Name = "pbChords"
        Me.pbChords.Size = New System.Drawing.Size(80, 104)
        Me.pbChords.TabIndex = 1
        Me.pbChords.TabStop = False
        Me.ttMain.SetToolTip(Me.pbChords, "Click to View Chords")
        '
        'icoNotify
        '
        Me.icoNotify.ContextMenu = Me.cMenu1
        Me.icoNotify.Icon = CType(resources.GetObject("icoNotify.Icon"), System.Drawing.Icon)
        Me.icoNotify.Text = "Guitar Instructor v1"
        Me.icoNotify.Visible = True
        '
        'cMenu1
        '
        Me.cMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.cmnuExit})
        '
        'cmnuExit
        '
        Me.cmnuExit.Index = 0
        Me.cmnuExit.Shortcut = System.Windows.Forms.Shortcut.CtrlX
        Me.cmnuExit.Text = "E&xit"
        '
        'statMain
        '
        Me.statMain.Location = New System.Drawing.Point(0, 367)
        Me.statMain.Name = "statMain"
        Me.statMain.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.statOpenPanel0, Me.statOpenPanel1, Me.statOpenPanel2, Me.statClockPanel})
        Me.statMain.ShowPanels = True
        Me.statMain.Size = New System.Drawing.Size(440, 22)
        Me.statMain.TabIndex = 2
        '
        'statOpenPanel0
        '
        Me.statOpenPanel0.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.statOpenPanel0.Width = 120
        '
        'statOpenPanel1
        '
        Me.statOpenPanel1.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.statOpenPanel1.Width = 120
        '
        'statOpenPanel2
        '
        Me.statOpenPanel2.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.statOpenPanel2.Width = 120
        '
        'statClockPanel
        '
        Me.statClockPanel.MinWidth = 100
        '
        'tDateTime
        '
        Me.tDateTime.Enabled = True
        Me.tDateTime.Interval = 1000
        '
        'lblCrdProg
        '
        Me.lblCrdProg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblCrdProg.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCrdProg.Location = New System.Drawing.Point(152, 7)
        Me.lblCrdProg.Name = "lblCrdProg"
        Me.lblCrdProg.Size = New System.Drawing.Size(136, 48)
        Me.lblCrdProg.TabIndex = 3
        Me.lblCrdProg.Text = "Chord &Progressions"
        Me.lblCrdProg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ttMain.SetToolTip(Me.lblCrdProg, "Click to View Chord Progressions")
        '
        'lblScales
        '
        Me.lblScales.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblScales.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScales.Location = New System.Drawing.Point(344, 32)
        Me.lblScales.Name = "lblScales"
        Me.lblScales.Size = New System.Drawing.Size(80, 23)
        Me.lblScales.TabIndex = 4
        Me.lblScales.Text = "&Scales"
        Me.lblScales.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ttMain.SetToolTip(Me.lblScales, "Click to View Scales")
        '
        'pbCrdProg
        '
        Me.pbCrdProg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbCrdProg.Image = CType(resources.GetObject("pbCrdProg.Image"), System.Drawing.Image)
        Me.pbCrdProg.Location = New System.Drawing.Point(168, 64)
        Me.pbCrdProg.Name = "pbCrdProg"
        Me.pbCrdProg.Size = New System.Drawing.Size(108, 136)
        Me.pbCrdProg.TabIndex = 5
        Me.pbCrdProg.TabStop = False
        Me.ttMain.SetToolTip(Me.pbCrdProg, "Click to View Chord Progressions")
        '
        'pbScales
        '
        Me.pbScales.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbScales.Image = CType(resources.GetObject("pbScales.Image"), System.Drawing.Image)
        Me.pbScales.Location = New System.Drawing.Point(344, 64)
        Me.pbScales.Name = "pbScales"
        Me.pbScales.Size = New System.Drawing.Size(80, 104)
        Me.pbScales.TabIndex = 6
        Me.pbScales.TabStop = False
        Me.ttMain.SetToolTip(Me.pbScales, "Click to View Scales")
        '
        'lblTuner
        '
        Me.lblTuner.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTuner.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuner.Location = New System.Drawing.Point(96, 224)
        Me.lblTuner.Name = "lblTuner"
        Me.lblTuner.Size = New System.Drawing.Size(80, 23)
        Me.lblTuner.TabIndex = 7
        Me.lblTuner.Text = "&Tuner"
        Me.lblTuner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ttMain.SetToolTip(Me.lblTuner, "Click to Use the Tuner")
        '
        'lblMetronome
        '
        Me.lblMetronome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMetronome.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMetronome.Location = New System.Drawing.Point(244, 224)
        Me.lblMetronome.Name = "lblMetronome"
        Me.lblMetronome.Size = New System.Drawing.Size(120, 23)
        Me.lblMetronome.TabIndex = 8
        Me.lblMetronome.Text = "&Metronome"
        Me.lblMetronome.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ttMain.SetToolTip(Me.lblMetronome, "Click to Use the Metronome")
        '
        'pbTuner
        '
        Me.pbTuner.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbTuner.Image = CType(resources.GetObject("pbTuner.Image"), System.Drawing.Image)
        Me.pbTuner.Location = New System.Drawing.Point(96, 256)
        Me.pbTuner.Name = "pbTuner"
        Me.pbTuner.Size = New System.Drawing.Size(80, 104)
        Me.pbTuner.TabIndex = 9
        Me.pbTuner.TabStop = False
        Me.ttMain.SetToolTip(Me.pbTuner, "Click to Use the Tuner")
        '
        'pbMetronome
        '
        Me.pbMetronome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pbMetronome.Image = CType(resources.GetObject("pbMetronome.Image"), System.Drawing.Image)
        Me.pbMetronome.Location = New System.Drawing.Point(264, 256)
        Me.pbMetronome.Name = "pbMetronome"
        Me.pbMetronome.Size = New System.Drawing.Size(80, 104)
        Me.pbMetronome.TabIndex = 10
        Me.pbMetronome.TabStop = False
        Me.ttMain.SetToolTip(Me.pbMetronome, "Click to Use the Metronome")
        '
        'ttMain
        '
        Me.ttMain.ShowAlways = True
        '
        'tCloseTime
        '
        Me.tCloseTime.Interval = 50
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(440, 389)
        Me.ContextMenu = Me.cMenu1
        Me.Controls.Add(Me.pbMetronome)
        Me.Controls.Add(Me.pbTuner)
        Me.Controls.Add(Me.lblMetronome)
        Me.Controls.Add(Me.lblTuner)
        Me.Controls.Add(Me.pbScales)
        Me.Controls.Add(Me.pbCrdProg)
        Me.Controls.Add(Me.lblScales)
        Me.Controls.Add(Me.lblCrdProg)
        Me.Controls.Add(Me.statMain)
        Me.Controls.Add(Me.pbChords)
        Me.Controls.Add(Me.lblChords)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Guitar Instructor v1 (beta evaluation)"
        CType(Me.statOpenPanel0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.statOpenPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.statOpenPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.statClockPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
