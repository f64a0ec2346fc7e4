Partial Public Class frmScales
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmScales))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pbHE1 = New System.Windows.Forms.PictureBox()
        Me.pbB1 = New System.Windows.Forms.PictureBox()
        Me.pbG1 = New System.Windows.Forms.PictureBox()
        Me.pbD1 = New System.Windows.Forms.PictureBox()
        Me.pbA1 = New System.Windows.Forms.PictureBox()
        Me.pbLE1 = New System.Windows.Forms.PictureBox()
        Me.pbHE0 = New System.Windows.Forms.PictureBox()
        Me.pbB0 = New System.Windows.Forms.PictureBox()
        Me.pbG0 = New System.Windows.Forms.PictureBox()
        Me.pbD0 = New System.Windows.Forms.PictureBox()
        Me.pbA0 = New System.Windows.Forms.PictureBox()
        Me.pbLE0 = New System.Windows.Forms.PictureBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnMoreInfo = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.lstScale = New System.Windows.Forms.ListBox()
        Me.lstChord = New System.Windows.Forms.ListBox()
        Me.pbHE2 = New System.Windows.Forms.PictureBox()
        Me.pbB2 = New System.Windows.Forms.PictureBox()
        Me.pbG2 = New System.Windows.Forms.PictureBox()
        Me.pbD2 = New System.Windows.Forms.PictureBox()
        Me.pbA2 = New System.Windows.Forms.PictureBox()
        Me.pbLE2 = New System.Windows.Forms.PictureBox()
        Me.pbHE3 = New System.Windows.Forms.PictureBox()
        Me.pbB3 = New System.Windows.Forms.PictureBox()
        Me.pbG3 = New System.Windows.Forms.PictureBox()
        Me.pbD3 = New System.Windows.Forms.PictureBox()
        Me.pbA3 = New System.Windows.Forms.PictureBox()
        Me.pbLE3 = New System.Windows.Forms.PictureBox()
        Me.pbHE4 = New System.Windows.Forms.PictureBox()
        Me.pbB4 = New System.Windows.Forms.PictureBox()
        Me.pbG4 = New System.Windows.Forms.PictureBox()
        Me.pbD4 = New System.Windows.Forms.PictureBox()
        Me.pbA4 = New System.Windows.Forms.PictureBox()
        Me.pbLE4 = New System.Windows.Forms.PictureBox()
        Me.pbHE5 = New System.Windows.Forms.PictureBox()
        Me.pbB5 = New System.Windows.Forms.PictureBox()
        Me.pbG5 = New System.Windows.Forms.PictureBox()
        Me.pbD5 = New System.Windows.Forms.PictureBox()
        Me.pbA5 = New System.Windows.Forms.PictureBox()
        Me.pbLE5 = New System.Windows.Forms.PictureBox()
        Me.pbHE6 = New System.Windows.Forms.PictureBox()
        Me.pbB6 = New System.Windows.Forms.PictureBox()
        Me.pbG6 = New System.Windows.Forms.PictureBox()
        Me.pbD6 = New System.Windows.Forms.PictureBox()
        Me.pbA6 = New System.Windows.Forms.PictureBox()
        Me.pbLE6 = New System.Windows.Forms.PictureBox()
        Me.pbHE7 = New System.Windows.Forms.PictureBox()
        Me.pbB7 = New System.Windows.Forms.PictureBox()
        Me.pbG7 = New System.Windows.Forms.PictureBox()
        Me.pbD7 = New System.Windows.Forms.PictureBox()
        Me.pbA7 = New System.Windows.Forms.PictureBox()
        Me.pbLE7 = New System.Windows.Forms.PictureBox()
        Me.pbHE8 = New System.Windows.Forms.PictureBox()
        Me.pbB8 = New System.Windows.Forms.PictureBox()
        Me.pbG8 = New System.Windows.Forms.PictureBox()
        Me.pbD8 = New System.Windows.Forms.PictureBox()
        Me.pbA8 = New System.Windows.Forms.PictureBox()
        Me.pbLE8 = New System.Windows.Forms.PictureBox()
        Me.pbHE9 = New System.Windows.Forms.PictureBox()
        Me.pbB9 = New System.Windows.Forms.PictureBox()
        Me.pbG9 = New System.Windows.Forms.PictureBox()
        Me.pbD9 = New System.Windows.Forms.PictureBox()
        Me.pbA9 = New System.Windows.Forms.PictureBox()
        Me.pbLE9 = New System.Windows.Forms.PictureBox()
        Me.pbHE10 = New System.Windows.Forms.PictureBox()
        Me.pbB10 = New System.Windows.Forms.PictureBox()
        Me.pbG10 = New System.Windows.Forms.PictureBox()
        Me.pbD10 = New System.Windows.Forms.PictureBox()
        Me.pbA10 = New System.Windows.Forms.PictureBox()
        Me.pbLE10 = New System.Windows.Forms.PictureBox()
        Me.pbHE11 = New System.Windows.Forms.PictureBox()
        Me.pbB11 = New System.Windows.Forms.PictureBox()
        Me.pbG11 = New System.Windows.Forms.PictureBox()
        Me.pbD11 = New System.Windows.Forms.PictureBox()
        Me.pbA11 = New System.Windows.Forms.PictureBox()
        Me.pbLE11 = New System.Windows.Forms.PictureBox()
        Me.pbHE12 = New System.Windows.Forms.PictureBox()
        Me.pbB12 = New System.Windows.Forms.PictureBox()
        Me.pbG12 = New System.Windows.Forms.PictureBox()
        Me.pbD12 = New System.Windows.Forms.PictureBox()
        Me.pbA12 = New System.Windows.Forms.PictureBox()
        Me.pbLE12 = New System.Windows.Forms.PictureBox()
        Me.pbHE13 = New System.Windows.Forms.PictureBox()
        Me.pbB13 = New System.Windows.Forms.PictureBox()
        Me.pbG13 = New System.Windows.Forms.PictureBox()
        Me.pbD13 = New System.Windows.Forms.PictureBox()
        Me.pbA13 = New System.Windows.Forms.PictureBox()
        Me.pbLE13 = New System.Windows.Forms.PictureBox()
        Me.pbHE14 = New System.Windows.Forms.PictureBox()
        Me.pbB14 = New System.Windows.Forms.PictureBox()
        Me.pbG14 = New System.Windows.Forms.PictureBox()
        Me.pbD14 = New System.Windows.Forms.PictureBox()
        Me.pbA14 = New System.Windows.Forms.PictureBox()
        Me.pbLE14 = New System.Windows.Forms.PictureBox()
        Me.pbHE15 = New System.Windows.Forms.PictureBox()
        Me.pbB15 = New System.Windows.Forms.PictureBox()
        Me.pbG15 = New System.Windows.Forms.PictureBox()
        Me.pbD15 = New System.Windows.Forms.PictureBox()
        Me.pbA15 = New System.Windows.Forms.PictureBox()
        Me.pbLE15 = New System.Windows.Forms.PictureBox()
        Me.pb0 = New System.Windows.Forms.PictureBox()
        Me.tCloseTime = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(680, 112)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'pbHE1
        '
        Me.pbHE1.Image = CType(resources.GetObject("pbHE1.Image"), System.Drawing.Image)
        Me.pbHE1.Location = New System.Drawing.Point(60, 4)
        Me.pbHE1.Name = "pbHE1"
        Me.pbHE1.Size = New System.Drawing.Size(14, 14)
        Me.pbHE1.TabIndex = 37
        Me.pbHE1.TabStop = False
        Me.pbHE1.Visible = False
        '
        'pbB1
        '
        Me.pbB1.Image = CType(resources.GetObject("pbB1.Image"), System.Drawing.Image)
        Me.pbB1.Location = New System.Drawing.Point(60, 22)
        Me.pbB1.Name = "pbB1"
        Me.pbB1.Size = New System.Drawing.Size(14, 14)
        Me.pbB1.TabIndex = 36
        Me.pbB1.TabStop = False
        Me.pbB1.Visible = False
        '
        'pbG1
        '
        Me.pbG1.Image = CType(resources.GetObject("pbG1.Image"), System.Drawing.Image)
        Me.pbG1.Location = New System.Drawing.Point(60, 40)
        Me.pbG1.Name = "pbG1"
        Me.pbG1.Size = New System.Drawing.Size(14, 14)
        Me.pbG1.TabIndex = 35
        Me.pbG1.TabStop = False
        Me.pbG1.Visible = False
        '
        'pbD1
        '
        Me.pbD1.Image = CType(resources.GetObject("pbD1.Image"), System.Drawing.Image)
        Me.pbD1.Location = New System.Drawing.Point(60, 58)
        Me.pbD1.Name = "pbD1"
        Me.pbD1.Size = New System.Drawing.Size(14, 14)
        Me.pbD1.TabIndex = 34
        Me.pbD1.TabStop = False
        Me.pbD1.Visible = False
        '
        'pbA1
        '
        Me.pbA1.Image = CType(resources.GetObject("pbA1.Image"), System.Drawing.Image)
        Me.pbA1.Location = New System.Drawing.Point(60, 75)
        Me.pbA1.Name = "pbA1"
        Me.pbA1.Size = New System.Drawing.Size(14, 14)
        Me.pbA1.TabIndex = 33
        Me.pbA1.TabStop = False
        Me.pbA1.Visible = False
        '
        'pbLE1
        '
        Me.pbLE1.Image = CType(resources.GetObject("pbLE1.Image"), System.Drawing.Image)
        Me.pbLE1.Location = New System.Drawing.Point(60, 92)
        Me.pbLE1.Name = "pbLE1"
        Me.pbLE1.Size = New System.Drawing.Size(14, 14)
        Me.pbLE1.TabIndex = 32
        Me.pbLE1.TabStop = False
        Me.pbLE1.Visible = False
        '
        'pbHE0
        '
        Me.pbHE0.BackColor = System.Drawing.Color.Transparent
        Me.pbHE0.Image = CType(resources.GetObject("pbHE0.Image"), System.Drawing.Image)
        Me.pbHE0.Location = New System.Drawing.Point(29, 4)
        Me.pbHE0.Name = "pbHE0"
        Me.pbHE0.Size = New System.Drawing.Size(12, 12)
        Me.pbHE0.TabIndex = 31
        Me.pbHE0.TabStop = False
        '
        'pbB0
        '
        Me.pbB0.BackColor = System.Drawing.Color.Transparent
        Me.pbB0.Image = CType(resources.GetObject("pbB0.Image"), System.Drawing.Image)
        Me.pbB0.Location = New System.Drawing.Point(29, 22)
        Me.pbB0.Name = "pbB0"
        Me.pbB0.Size = New System.Drawing.Size(12, 12)
        Me.pbB0.TabIndex = 30
        Me.pbB0.TabStop = False
        '
        'pbG0
        '
        Me.pbG0.BackColor = System.Drawing.Color.Transparent
        Me.pbG0.BackgroundImage = CType(resources.GetObject("pbG0.BackgroundImage"), System.Drawing.Image)
        Me.pbG0.Location = New System.Drawing.Point(29, 40)
        Me.pbG0.Name = "pbG0"
        Me.pbG0.Size = New System.Drawing.Size(12, 12)
        Me.pbG0.TabIndex = 29
        Me.pbG0.TabStop = False
        '
        'pbD0
        '
        Me.pbD0.BackColor = System.Drawing.Color.Transparent
        Me.pbD0.Image = CType(resources.GetObject("pbD0.Image"), System.Drawing.Image)
        Me.pbD0.Location = New System.Drawing.Point(29, 58)
        Me.pbD0.Name = "pbD0"
        Me.pbD0.Size = New System.Drawing.Size(12, 12)
        Me.pbD0.TabIndex = 28
        Me.pbD0.TabStop = False
        '
        'pbA0
        '
        Me.pbA0.BackColor = System.Drawing.Color.Transparent
        Me.pbA0.Image = CType(resources.GetObject("pbA0.Image"), System.Drawing.Image)
        Me.pbA0.Location = New System.Drawing.Point(29, 75)
        Me.pbA0.Name = "pbA0"
        Me.pbA0.Size = New System.Drawing.Size(12, 12)
        Me.pbA0.TabIndex = 27
        Me.pbA0.TabStop = False
        '
        'pbLE0
        '
        Me.pbLE0.BackColor = System.Drawing.Color.Transparent
        Me.pbLE0.Image = CType(resources.GetObject("pbLE0.Image"), System.Drawing.Image)
        Me.pbLE0.Location = New System.Drawing.Point(29, 94)
        Me.pbLE0.Name = "pbLE0"
        Me.pbLE0.Size = New System.Drawing.Size(12, 12)
        Me.pbLE0.TabIndex = 26
        Me.pbLE0.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(544, 208)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(128, 48)
        Me.btnClose.TabIndex = 49
        Me.btnClose.Text = "&Close"
        '
        'btnMoreInfo
        '
        Me.btnMoreInfo.Enabled = False
        Me.btnMoreInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMoreInfo.Location = New System.Drawing.Point(544, 120)
        Me.btnMoreInfo.Name = "btnMoreInfo"
        Me.btnMoreInfo.Size = New System.Drawing.Size(128, 48)
        Me.btnMoreInfo.TabIndex = 47
        Me.btnMoreInfo.Text = "&More Info"
        '
        'btnReset
        '
        Me.btnReset.Enabled = False
        Me.btnReset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReset.Location = New System.Drawing.Point(544, 168)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(128, 40)
        Me.btnReset.TabIndex = 48
        Me.btnReset.Text = "&Reset"
        '
        'lstScale
        '
        Me.lstScale.Items.AddRange(New Object() {"Major", "Harmonic Minor", "Melodic Minor (Ascending)", "Melodic Minor (Descending)", "Chromatic", "Whole Tone", "Pentatonic Major", "Pentatonic Minor", "Pentatonic Blues", "Pentatonic Neutral", "Octatonic (H - W)", "Octatonic (W - H)", "Ionian", "Dorian", "Phrygian", "Lydian", "Lydian Augmented", "Lydian Minor", "Lydian Diminished", "Mixodylian", "Aeolian", "Locrian", "Algerian", "Altered", "Arabian (a)", "Arabian (b)", "Augmented", "Auxiliary Diminished", "Auxiliary Augmented", "Auxiliary Diminished Blues", "Balinese", "Blues", "Byzantine", "Chinese", "Chinese Mongolian", "Diatonic", "Diminished", "Diminished, Half", "Diminished, Whole", "Diminished Whole Tone", "Dominant Seventh", "Double Harmonic", "Egyptian", "Eight Tone Spanish", "Enigmatic", "Ethiopian (A raray)", "Ethiopian (Geez & Ezel)", "Half Diminished (Locrian)", "Half Diminished #2 (Locrian #2)", "Hawaiian", "Hindu", "Hindustan", "Hirajoshi", "Hungarian Major", "Hungarian Gypsy", "Hungarian Gypsy Persian", "Hungarian Minor", "Japanese (A)", "Japanese (B)", "Japanese (Ichikosucho)", "Japanese (Taishikicho)", "Javaneese", "Jewish (Adonai Malakh)", "Jewish (Ahaba Rabba)", "Jewish (Magen Abot)", "Kumoi", "Leading Whole Tone", "Major Locrian", "Mohammedan", "Natural Minor", "Neopolitan", "Neopolitan Major", "Neopoitan Minor", "Nine Tone Scale", "Oriental (a)", "Oriental (b)", "Overtone", "Overtone Dominant", "Pelog", "Persian", "Prometheus", "Prometheus Neopolitan", "Roumanian Minor", "Six Tone Symmetrical", "Spanish Gypsy", "Super Locrian"})
        Me.lstScale.Location = New System.Drawing.Point(208, 120)
        Me.lstScale.Name = "lstScale"
        Me.lstScale.Size = New System.Drawing.Size(328, 134)
        Me.lstScale.TabIndex = 45
        '
        'lstChord
        '
        Me.lstChord.Items.AddRange(New Object() {"A", "A# - Bb", "B", "C", "C# - Db", "D", "D# - Eb", "E", "F", "F# - Gb", "G", "G# - Ab"})
        Me.lstChord.Location = New System.Drawing.Point(8, 120)
        Me.lstChord.Name = "lstChord"
        Me.lstChord.Size = New System.Drawing.Size(184, 134)
        Me.lstChord.TabIndex = 44
        '
        'pbHE2
        '
        Me.pbHE2.Image = CType(resources.GetObject("pbHE2.Image"), System.Drawing.Image)
        Me.pbHE2.Location = New System.Drawing.Point(104, 4)
        Me.pbHE2.Name = "pbHE2"
        Me.pbHE2.Size = New System.Drawing.Size(14, 14)
        Me.pbHE2.TabIndex = 55
        Me.pbHE2.TabStop = False
        Me.pbHE2.Visible = False
        '
        'pbB2
        '
        Me.pbB2.Image = CType(resources.GetObject("pbB2.Image"), System.Drawing.Image)
        Me.pbB2.Location = New System.Drawing.Point(104, 22)
        Me.pbB2.Name = "pbB2"
        Me.pbB2.Size = New System.Drawing.Size(14, 14)
        Me.pbB2.TabIndex = 54
        Me.pbB2.TabStop = False
        Me.pbB2.Visible = False
        '
        'pbG2
        '
        Me.pbG2.Image = CType(resources.GetObject("pbG2.Image"), System.Drawing.Image)
        Me.pbG2.Location = New System.Drawing.Point(104, 40)
        Me.pbG2.Name = "pbG2"
        Me.pbG2.Size = New System.Drawing.Size(14, 14)
        Me.pbG2.TabIndex = 53
        Me.pbG2.TabStop = False
        Me.pbG2.Visible = False
        '
        'pbD2
        '
        Me.pbD2.Image = CType(resources.GetObject("pbD2.Image"), System.Drawing.Image)
        Me.pbD2.Location = New System.Drawing.Point(104, 58)
        Me.pbD2.Name = "pbD2"
        Me.pbD2.Size = New System.Drawing.Size(14, 14)
        Me.pbD2.TabIndex = 52
        Me.pbD2.TabStop = False
        Me.pbD2.Visible = False
        '
        'pbA2
        '
        Me.pbA2.Image = CType(resources.GetObject("pbA2.Image"), System.Drawing.Image)
        Me.pbA2.Location = New System.Drawing.Point(104, 75)
        Me.pbA2.Name = "pbA2"
        Me.pbA2.Size = New System.Drawing.Size(14, 14)
        Me.pbA2.TabIndex = 51
        Me.pbA2.TabStop = False
        Me.pbA2.Visible = False
        '
        'pbLE2
        '
        Me.pbLE2.Image = CType(resources.GetObject("pbLE2.Image"), System.Drawing.Image)
        Me.pbLE2.Location = New System.Drawing.Point(104, 92)
        Me.pbLE2.Name = "pbLE2"
        Me.pbLE2.Size = New System.Drawing.Size(14, 14)
        Me.pbLE2.TabIndex = 50
        Me.pbLE2.TabStop = False
        Me.pbLE2.Visible = False
        '
        'pbHE3
        '
        Me.pbHE3.Image = CType(resources.GetObject("pbHE3.Image"), System.Drawing.Image)
        Me.pbHE3.Location = New System.Drawing.Point(144, 4)
        Me.pbHE3.Name = "pbHE3"
        Me.pbHE3.Size = New System.Drawing.Size(14, 14)
        Me.pbHE3.TabIndex = 61
        Me.pbHE3.TabStop = False
        Me.pbHE3.Visible = False
        '
        'pbB3
        '
        Me.pbB3.Image = CType(resources.GetObject("pbB3.Image"), System.Drawing.Image)
        Me.pbB3.Location = New System.Drawing.Point(144, 22)
        Me.pbB3.Name = "pbB3"
        Me.pbB3.Size = New System.Drawing.Size(14, 14)
        Me.pbB3.TabIndex = 60
        Me.pbB3.TabStop = False
        Me.pbB3.Visible = False
        '
        'pbG3
        '
        Me.pbG3.Image = CType(resources.GetObject("pbG3.Image"), System.Drawing.Image)
        Me.pbG3.Location = New System.Drawing.Point(144, 40)
        Me.pbG3.Name = "pbG3"
        Me.pbG3.Size = New System.Drawing.Size(14, 14)
        Me.pbG3.TabIndex = 59
        Me.pbG3.TabStop = False
        Me.pbG3.Visible = False
        '
        'pbD3
        '
        Me.pbD3.Image = CType(resources.GetObject("pbD3.Image"), System.Drawing.Image)
        Me.pbD3.Location = New System.Drawing.Point(144, 58)
        Me.pbD3.Name = "pbD3"
        Me.pbD3.Size = New System.Drawing.Size(14, 14)
        Me.pbD3.TabIndex = 58
        Me.pbD3.TabStop = False
        Me.pbD3.Visible = False
        '
        'pbA3
        '
        Me.pbA3.Image = CType(resources.GetObject("pbA3.Image"), System.Drawing.Image)
        Me.pbA3.Location = New System.Drawing.Point(144, 75)
        Me.pbA3.Name = "pbA3"
        Me.pbA3.Size = New System.Drawing.Size(14, 14)
        Me.pbA3.TabIndex = 57
        Me.pbA3.TabStop = False
        Me.pbA3.Visible = False
        '
        'pbLE3
        '
        Me.pbLE3.Image = CType(resources.GetObject("pbLE3.Image"), System.Drawing.Image)
        Me.pbLE3.Location = New System.Drawing.Point(144, 92)
        Me.pbLE3.Name = "pbLE3"
        Me.pbLE3.Size = New System.Drawing.Size(14, 14)
        Me.pbLE3.TabIndex = 56
        Me.pbLE3.TabStop = False
        Me.pbLE3.Visible = False
        '
        'pbHE4
        '
        Me.pbHE4.Image = CType(resources.GetObject("pbHE4.Image"), System.Drawing.Image)
        Me.pbHE4.Location = New System.Drawing.Point(184, 4)
        Me.pbHE4.Name = "pbHE4"
        Me.pbHE4.Size = New System.Drawing.Size(14, 14)
        Me.pbHE4.TabIndex = 67
        Me.pbHE4.TabStop = False
        Me.pbHE4.Visible = False
        '
        'pbB4
        '
        Me.pbB4.Image = CType(resources.GetObject("pbB4.Image"), System.Drawing.Image)
        Me.pbB4.Location = New System.Drawing.Point(184, 22)
        Me.pbB4.Name = "pbB4"
        Me.pbB4.Size = New System.Drawing.Size(14, 14)
        Me.pbB4.TabIndex = 66
        Me.pbB4.TabStop = False
        Me.pbB4.Visible = False
        '
        'pbG4
        '
        Me.pbG4.Image = CType(resources.GetObject("pbG4.Image"), System.Drawing.Image)
        Me.pbG4.Location = New System.Drawing.Point(184, 40)
        Me.pbG4.Name = "pbG4"
        Me.pbG4.Size = New System.Drawing.Size(14, 14)
        Me.pbG4.TabIndex = 65
        Me.pbG4.TabStop = False
        Me.pbG4.Visible = False
        '
        'pbD4
        '
        Me.pbD4.Image = CType(resources.GetObject("pbD4.Image"), System.Drawing.Image)
        Me.pbD4.Location = New System.Drawing.Point(184, 58)
        Me.pbD4.Name = "pbD4"
        Me.pbD4.Size = New System.Drawing.Size(14, 14)
        Me.pbD4.TabIndex = 64
        Me.pbD4.TabStop = False
        Me.pbD4.Visible = False
        '
        'pbA4
        '
        Me.pbA4.Image = CType(resources.GetObject("pbA4.Image"), System.Drawing.Image)
        Me.pbA4.Location = New System.Drawing.Point(184, 75)
        Me.pbA4.Name = "pbA4"
        Me.pbA4.Size = New System.Drawing.Size(14, 14)
        Me.pbA4.TabIndex = 63
        Me.pbA4.TabStop = False
        Me.pbA4.Visible = False
        '
        'pbLE4
        '
        Me.pbLE4.Image = CType(resources.GetObject("pbLE4.Image"), System.Drawing.Image)
        Me.pbLE4.Location = New System.Drawing.Point(184, 92)
        Me.pbLE4.Name = "pbLE4"
        Me.pbLE4.Size = New System.Drawing.Size(14, 14)
        Me.pbLE4.TabIndex = 62
        Me.pbLE4.TabStop = False
        Me.pbLE4.Visible = False
        '
        'pbHE5
        '
        Me.pbHE5.Image = CType(resources.GetObject("pbHE5.Image"), System.Drawing.Image)
        Me.pbHE5.Location = New System.Drawing.Point(232, 4)
        Me.pbHE5.Name = "pbHE5"
        Me.pbHE5.Size = New System.Drawing.Size(14, 14)
        Me.pbHE5.TabIndex = 73
        Me.pbHE5.TabStop = False
        Me.pbHE5.Visible = False
        '
        'pbB5
        '
        Me.pbB5.Image = CType(resources.GetObject("pbB5.Image"), System.Drawing.Image)
        Me.pbB5.Location = New System.Drawing.Point(232, 22)
        Me.pbB5.Name = "pbB5"
        Me.pbB5.Size = New System.Drawing.Size(14, 14)
        Me.pbB5.TabIndex = 72
        Me.pbB5.TabStop = False
        Me.pbB5.Visible = False
        '
        'pbG5
        '
        Me.pbG5.Image = CType(resources.GetObject("pbG5.Image"), System.Drawing.Image)
        Me.pbG5.Location = New System.Drawing.Point(232, 40)
        Me.pbG5.Name = "pbG5"
        Me.pbG5.Size = New System.Drawing.Size(14, 14)
        Me.pbG5.TabIndex = 71
        Me.pbG5.TabStop = False
        Me.pbG5.Visible = False
        '
        'pbD5
        '
        Me.pbD5.Image = CType(resources.GetObject("pbD5.Image"), System.Drawing.Image)
        Me.pbD5.Location = New System.Drawing.Point(232, 58)
        Me.pbD5.Name = "pbD5"
        Me.pbD5.Size = New System.Drawing.Size(14, 14)
        Me.pbD5.TabIndex = 70
        Me.pbD5.TabStop = False
        Me.pbD5.Visible = False
        '
        'pbA5
        '
        Me.pbA5.Image = CType(resources.GetObject("pbA5.Image"), System.Drawing.Image)
        Me.pbA5.Location = New System.Drawing.Point(232, 75)
        Me.pbA5.Name = "pbA5"
        Me.pbA5.Size = New System.Drawing.Size(14, 14)
        Me.pbA5.TabIndex = 69
        Me.pbA5.TabStop = False
        Me.pbA5.Visible = False
        '
        'pbLE5
        '
        Me.pbLE5.Image = CType(resources.GetObject("pbLE5.Image"), System.Drawing.Image)
        Me.pbLE5.Location = New System.Drawing.Point(232, 92)
        Me.pbLE5.Name = "pbLE5"
        Me.pbLE5.Size = New System.Drawing.Size(14, 14)
        Me.pbLE5.TabIndex = 68
        Me.pbLE5.TabStop = False
        Me.pbLE5.Visible = False
        '
        'pbHE6
        '
        Me.pbHE6.Image = CType(resources.GetObject("pbHE6.Image"), System.Drawing.Image)
        Me.pbHE6.Location = New System.Drawing.Point(272, 4)
        Me.pbHE6.Name = "pbHE6"
        Me.pbHE6.Size = New System.Drawing.Size(14, 14)
        Me.pbHE6.TabIndex = 79
        Me.pbHE6.TabStop = False
        Me.pbHE6.Visible = False
        '
        'pbB6
        '
        Me.pbB6.Image = CType(resources.GetObject("pbB6.Image"), System.Drawing.Image)
        Me.pbB6.Location = New System.Drawing.Point(272, 22)
        Me.pbB6.Name = "pbB6"
        Me.pbB6.Size = New System.Drawing.Size(14, 14)
        Me.pbB6.TabIndex = 78
        Me.pbB6.TabStop = False
        Me.pbB6.Visible = False
        '
        'pbG6
        '
        Me.pbG6.Image = CType(resources.GetObject("pbG6.Image"), System.Drawing.Image)
        Me.pbG6.Location = New System.Drawing.Point(272, 40)
        Me.pbG6.Name = "pbG6"
        Me.pbG6.Size = New System.Drawing.Size(14, 14)
        Me.pbG6.TabIndex = 77
        Me.pbG6.TabStop = False
        Me.pbG6.Visible = False
        '
        'pbD6
        '
        Me.pbD6.Image = CType(resources.GetObject("pbD6.Image"), System.Drawing.Image)
        Me.pbD6.Location = New System.Drawing.Point(272, 58)
        Me.pbD6.Name = "pbD6"
        Me.pbD6.Size = New System.Drawing.Size(14, 14)
        Me.pbD6.TabIndex = 76
        Me.pbD6.TabStop = False
        Me.pbD6.Visible = False
        '
        'pbA6
        '
        Me.pbA6.Image = CType(resources.GetObject("pbA6.Image"), System.Drawing.Image)
        Me.pbA6.Location = New System.Drawing.Point(272, 75)
        Me.pbA6.Name = "pbA6"
        Me.pbA6.Size = New System.Drawing.Size(14, 14)
        Me.pbA6.TabIndex = 75
        Me.pbA6.TabStop = False
        Me.pbA6.Visible = False
        '
        'pbLE6
        '
        Me.pbLE6.Image = CType(resources.GetObject("pbLE6.Image"), System.Drawing.Image)
        Me.pbLE6.Location = New System.Drawing.Point(272, 92)
        Me.pbLE6.Name = "pbLE6"
        Me.pbLE6.Size = New System.Drawing.Size(14, 14)
        Me.pbLE6.TabIndex = 74
        Me.pbLE6.TabStop = False
        Me.pbLE6.Visible = False
        '
        'pbHE7
        '
        Me.pbHE7.Image = CType(resources.GetObject("pbHE7.Image"), System.Drawing.Image)
        Me.pbHE7.Location = New System.Drawing.Point(312, 4)
        Me.pbHE7.Name = "pbHE7"
        Me.pbHE7.Size = New System.Drawing.Size(14, 14)
        Me.pbHE7.TabIndex = 85
        Me.pbHE7.TabStop = False
        Me.pbHE7.Visible = False
        '
        'pbB7
        '
        Me.pbB7.Image = CType(resources.GetObject("pbB7.Image"), System.Drawing.Image)
        Me.pbB7.Location = New System.Drawing.Point(312, 22)
        Me.pbB7.Name = "pbB7"
        Me.pbB7.Size = New System.Drawing.Size(14, 14)
        Me.pbB7.TabIndex = 84
        Me.pbB7.TabStop = False
        Me.pbB7.Visible = False
        '
        'pbG7
        '
        Me.pbG7.Image = CType(resources.GetObject("pbG7.Image"), System.Drawing.Image)
        Me.pbG7.Location = New System.Drawing.Point(312, 40)
        Me.pbG7.Name = "pbG7"
        Me.pbG7.Size = New System.Drawing.Size(14, 14)
        Me.pbG7.TabIndex = 83
        Me.pbG7.TabStop = False
        Me.pbG7.Visible = False
        '
        'pbD7
        '
        Me.pbD7.Image = CType(resources.GetObject("pbD7.Image"), System.Drawing.Image)
        Me.pbD7.Location = New System.Drawing.Point(312, 58)
        Me.pbD7.Name = "pbD7"
        Me.pbD7.Size = New System.Drawing.Size(14, 14)
        Me.pbD7.TabIndex = 82
        Me.pbD7.TabStop = False
        Me.pbD7.Visible = False
        '
        'pbA7
        '
        Me.pbA7.Image = CType(resources.GetObject("pbA7.Image"), System.Drawing.Image)
        Me.pbA7.Location = New System.Drawing.Point(312, 75)
        Me.pbA7.Name = "pbA7"
        Me.pbA7.Size = New System.Drawing.Size(14, 14)
        Me.pbA7.TabIndex = 81
        Me.pbA7.TabStop = False
        Me.pbA7.Visible = False
        '
        'pbLE7
        '
        Me.pbLE7.Image = CType(resources.GetObject("pbLE7.Image"), System.Drawing.Image)
        Me.pbLE7.Location = New System.Drawing.Point(312, 92)
        Me.pbLE7.Name = "pbLE7"
        Me.pbLE7.Size = New System.Drawing.Size(14, 14)
        Me.pbLE7.TabIndex = 80
        Me.pbLE7.TabStop = False
        Me.pbLE7.Visible = False
        '
        'pbHE8
        '
        Me.pbHE8.Image = CType(resources.GetObject("pbHE8.Image"), System.Drawing.Image)
        Me.pbHE8.Location = New System.Drawing.Point(354, 4)
        Me.pbHE8.Name = "pbHE8"
        Me.pbHE8.Size = New System.Drawing.Size(14, 14)
        Me.pbHE8.TabIndex = 91
        Me.pbHE8.TabStop = False
        Me.pbHE8.Visible = False
        '
        'pbB8
        '
        Me.pbB8.Image = CType(resources.GetObject("pbB8.Image"), System.Drawing.Image)
        Me.pbB8.Location = New System.Drawing.Point(354, 22)
        Me.pbB8.Name = "pbB8"
        Me.pbB8.Size = New System.Drawing.Size(14, 14)
        Me.pbB8.TabIndex = 90
        Me.pbB8.TabStop = False
        Me.pbB8.Visible = False
        '
        'pbG8
        '
        Me.pbG8.Image = CType(resources.GetObject("pbG8.Image"), System.Drawing.Image)
        Me.pbG8.Location = New System.Drawing.Point(354, 40)
        Me.pbG8.Name = "pbG8"
        Me.pbG8.Size = New System.Drawing.Size(14, 14)
        Me.pbG8.TabIndex = 89
        Me.pbG8.TabStop = False
        Me.pbG8.Visible = False
        '
        'pbD8
        '
        Me.pbD8.Image = CType(resources.GetObject("pbD8.Image"), System.Drawing.Image)
        Me.pbD8.Location = New System.Drawing.Point(354, 58)
        Me.pbD8.Name = "pbD8"
        Me.pbD8.Size = New System.Drawing.Size(14, 14)
        Me.pbD8.TabIndex = 88
        Me.pbD8.TabStop = False
        Me.pbD8.Visible = False
        '
        'pbA8
        '
        Me.pbA8.Image = CType(resources.GetObject("pbA8.Image"), System.Drawing.Image)
        Me.pbA8.Location = New System.Drawing.Point(354, 75)
        Me.pbA8.Name = "pbA8"
        Me.pbA8.Size = New System.Drawing.Size(14, 14)
        Me.pbA8.TabIndex = 87
        Me.pbA8.TabStop = False
        Me.pbA8.Visible = False
        '
        'pbLE8
        '
        Me.pbLE8.Image = CType(resources.GetObject("pbLE8.Image"), System.Drawing.Image)
        Me.pbLE8.Location = New System.Drawing.Point(354, 92)
        Me.pbLE8.Name = "pbLE8"
        Me.pbLE8.Size = New System.Drawing.Size(14, 14)
        Me.pbLE8.TabIndex = 86
        Me.pbLE8.TabStop = False
        Me.pbLE8.Visible = False
        '
        'pbHE9
        '
        Me.pbHE9.Image = CType(resources.GetObject("pbHE9.Image"), System.Drawing.Image)
        Me.pbHE9.Location = New System.Drawing.Point(396, 4)
        Me.pbHE9.Name = "pbHE9"
        Me.pbHE9.Size = New System.Drawing.Size(14, 14)
        Me.pbHE9.TabIndex = 97
        Me.pbHE9.TabStop = False
        Me.pbHE9.Visible = False
        '
        'pbB9
        '
        Me.pbB9.Image = CType(resources.GetObject("pbB9.Image"), System.Drawing.Image)
        Me.pbB9.Location = New System.Drawing.Point(396, 22)
        Me.pbB9.Name = "pbB9"
        Me.pbB9.Size = New System.Drawing.Size(14, 14)
        Me.pbB9.TabIndex = 96
        Me.pbB9.TabStop = False
        Me.pbB9.Visible = False
        '
        'pbG9
        '
        Me.pbG9.Image = CType(resources.GetObject("pbG9.Image"), System.Drawing.Image)
        Me.pbG9.Location = New System.Drawing.Point(396, 40)
        Me.pbG9.Name = "pbG9"
        Me.pbG9.Size = New System.Drawing.Size(14, 14)
        Me.pbG9.TabIndex = 95
        Me.pbG9.TabStop = False
        Me.pbG9.Visible = False
        '
        'pbD9
        '
        Me.pbD9.Image = CType(resources.GetObject("pbD9.Image"), System.Drawing.Image)
        Me.pbD9.Location = New System.Drawing.Point(396, 58)
        Me.pbD9.Name = "pbD9"
        Me.pbD9.Size = New System.Drawing.Size(14, 14)
        Me.pbD9.TabIndex = 94
        Me.pbD9.TabStop = False
        Me.pbD9.Visible = False
        '
        'pbA9
        '
        Me.pbA9.Image = CType(resources.GetObject("pbA9.Image"), System.Drawing.Image)
        Me.pbA9.Location = New System.Drawing.Point(396, 75)
        Me.pbA9.Name = "pbA9"
        Me.pbA9.Size = New System.Drawing.Size(14, 14)
        Me.pbA9.TabIndex = 93
        Me.pbA9.TabStop = False
        Me.pbA9.Visible = False
        '
        'pbLE9
        '
        Me.pbLE9.Image = CType(resources.GetObject("pbLE9.Image"), System.Drawing.Image)
        Me.pbLE9.Location = New System.Drawing.Point(396, 92)
        Me.pbLE9.Name = "pbLE9"
        Me.pbLE9.Size = New System.Drawing.Size(14, 14)
        Me.pbLE9.TabIndex = 92
        Me.pbLE9.TabStop = False
        Me.pbLE9.Visible = False
        '
        'pbHE10
        '
        Me.pbHE10.Image = CType(resources.GetObject("pbHE10.Image"), System.Drawing.Image)
        Me.pbHE10.Location = New System.Drawing.Point(438, 4)
        Me.pbHE10.Name = "pbHE10"
        Me.pbHE10.Size = New System.Drawing.Size(14, 14)
        Me.pbHE10.TabIndex = 103
        Me.pbHE10.TabStop = False
        Me.pbHE10.Visible = False
        '
        'pbB10
        '
        Me.pbB10.Image = CType(resources.GetObject("pbB10.Image"), System.Drawing.Image)
        Me.pbB10.Location = New System.Drawing.Point(438, 22)
        Me.pbB10.Name = "pbB10"
        Me.pbB10.Size = New System.Drawing.Size(14, 14)
        Me.pbB10.TabIndex = 102
        Me.pbB10.TabStop = False
        Me.pbB10.Visible = False
        '
        'pbG10
        '
        Me.pbG10.Image = CType(resources.GetObject("pbG10.Image"), System.Drawing.Image)
        Me.pbG10.Location = New System.Drawing.Point(438, 40)
        Me.pbG10.Name = "pbG10"
        Me.pbG10.Size = New System.Drawing.Size(14, 14)
        Me.pbG10.TabIndex = 101
        Me.pbG10.TabStop = False
        Me.pbG10.Visible = False
        '
        'pbD10
        '
        Me.pbD10.Image = CType(resources.GetObject("pbD10.Image"), System.Drawing.Image)
        Me.pbD10.Location = New System.Drawing.Point(438, 58)
        Me.pbD10.Name = "pbD10"
        Me.pbD10.Size = New System.Drawing.Size(14, 14)
        Me.pbD10.TabIndex = 100
        Me.pbD10.TabStop = False
        Me.pbD10.Visible = False
        '
        'pbA10
        '
        Me.pbA10.Image = CType(resources.GetObject("pbA10.Image"), System.Drawing.Image)
        Me.pbA10.Location = New System.Drawing.Point(438, 75)
        Me.pbA10.Name = "pbA10"
        Me.pbA10.Size = New System.Drawing.Size(14, 14)
        Me.pbA10.TabIndex = 99
        Me.pbA10.TabStop = False
        Me.pbA10.Visible = False
        '
        'pbLE10
        '
        Me.pbLE10.Image = CType(resources.GetObject("pbLE10.Image"), System.Drawing.Image)
        Me.pbLE10.Location = New System.Drawing.Point(438, 92)
        Me.pbLE10.Name = "pbLE10"
        Me.pbLE10.Size = New System.Drawing.Size(14, 14)
        Me.pbLE10.TabIndex = 98
        Me.pbLE10.TabStop = False
        Me.pbLE10.Visible = False
        '
        'pbHE11
        '
        Me.pbHE11.Image = CType(resources.GetObject("pbHE11.Image"), System.Drawing.Image)
        Me.pbHE11.Location = New System.Drawing.Point(478, 4)
        Me.pbHE11.Name = "pbHE11"
        Me.pbHE11.Size = New System.Drawing.Size(14, 14)
        Me.pbHE11.TabIndex = 109
        Me.pbHE11.TabStop = False
        Me.pbHE11.Visible = False
        '
        'pbB11
        '
        Me.pbB11.Image = CType(resources.GetObject("pbB11.Image"), System.Drawing.Image)
        Me.pbB11.Location = New System.Drawing.Point(478, 22)
        Me.pbB11.Name = "pbB11"
        Me.pbB11.Size = New System.Drawing.Size(14, 14)
        Me.pbB11.TabIndex = 108
        Me.pbB11.TabStop = False
        Me.pbB11.Visible = False
        '
        'pbG11
        '
        Me.pbG11.Image = CType(resources.GetObject("pbG11.Image"), System.Drawing.Image)
        Me.pbG11.Location = New System.Drawing.Point(478, 40)
        Me.pbG11.Name = "pbG11"
        Me.pbG11.Size = New System.Drawing.Size(14, 14)
        Me.pbG11.TabIndex = 107
        Me.pbG11.TabStop = False
        Me.pbG11.Visible = False
        '
        'pbD11
        '
        Me.pbD11.Image = CType(resources.GetObject("pbD11.Image"), System.Drawing.Image)
        Me.pbD11.Location = New System.Drawing.Point(478, 58)
        Me.pbD11.Name = "pbD11"
        Me.pbD11.Size = New System.Drawing.Size(14, 14)
        Me.pbD11.TabIndex = 106
        Me.pbD11.TabStop = False
        Me.pbD11.Visible = False
        '
        'pbA11
        '
        Me.pbA11.Image = CType(resources.GetObject("pbA11.Image"), System.Drawing.Image)
        Me.pbA11.Location = New System.Drawing.Point(478, 75)
        Me.pbA11.Name = "pbA11"
        Me.pbA11.Size = New System.Drawing.Size(14, 14)
        Me.pbA11.TabIndex = 105
        Me.pbA11.TabStop = False
        Me.pbA11.Visible = False
        '
        'pbLE11
        '
        Me.pbLE11.Image = CType(resources.GetObject("pbLE11.Image"), System.Drawing.Image)
        Me.pbLE11.Location = New System.Drawing.Point(478, 92)
        Me.pbLE11.Name = "pbLE11"
        Me.pbLE11.Size = New System.Drawing.Size(14, 14)
        Me.pbLE11.TabIndex = 104
        Me.pbLE11.TabStop = False
        Me.pbLE11.Visible = False
        '
        'pbHE12
        '
        Me.pbHE12.Image = CType(resources.GetObject("pbHE12.Image"), System.Drawing.Image)
        Me.pbHE12.Location = New System.Drawing.Point(522, 4)
        Me.pbHE12.Name = "pbHE12"
        Me.pbHE12.Size = New System.Drawing.Size(14, 14)
        Me.pbHE12.TabIndex = 115
        Me.pbHE12.TabStop = False
        Me.pbHE12.Visible = False
        '
        'pbB12
        '
        Me.pbB12.Image = CType(resources.GetObject("pbB12.Image"), System.Drawing.Image)
        Me.pbB12.Location = New System.Drawing.Point(522, 22)
        Me.pbB12.Name = "pbB12"
        Me.pbB12.Size = New System.Drawing.Size(14, 14)
        Me.pbB12.TabIndex = 114
        Me.pbB12.TabStop = False
        Me.pbB12.Visible = False
        '
        'pbG12
        '
        Me.pbG12.Image = CType(resources.GetObject("pbG12.Image"), System.Drawing.Image)
        Me.pbG12.Location = New System.Drawing.Point(522, 40)
        Me.pbG12.Name = "pbG12"
        Me.pbG12.Size = New System.Drawing.Size(14, 14)
        Me.pbG12.TabIndex = 113
        Me.pbG12.TabStop = False
        Me.pbG12.Visible = False
        '
        'pbD12
        '
        Me.pbD12.Image = CType(resources.GetObject("pbD12.Image"), System.Drawing.Image)
        Me.pbD12.Location = New System.Drawing.Point(522, 58)
        Me.pbD12.Name = "pbD12"
        Me.pbD12.Size = New System.Drawing.Size(14, 14)
        Me.pbD12.TabIndex = 112
        Me.pbD12.TabStop = False
        Me.pbD12.Visible = False
        '
        'pbA12
        '
        Me.pbA12.Image = CType(resources.GetObject("pbA12.Image"), System.Drawing.Image)
        Me.pbA12.Location = New System.Drawing.Point(522, 75)
        Me.pbA12.Name = "pbA12"
        Me.pbA12.Size = New System.Drawing.Size(14, 14)
        Me.pbA12.TabIndex = 111
        Me.pbA12.TabStop = False
        Me.pbA12.Visible = False
        '
        'pbLE12
        '
        Me.pbLE12.Image = CType(resources.GetObject("pbLE12.Image"), System.Drawing.Image)
        Me.pbLE12.Location = New System.Drawing.Point(522, 92)
        Me.pbLE12.Name = "pbLE12"
        Me.pbLE12.Size = New System.Drawing.Size(14, 14)
        Me.pbLE12.TabIndex = 110
        Me.pbLE12.TabStop = False
        Me.pbLE12.Visible = False
        '
        'pbHE13
        '
        Me.pbHE13.Image = CType(resources.GetObject("pbHE13.Image"), System.Drawing.Image)
        Me.pbHE13.Location = New System.Drawing.Point(562, 4)
        Me.pbHE13.Name = "pbHE13"
        Me.pbHE13.Size = New System.Drawing.Size(14, 14)
        Me.pbHE13.TabIndex = 121
        Me.pbHE13.TabStop = False
        Me.pbHE13.Visible = False
        '
        'pbB13
        '
        Me.pbB13.Image = CType(resources.GetObject("pbB13.Image"), System.Drawing.Image)
        Me.pbB13.Location = New System.Drawing.Point(562, 22)
        Me.pbB13.Name = "pbB13"
        Me.pbB13.Size = New System.Drawing.Size(14, 14)
        Me.pbB13.TabIndex = 120
        Me.pbB13.TabStop = False
        Me.pbB13.Visible = False
        '
        'pbG13
        '
        Me.pbG13.Image = CType(resources.GetObject("pbG13.Image"), System.Drawing.Image)
        Me.pbG13.Location = New System.Drawing.Point(562, 40)
        Me.pbG13.Name = "pbG13"
        Me.pbG13.Size = New System.Drawing.Size(14, 14)
        Me.pbG13.TabIndex = 119
        Me.pbG13.TabStop = False
        Me.pbG13.Visible = False
        '
        'pbD13
        '
        Me.pbD13.Image = CType(resources.GetObject("pbD13.Image"), System.Drawing.Image)
        Me.pbD13.Location = New System.Drawing.Point(562, 58)
        Me.pbD13.Name = "pbD13"
        Me.pbD13.Size = New System.Drawing.Size(14, 14)
        Me.pbD13.TabIndex = 118
        Me.pbD13.TabStop = False
        Me.pbD13.Visible = False
        '
        'pbA13
        '
        Me.pbA13.Image = CType(resources.GetObject("pbA13.Image"), System.Drawing.Image)
        Me.pbA13.Location = New System.Drawing.Point(562, 75)
        Me.pbA13.Name = "pbA13"
        Me.pbA13.Size = New System.Drawing.Size(14, 14)
        Me.pbA13.TabIndex = 117
        Me.pbA13.TabStop = False
        Me.pbA13.Visible = False
        '
        'pbLE13
        '
        Me.pbLE13.Image = CType(resources.GetObject("pbLE13.Image"), System.Drawing.Image)
        Me.pbLE13.Location = New System.Drawing.Point(562, 92)
        Me.pbLE13.Name = "pbLE13"
        Me.pbLE13.Size = New System.Drawing.Size(14, 14)
        Me.pbLE13.TabIndex = 116
        Me.pbLE13.TabStop = False
        Me.pbLE13.Visible = False
        '
        'pbHE14
        '
        Me.pbHE14.Image = CType(resources.GetObject("pbHE14.Image"), System.Drawing.Image)
        Me.pbHE14.Location = New System.Drawing.Point(604, 4)
        Me.pbHE14.Name = "pbHE14"
        Me.pbHE14.Size = New System.Drawing.Size(14, 14)
        Me.pbHE14.TabIndex = 127
        Me.pbHE14.TabStop = False
        Me.pbHE14.Visible = False
        '
        'pbB14
        '
        Me.pbB14.Image = CType(resources.GetObject("pbB14.Image"), System.Drawing.Image)
        Me.pbB14.Location = New System.Drawing.Point(604, 22)
        Me.pbB14.Name = "pbB14"
        Me.pbB14.Size = New System.Drawing.Size(14, 14)
        Me.pbB14.TabIndex = 126
        Me.pbB14.TabStop = False
        Me.pbB14.Visible = False
        '
        'pbG14
        '
        Me.pbG14.Image = CType(resources.GetObject("pbG14.Image"), System.Drawing.Image)
        Me.pbG14.Location = New System.Drawing.Point(604, 40)
        Me.pbG14.Name = "pbG14"
        Me.pbG14.Size = New System.Drawing.Size(14, 14)
        Me.pbG14.TabIndex = 125
        Me.pbG14.TabStop = False
        Me.pbG14.Visible = False
        '
        'pbD14
        '
        Me.pbD14.Image = CType(resources.GetObject("pbD14.Image"), System.Drawing.Image)
        Me.pbD14.Location = New System.Drawing.Point(604, 58)
        Me.pbD14.Name = "pbD14"
        Me.pbD14.Size = New System.Drawing.Size(14, 14)
        Me.pbD14.TabIndex = 124
        Me.pbD14.TabStop = False
        Me.pbD14.Visible = False
        '
        'pbA14
        '
        Me.pbA14.Image = CType(resources.GetObject("pbA14.Image"), System.Drawing.Image)
        Me.pbA14.Location = New System.Drawing.Point(604, 75)
        Me.pbA14.Name = "pbA14"
        Me.pbA14.Size = New System.Drawing.Size(14, 14)
        Me.pbA14.TabIndex = 123
        Me.pbA14.TabStop = False
        Me.pbA14.Visible = False
        '
        'pbLE14
        '
        Me.pbLE14.Image = CType(resources.GetObject("pbLE14.Image"), System.Drawing.Image)
        Me.pbLE14.Location = New System.Drawing.Point(604, 92)
        Me.pbLE14.Name = "pbLE14"
        Me.pbLE14.Size = New System.Drawing.Size(14, 14)
        Me.pbLE14.TabIndex = 122
        Me.pbLE14.TabStop = False
        Me.pbLE14.Visible = False
        '
        'pbHE15
        '
        Me.pbHE15.Image = CType(resources.GetObject("pbHE15.Image"), System.Drawing.Image)
        Me.pbHE15.Location = New System.Drawing.Point(646, 4)
        Me.pbHE15.Name = "pbHE15"
        Me.pbHE15.Size = New System.Drawing.Size(14, 14)
        Me.pbHE15.TabIndex = 133
        Me.pbHE15.TabStop = False
        Me.pbHE15.Visible = False
        '
        'pbB15
        '
        Me.pbB15.Image = CType(resources.GetObject("pbB15.Image"), System.Drawing.Image)
        Me.pbB15.Location = New System.Drawing.Point(646, 22)
        Me.pbB15.Name = "pbB15"
        Me.pbB15.Size = New System.Drawing.Size(14, 14)
        Me.pbB15.TabIndex = 132
        Me.pbB15.TabStop = False
        Me.pbB15.Visible = False
        '
        'pbG15
        '
        Me.pbG15.Image = CType(resources.GetObject("pbG15.Image"), System.Drawing.Image)
        Me.pbG15.Location = New System.Drawing.Point(646, 40)
        Me.pbG15.Name = "pbG15"
        Me.pbG15.Size = New System.Drawing.Size(14, 14)
        Me.pbG15.TabIndex = 131
        Me.pbG15.TabStop = False
        Me.pbG15.Visible = False
        '
        'pbD15
        '
        Me.pbD15.Image = CType(resources.GetObject("pbD15.Image"), System.Drawing.Image)
        Me.pbD15.Location = New System.Drawing.Point(646, 58)
        Me.pbD15.Name = "pbD15"
        Me.pbD15.Size = New System.Drawing.Size(14, 14)
        Me.pbD15.TabIndex = 130
        Me.pbD15.TabStop = False
        Me.pbD15.Visible = False
        '
        'pbA15
        '
        Me.pbA15.Image = CType(resources.GetObject("pbA15.Image"), System.Drawing.Image)
        Me.pbA15.Location = New System.Drawing.Point(646, 75)
        Me.pbA15.Name = "pbA15"
        Me.pbA15.Size = New System.Drawing.Size(14, 14)
        Me.pbA15.TabIndex = 129
        Me.pbA15.TabStop = False
        Me.pbA15.Visible = False
        '
        'pbLE15
        '
        Me.pbLE15.Image = CType(resources.GetObject("pbLE15.Image"), System.Drawing.Image)
        Me.pbLE15.Location = New System.Drawing.Point(646, 92)
        Me.pbLE15.Name = "pbLE15"
        Me.pbLE15.Size = New System.Drawing.Size(14, 14)
        Me.pbLE15.TabIndex = 128
        Me.pbLE15.TabStop = False
        Me.pbLE15.Visible = False
        '
        'pb0
        '
        Me.pb0.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pb0.Location = New System.Drawing.Point(0, 104)
        Me.pb0.Name = "pb0"
        Me.pb0.Size = New System.Drawing.Size(8, 8)
        Me.pb0.TabIndex = 134
        Me.pb0.TabStop = False
        '
        'frmScales
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(680, 269)
        Me.Controls.Add(Me.pb0)
        Me.Controls.Add(Me.pbHE15)
        Me.Controls.Add(Me.pbB15)
        Me.Controls.Add(Me.pbG15)
        Me.Controls.Add(Me.pbD15)
        Me.Controls.Add(Me.pbA15)
        Me.Controls.Add(Me.pbLE15)
        Me.Controls.Add(Me.pbHE14)
        Me.Controls.Add(Me.pbB14)
        Me.Controls.Add(Me.pbG14)
        Me.Controls.Add(Me.pbD14)
        Me.Controls.Add(Me.pbA14)
        Me.Controls.Add(Me.pbLE14)
        Me.Controls.Add(Me.pbHE13)
        Me.Controls.Add(Me.pbB13)
        Me.Controls.Add(Me.pbG13)
        Me.Controls.Add(Me.pbD13)
        Me.Controls.Add(Me.pbA13)
        Me.Controls.Add(Me.pbLE13)
        Me.Controls.Add(Me.pbHE12)
        Me.Controls.Add(Me.pbB12)
        Me.Controls.Add(Me.pbG12)
        Me.Controls.Add(Me.pbD12)
        Me.Controls.Add(Me.pbA12)
        Me.Controls.Add(Me.pbLE12)
        Me.Controls.Add(Me.pbHE11)
        Me.Controls.Add(Me.pbB11)
        Me.Controls.Add(Me.pbG11)
        Me.Controls.Add(Me.pbD11)
        Me.Controls.Add(Me.pbA11)
        Me.Controls.Add(Me.pbLE11)
        Me.Controls.Add(Me.pbHE10)
        Me.Controls.Add(Me.pbB10)
        Me.Controls.Add(Me.pbG10)
        Me.Controls.Add(Me.pbD10)
        Me.Controls.Add(Me.pbA10)
        Me.Controls.Add(Me.pbLE10)
        Me.Controls.Add(Me.pbHE9)
        Me.Controls.Add(Me.pbB9)
        Me.Controls.Add(Me.pbG9)
        Me.Controls.Add(Me.pbD9)
        Me.Controls.Add(Me.pbA9)
        Me.Controls.Add(Me.pbLE9)
        Me.Controls.Add(Me.pbHE8)
        Me.Controls.Add(Me.pbB8)
        Me.Controls.Add(Me.pbG8)
        Me.Controls.Add(Me.pbD8)
        Me.Controls.Add(Me.pbA8)
        Me.Controls.Add(Me.pbLE8)
        Me.Controls.Add(Me.pbHE7)
        Me.Controls.Add(Me.pbB7)
        Me.Controls.Add(Me.pbG7)
        Me.Controls.Add(Me.pbD7)
        Me.Controls.Add(Me.pbA7)
        Me.Controls.Add(Me.pbLE7)
        Me.Controls.Add(Me.pbHE6)
        Me.Controls.Add(Me.pbB6)
        Me.Controls.Add(Me.pbG6)
        Me.Controls.Add(Me.pbD6)
        Me.Controls.Add(Me.pbA6)
        Me.Controls.Add(Me.pbLE6)
        Me.Controls.Add(Me.pbHE5)
        Me.Controls.Add(Me.pbB5)
        Me.Controls.Add(Me.pbG5)
        Me.Controls.Add(Me.pbD5)
        Me.Controls.Add(Me.pbA5)
        Me.Controls.Add(Me.pbLE5)
        Me.Controls.Add(Me.pbHE4)
        Me.Controls.Add(Me.pbB4)
        Me.Controls.Add(Me.pbG4)
        Me.Controls.Add(Me.pbD4)
        Me.Controls.Add(Me.pbA4)
        Me.Controls.Add(Me.pbLE4)
        Me.Controls.Add(Me.pbHE3)
        Me.Controls.Add(Me.pbB3)
        Me.Controls.Add(Me.pbG3)
        Me.Controls.Add(Me.pbD3)
        Me.Controls.Add(Me.pbA3)
        Me.Controls.Add(Me.pbLE3)
        Me.Controls.Add(Me.pbHE2)
        Me.Controls.Add(Me.pbB2)
        Me.Controls.Add(Me.pbG2)
        Me.Controls.Add(Me.pbD2)
        Me.Controls.Add(Me.pbA2)
        Me.Controls.Add(Me.pbLE2)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnMoreInfo)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.lstScale)
        Me.Controls.Add(Me.lstChord)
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
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmScales"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Scales"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
