Imports System.Resources

Partial Public Class frmChords
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmChords))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.pbLE0 = New System.Windows.Forms.PictureBox
        Me.pbA0 = New System.Windows.Forms.PictureBox
        Me.pbD0 = New System.Windows.Forms.PictureBox
        Me.pbG0 = New System.Windows.Forms.PictureBox
        Me.pbB0 = New System.Windows.Forms.PictureBox
        Me.pbHE0 = New System.Windows.Forms.PictureBox
        Me.pbLE1 = New System.Windows.Forms.PictureBox
        Me.pbA1 = New System.Windows.Forms.PictureBox
        Me.pbD1 = New System.Windows.Forms.PictureBox
        Me.pbG1 = New System.Windows.Forms.PictureBox
        Me.pbB1 = New System.Windows.Forms.PictureBox
        Me.pbHE1 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lstType = New System.Windows.Forms.ListBox
        Me.lstRoot = New System.Windows.Forms.ListBox
        Me.rbRegChords = New System.Windows.Forms.RadioButton
        Me.gbSpecChords = New System.Windows.Forms.GroupBox
        Me.lstSpecChords = New System.Windows.Forms.ListBox
        Me.rbSpecChords = New System.Windows.Forms.RadioButton
        Me.btnShowChord = New System.Windows.Forms.Button
        Me.btnPlayChord = New System.Windows.Forms.Button
        Me.btnReset = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.pbLEx = New System.Windows.Forms.PictureBox
        Me.pbAx = New System.Windows.Forms.PictureBox
        Me.pbDx = New System.Windows.Forms.PictureBox
        Me.pbGx = New System.Windows.Forms.PictureBox
        Me.pbBx = New System.Windows.Forms.PictureBox
        Me.pbHEx = New System.Windows.Forms.PictureBox
        Me.btnMoreInfo = New System.Windows.Forms.Button
        Me.tCloseTime = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.gbSpecChords.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(680, 112)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'pbLE0
        '
        Me.pbLE0.BackColor = System.Drawing.Color.Transparent
        Me.pbLE0.Image = CType(resources.GetObject("pbLE0.Image"), System.Drawing.Image)
        Me.pbLE0.Location = New System.Drawing.Point(36, 102)
        Me.pbLE0.Name = "pbLE0"
        Me.pbLE0.Size = New System.Drawing.Size(12, 12)
        Me.pbLE0.TabIndex = 1
        Me.pbLE0.TabStop = False
        '
        'pbA0
        '
        Me.pbA0.BackColor = System.Drawing.Color.Transparent
        Me.pbA0.Image = CType(resources.GetObject("pbA0.Image"), System.Drawing.Image)
        Me.pbA0.Location = New System.Drawing.Point(36, 84)
        Me.pbA0.Name = "pbA0"
        Me.pbA0.Size = New System.Drawing.Size(12, 12)
        Me.pbA0.TabIndex = 2
        Me.pbA0.TabStop = False
        '
        'pbD0
        '
        Me.pbD0.BackColor = System.Drawing.Color.Transparent
        Me.pbD0.Image = CType(resources.GetObject("pbD0.Image"), System.Drawing.Image)
        Me.pbD0.Location = New System.Drawing.Point(36, 66)
        Me.pbD0.Name = "pbD0"
        Me.pbD0.Size = New System.Drawing.Size(12, 12)
        Me.pbD0.TabIndex = 3
        Me.pbD0.TabStop = False
        '
        'pbG0
        '
        Me.pbG0.BackColor = System.Drawing.Color.Transparent
        Me.pbG0.BackgroundImage = CType(resources.GetObject("pbG0.BackgroundImage"), System.Drawing.Image)
        Me.pbG0.Location = New System.Drawing.Point(36, 48)
        Me.pbG0.Name = "pbG0"
        Me.pbG0.Size = New System.Drawing.Size(12, 12)
        Me.pbG0.TabIndex = 4
        Me.pbG0.TabStop = False
        '
        'pbB0
        '
        Me.pbB0.BackColor = System.Drawing.Color.Transparent
        Me.pbB0.Image = CType(resources.GetObject("pbB0.Image"), System.Drawing.Image)
        Me.pbB0.Location = New System.Drawing.Point(36, 30)
        Me.pbB0.Name = "pbB0"
        Me.pbB0.Size = New System.Drawing.Size(12, 12)
        Me.pbB0.TabIndex = 5
        Me.pbB0.TabStop = False
        '
        'pbHE0
        '
        Me.pbHE0.BackColor = System.Drawing.Color.Transparent
        Me.pbHE0.Image = CType(resources.GetObject("pbHE0.Image"), System.Drawing.Image)
        Me.pbHE0.Location = New System.Drawing.Point(36, 13)
        Me.pbHE0.Name = "pbHE0"
        Me.pbHE0.Size = New System.Drawing.Size(12, 12)
        Me.pbHE0.TabIndex = 6
        Me.pbHE0.TabStop = False
        '
        'pbLE1
        '
        Me.pbLE1.Image = CType(resources.GetObject("pbLE1.Image"), System.Drawing.Image)
        Me.pbLE1.Location = New System.Drawing.Point(68, 100)
        Me.pbLE1.Name = "pbLE1"
        Me.pbLE1.Size = New System.Drawing.Size(14, 14)
        Me.pbLE1.TabIndex = 8
        Me.pbLE1.TabStop = False
        Me.pbLE1.Visible = False
        '
        'pbA1
        '
        Me.pbA1.Image = CType(resources.GetObject("pbA1.Image"), System.Drawing.Image)
        Me.pbA1.Location = New System.Drawing.Point(68, 83)
        Me.pbA1.Name = "pbA1"
        Me.pbA1.Size = New System.Drawing.Size(14, 14)
        Me.pbA1.TabIndex = 9
        Me.pbA1.TabStop = False
        Me.pbA1.Visible = False
        '
        'pbD1
        '
        Me.pbD1.Image = CType(resources.GetObject("pbD1.Image"), System.Drawing.Image)
        Me.pbD1.Location = New System.Drawing.Point(68, 66)
        Me.pbD1.Name = "pbD1"
        Me.pbD1.Size = New System.Drawing.Size(14, 14)
        Me.pbD1.TabIndex = 10
        Me.pbD1.TabStop = False
        Me.pbD1.Visible = False
        '
        'pbG1
        '
        Me.pbG1.Image = CType(resources.GetObject("pbG1.Image"), System.Drawing.Image)
        Me.pbG1.Location = New System.Drawing.Point(68, 48)
        Me.pbG1.Name = "pbG1"
        Me.pbG1.Size = New System.Drawing.Size(14, 14)
        Me.pbG1.TabIndex = 11
        Me.pbG1.TabStop = False
        Me.pbG1.Visible = False
        '
        'pbB1
        '
        Me.pbB1.Image = CType(resources.GetObject("pbB1.Image"), System.Drawing.Image)
        Me.pbB1.Location = New System.Drawing.Point(68, 29)
        Me.pbB1.Name = "pbB1"
        Me.pbB1.Size = New System.Drawing.Size(14, 14)
        Me.pbB1.TabIndex = 12
        Me.pbB1.TabStop = False
        Me.pbB1.Visible = False
        '
        'pbHE1
        '
        Me.pbHE1.Image = CType(resources.GetObject("pbHE1.Image"), System.Drawing.Image)
        Me.pbHE1.Location = New System.Drawing.Point(68, 12)
        Me.pbHE1.Name = "pbHE1"
        Me.pbHE1.Size = New System.Drawing.Size(14, 14)
        Me.pbHE1.TabIndex = 13
        Me.pbHE1.TabStop = False
        Me.pbHE1.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lstType)
        Me.GroupBox1.Controls.Add(Me.lstRoot)
        Me.GroupBox1.Controls.Add(Me.rbRegChords)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 144)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(336, 176)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        '
        'lstType
        '
        Me.lstType.Enabled = False
        Me.lstType.Items.AddRange(New Object() {"Major", "maj7", "maj7b5", "maj7#5", "maj9", "maj13", "maj9#11", "maj13#11", "Minor", "madd9", "m6", "m6add9", "m7", "m7b5", "m7#5", "m9", "m11", "m13", "mmaj7", "mmaj9", "aug", "dim", "dim7", "sus4", "sus2", "sus2sus4", "add9", "5", "-5", "6", "6add9", "7", "7sus4", "7b5", "7#5", "7b9", "7#9", "7(b5,b9)", "7(b5,#9)", "7(#5,b9)", "7(#5,#9)", "9", "9b5", "9#5", "11", "11b9", "13", "13#11", "13b9"})
        Me.lstType.Location = New System.Drawing.Point(136, 32)
        Me.lstType.Name = "lstType"
        Me.lstType.Size = New System.Drawing.Size(184, 134)
        Me.lstType.TabIndex = 2
        '
        'lstRoot
        '
        Me.lstRoot.Enabled = False
        Me.lstRoot.Items.AddRange(New Object() {"A", "A# - Bb", "B", "C", "C# - Db", "D", "D# - Eb", "E", "F", "F# - Gb", "G", "G# - Ab"})
        Me.lstRoot.Location = New System.Drawing.Point(8, 32)
        Me.lstRoot.Name = "lstRoot"
        Me.lstRoot.Size = New System.Drawing.Size(120, 134)
        Me.lstRoot.TabIndex = 1
        '
        'rbRegChords
        '
        Me.rbRegChords.Checked = True
        Me.rbRegChords.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbRegChords.Location = New System.Drawing.Point(8, 10)
        Me.rbRegChords.Name = "rbRegChords"
        Me.rbRegChords.Size = New System.Drawing.Size(104, 16)
        Me.rbRegChords.TabIndex = 0
        Me.rbRegChords.TabStop = True
        Me.rbRegChords.Text = "Regular Chords"
        '
        'gbSpecChords
        '
        Me.gbSpecChords.Controls.Add(Me.lstSpecChords)
        Me.gbSpecChords.Controls.Add(Me.rbSpecChords)
        Me.gbSpecChords.Location = New System.Drawing.Point(360, 144)
        Me.gbSpecChords.Name = "gbSpecChords"
        Me.gbSpecChords.Size = New System.Drawing.Size(176, 176)
        Me.gbSpecChords.TabIndex = 15
        Me.gbSpecChords.TabStop = False
        '
        'lstSpecChords
        '
        Me.lstSpecChords.Items.AddRange(New Object() {"A/C#", "A/E", "A/F", "A/F#", "A/G", "A/G#", "Am/C", "Am/E", "Am/F", "Am/F#", "Am/G", "Am/G#", "C/E", "C/F", "C/G", "D/F#", "D/A", "D/Bb", "D/B", "D/C", "E/B", "E/C#", "E/D", "E/D#", "E/F", "E/F#", "E/G", "E/G#", "Em/B", "Em/C#", "Em/D", "Em/D#", "Em/F", "Em/F#", "Em/G", "Em/G#", "F/A", "F/C", "F/D", "F/D#", "F/E", "F/G", "Fm/C", "G/B", "G/D", "G/E", "G/F", "G/F#"})
        Me.lstSpecChords.Location = New System.Drawing.Point(8, 32)
        Me.lstSpecChords.Name = "lstSpecChords"
        Me.lstSpecChords.Size = New System.Drawing.Size(152, 134)
        Me.lstSpecChords.TabIndex = 1
        '
        'rbSpecChords
        '
        Me.rbSpecChords.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbSpecChords.Location = New System.Drawing.Point(8, 10)
        Me.rbSpecChords.Name = "rbSpecChords"
        Me.rbSpecChords.Size = New System.Drawing.Size(144, 16)
        Me.rbSpecChords.TabIndex = 0
        Me.rbSpecChords.Text = "Special (Split) Chords"
        '
        'btnShowChord
        '
        Me.btnShowChord.Enabled = False
        Me.btnShowChord.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnShowChord.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnShowChord.Location = New System.Drawing.Point(328, 336)
        Me.btnShowChord.Name = "btnShowChord"
        Me.btnShowChord.Size = New System.Drawing.Size(136, 32)
        Me.btnShowChord.TabIndex = 16
        Me.btnShowChord.Text = "Show Chord"
        Me.btnShowChord.Visible = False
        '
        'btnPlayChord
        '
        Me.btnPlayChord.Enabled = False
        Me.btnPlayChord.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlayChord.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlayChord.Location = New System.Drawing.Point(464, 336)
        Me.btnPlayChord.Name = "btnPlayChord"
        Me.btnPlayChord.Size = New System.Drawing.Size(136, 32)
        Me.btnPlayChord.TabIndex = 17
        Me.btnPlayChord.Text = "Play Chord"
        Me.btnPlayChord.Visible = False
        '
        'btnReset
        '
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Location = New System.Drawing.Point(552, 208)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(136, 48)
        Me.btnReset.TabIndex = 18
        Me.btnReset.Text = "Reset"
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(552, 264)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(136, 48)
        Me.btnClose.TabIndex = 19
        Me.btnClose.Text = "Close"
        '
        'pbLEx
        '
        Me.pbLEx.Image = CType(resources.GetObject("pbLEx.Image"), System.Drawing.Image)
        Me.pbLEx.Location = New System.Drawing.Point(8, 96)
        Me.pbLEx.Name = "pbLEx"
        Me.pbLEx.Size = New System.Drawing.Size(16, 16)
        Me.pbLEx.TabIndex = 20
        Me.pbLEx.TabStop = False
        Me.pbLEx.Visible = False
        '
        'pbAx
        '
        Me.pbAx.Image = CType(resources.GetObject("pbAx.Image"), System.Drawing.Image)
        Me.pbAx.Location = New System.Drawing.Point(8, 80)
        Me.pbAx.Name = "pbAx"
        Me.pbAx.Size = New System.Drawing.Size(16, 16)
        Me.pbAx.TabIndex = 21
        Me.pbAx.TabStop = False
        Me.pbAx.Visible = False
        '
        'pbDx
        '
        Me.pbDx.Image = CType(resources.GetObject("pbDx.Image"), System.Drawing.Image)
        Me.pbDx.Location = New System.Drawing.Point(8, 64)
        Me.pbDx.Name = "pbDx"
        Me.pbDx.Size = New System.Drawing.Size(16, 16)
        Me.pbDx.TabIndex = 22
        Me.pbDx.TabStop = False
        Me.pbDx.Visible = False
        '
        'pbGx
        '
        Me.pbGx.Image = CType(resources.GetObject("pbGx.Image"), System.Drawing.Image)
        Me.pbGx.Location = New System.Drawing.Point(8, 48)
        Me.pbGx.Name = "pbGx"
        Me.pbGx.Size = New System.Drawing.Size(16, 16)
        Me.pbGx.TabIndex = 23
        Me.pbGx.TabStop = False
        Me.pbGx.Visible = False
        '
        'pbBx
        '
        Me.pbBx.Image = CType(resources.GetObject("pbBx.Image"), System.Drawing.Image)
        Me.pbBx.Location = New System.Drawing.Point(8, 32)
        Me.pbBx.Name = "pbBx"
        Me.pbBx.Size = New System.Drawing.Size(16, 16)
        Me.pbBx.TabIndex = 24
        Me.pbBx.TabStop = False
        Me.pbBx.Visible = False
        '
        'pbHEx
        '
        Me.pbHEx.Image = CType(resources.GetObject("pbHEx.Image"), System.Drawing.Image)
        Me.pbHEx.Location = New System.Drawing.Point(8, 16)
        Me.pbHEx.Name = "pbHEx"
        Me.pbHEx.Size = New System.Drawing.Size(16, 16)
        Me.pbHEx.TabIndex = 25
        Me.pbHEx.TabStop = False
        Me.pbHEx.Visible = False
        '
        'btnMoreInfo
        '
        Me.btnMoreInfo.Enabled = False
        Me.btnMoreInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMoreInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMoreInfo.Location = New System.Drawing.Point(552, 152)
        Me.btnMoreInfo.Name = "btnMoreInfo"
        Me.btnMoreInfo.Size = New System.Drawing.Size(136, 48)
        Me.btnMoreInfo.TabIndex = 26
        Me.btnMoreInfo.Text = "More Info"
        '
        'frmChords
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(696, 323)
        Me.Controls.Add(Me.btnMoreInfo)
        Me.Controls.Add(Me.pbHEx)
        Me.Controls.Add(Me.pbBx)
        Me.Controls.Add(Me.pbGx)
        Me.Controls.Add(Me.pbDx)
        Me.Controls.Add(Me.pbAx)
        Me.Controls.Add(Me.pbLEx)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnPlayChord)
        Me.Controls.Add(Me.btnShowChord)
        Me.Controls.Add(Me.gbSpecChords)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pbHE1)
        Me.Controls.Add(Me.pbB1)
        Me.Controls.Add(Me.pbG1)
        Me.Controls.Add(Me.pbD1)
        Me.Controls.Add(Me.pbA1)
        Me.Controls.Add(Me.pbLE1)
        Me.Controls.Add(Me.pbHE0)
        Me.Controls.Add(Me.pbB0)
        Me.Controls.Add(Me.pbG0)
        Me.Controls.Add(Me.pbD0)
        Me.Controls.Add(Me.pbA0)
        Me.Controls.Add(Me.pbLE0)
        Me.Controls.Add(Me.PictureBox1)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmChords"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chords"
        Me.GroupBox1.ResumeLayout(False)
        Me.gbSpecChords.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
