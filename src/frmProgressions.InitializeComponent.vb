Partial Public Class frmProgressions
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.lstRoot = New System.Windows.Forms.ListBox
		Me.lstScale = New System.Windows.Forms.ListBox
		Me.lblScalelbl = New System.Windows.Forms.Label
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.lblScale = New System.Windows.Forms.Label
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.lblIIlbl = New System.Windows.Forms.Label
		Me.GroupBox4 = New System.Windows.Forms.GroupBox
		Me.lblVlbl = New System.Windows.Forms.Label
		Me.GroupBox5 = New System.Windows.Forms.GroupBox
		Me.lblIlbl = New System.Windows.Forms.Label
		Me.GroupBox6 = New System.Windows.Forms.GroupBox
		Me.lblIVlbl = New System.Windows.Forms.Label
		Me.GroupBox7 = New System.Windows.Forms.GroupBox
		Me.lblIIIlbl = New System.Windows.Forms.Label
		Me.GroupBox8 = New System.Windows.Forms.GroupBox
		Me.lblVIlbl = New System.Windows.Forms.Label
		Me.GroupBox9 = New System.Windows.Forms.GroupBox
		Me.lblVIIlbl = New System.Windows.Forms.Label
		Me.GroupBox10 = New System.Windows.Forms.GroupBox
		Me.lblI = New System.Windows.Forms.Label
		Me.GroupBox11 = New System.Windows.Forms.GroupBox
		Me.lblII = New System.Windows.Forms.Label
		Me.GroupBox12 = New System.Windows.Forms.GroupBox
		Me.lblIII = New System.Windows.Forms.Label
		Me.GroupBox13 = New System.Windows.Forms.GroupBox
		Me.lblIV = New System.Windows.Forms.Label
		Me.GroupBox14 = New System.Windows.Forms.GroupBox
		Me.lblV = New System.Windows.Forms.Label
		Me.GroupBox15 = New System.Windows.Forms.GroupBox
		Me.lblVI = New System.Windows.Forms.Label
		Me.GroupBox16 = New System.Windows.Forms.GroupBox
		Me.lblVII = New System.Windows.Forms.Label
		Me.btnShowProg = New System.Windows.Forms.Button
		Me.btnClose = New System.Windows.Forms.Button
		Me.lblTxtScalelbl = New System.Windows.Forms.Label
		Me.lblTxtNamelbl = New System.Windows.Forms.Label
		Me.lblTxtNoteslbl = New System.Windows.Forms.Label
		Me.lblTxtInfolbl = New System.Windows.Forms.Label
		Me.lblTxtScale = New System.Windows.Forms.Label
		Me.lblTxtName = New System.Windows.Forms.Label
		Me.lblTxtNotes = New System.Windows.Forms.Label
		Me.lblTxtInfo = New System.Windows.Forms.Label
		Me.MainMenu1 = New System.Windows.Forms.MainMenu
		Me.mnuFile = New System.Windows.Forms.MenuItem
		Me.mnuShowProg = New System.Windows.Forms.MenuItem
		Me.mnuSep1 = New System.Windows.Forms.MenuItem
		Me.mnuClose = New System.Windows.Forms.MenuItem
		Me.mnuHelp = New System.Windows.Forms.MenuItem
		Me.mnuAbout = New System.Windows.Forms.MenuItem
		Me.tCloseTime = New System.Windows.Forms.Timer(Me.components)
		Me.GroupBox1.SuspendLayout()
		Me.GroupBox2.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		Me.GroupBox4.SuspendLayout()
		Me.GroupBox5.SuspendLayout()
		Me.GroupBox6.SuspendLayout()
		Me.GroupBox7.SuspendLayout()
		Me.GroupBox8.SuspendLayout()
		Me.GroupBox9.SuspendLayout()
		Me.GroupBox10.SuspendLayout()
		Me.GroupBox11.SuspendLayout()
		Me.GroupBox12.SuspendLayout()
		Me.GroupBox13.SuspendLayout()
		Me.GroupBox14.SuspendLayout()
		Me.GroupBox15.SuspendLayout()
		Me.GroupBox16.SuspendLayout()
		Me.SuspendLayout()
		' 
		' lstRoot
		' 
		Me.lstRoot.Items.AddRange(New Object() {"A", "A# - Bb", "B", "C", "C# - Db", "D", "D# - Eb", "E", "F", "F# - Gb", "G", "G# - Ab"})
		Me.lstRoot.Location = New System.Drawing.Point(8, 96)
		Me.lstRoot.Name = "lstRoot"
		Me.lstRoot.Size = New System.Drawing.Size(152, 108)
		Me.lstRoot.TabIndex = 0
		' 
		' lstScale
		' 
		Me.lstScale.Enabled = False
		Me.lstScale.Items.AddRange(New Object() {"Major Triads I-ii-iii-IV-V-vi-vii*", "Major 7th I-ii-iii-IV-V-vi-vii", "Major 6th I-ii-IV-V", "Major 9th I-ii-IV-V-vi", "Natural Minor Triads i-ii*-III-iv-v-VI-VII", "Harmonic Minor Triad i-ii*-III-iv-V-VI-vii", "Melodic Minor Triad i-ii-III-IV-V-vi*-vii*"})
		Me.lstScale.Location = New System.Drawing.Point(168, 96)
		Me.lstScale.Name = "lstScale"
		Me.lstScale.Size = New System.Drawing.Size(240, 108)
		Me.lstScale.TabIndex = 1
		' 
		' lblScalelbl
		' 
		Me.lblScalelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblScalelbl.Location = New System.Drawing.Point(8, 10)
		Me.lblScalelbl.Name = "lblScalelbl"
		Me.lblScalelbl.Size = New System.Drawing.Size(88, 16)
		Me.lblScalelbl.TabIndex = 2
		Me.lblScalelbl.Text = "Scale"
		Me.lblScalelbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		' 
		' GroupBox1
		' 
		Me.GroupBox1.Controls.Add(Me.lblScalelbl)
		Me.GroupBox1.Location = New System.Drawing.Point(8, 16)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(104, 32)
		Me.GroupBox1.TabIndex = 3
		Me.GroupBox1.TabStop = False
		' 
		' GroupBox2
		' 
		Me.GroupBox2.Controls.Add(Me.lblScale)
		Me.GroupBox2.Location = New System.Drawing.Point(8, 48)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(104, 32)
		Me.GroupBox2.TabIndex = 4
		Me.GroupBox2.TabStop = False
		' 
		' lblScale
		' 
		Me.lblScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblScale.Location = New System.Drawing.Point(8, 10)
		Me.lblScale.Name = "lblScale"
		Me.lblScale.Size = New System.Drawing.Size(88, 16)
		Me.lblScale.TabIndex = 0
		Me.lblScale.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		' 
		' GroupBox3
		' 
		Me.GroupBox3.Controls.Add(Me.lblIIlbl)
		Me.GroupBox3.Location = New System.Drawing.Point(216, 16)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(104, 32)
		Me.GroupBox3.TabIndex = 4
		Me.GroupBox3.TabStop = False
		' 
		' lblIIlbl
		' 
		Me.lblIIlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblIIlbl.Location = New System.Drawing.Point(8, 10)
		Me.lblIIlbl.Name = "lblIIlbl"
		Me.lblIIlbl.Size = New System.Drawing.Size(88, 16)
		Me.lblIIlbl.TabIndex = 2
		Me.lblIIlbl.Text = "II"
		Me.lblIIlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		' 
		' GroupBox4
		' 
		Me.GroupBox4.Controls.Add(Me.lblVlbl)
		Me.GroupBox4.Location = New System.Drawing.Point(528, 16)
		Me.GroupBox4.Name = "GroupBox4"
		Me.GroupBox4.Size = New System.Drawing.Size(104, 32)
		Me.GroupBox4.TabIndex = 4
		Me.GroupBox4.TabStop = False
		' 
		' lblVlbl
		' 
		Me.lblVlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblVlbl.Location = New System.Drawing.Point(8, 10)
		Me.lblVlbl.Name = "lblVlbl"
		Me.lblVlbl.Size = New System.Drawing.Size(88, 16)
		Me.lblVlbl.TabIndex = 2
		Me.lblVlbl.Text = "V"
		Me.lblVlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		' 
		' GroupBox5
		' 
		Me.GroupBox5.Controls.Add(Me.lblIlbl)
		Me.GroupBox5.Location = New System.Drawing.Point(112, 16)
		Me.GroupBox5.Name = "GroupBox5"
		Me.GroupBox5.Size = New System.Drawing.Size(104, 32)
		Me.GroupBox5.TabIndex = 4
		Me.GroupBox5.TabStop = False
		' 
		' lblIlbl
		' 
		Me.lblIlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblIlbl.Location = New System.Drawing.Point(8, 10)
		Me.lblIlbl.Name = "lblIlbl"
		Me.lblIlbl.Size = New System.Drawing.Size(88, 16)
		Me.lblIlbl.TabIndex = 2
		Me.lblIlbl.Text = "I"
		Me.lblIlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		' 
		' GroupBox6
		' 
		Me.GroupBox6.Controls.Add(Me.lblIVlbl)
		Me.GroupBox6.Location = New System.Drawing.Point(424, 16)
		Me.GroupBox6.Name = "GroupBox6"
		Me.GroupBox6.Size = New System.Drawing.Size(104, 32)
		Me.GroupBox6.TabIndex = 4
		Me.GroupBox6.TabStop = False
		' 
		' lblIVlbl
		' 
		Me.lblIVlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblIVlbl.Location = New System.Drawing.Point(8, 10)
		Me.lblIVlbl.Name = "lblIVlbl"
		Me.lblIVlbl.Size = New System.Drawing.Size(88, 16)
		Me.lblIVlbl.TabIndex = 2
		Me.lblIVlbl.Text = "IV"
		Me.lblIVlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		' 
		' GroupBox7
		' 
		Me.GroupBox7.Controls.Add(Me.lblIIIlbl)
		Me.GroupBox7.Location = New System.Drawing.Point(320, 16)
		Me.GroupBox7.Name = "GroupBox7"
		Me.GroupBox7.Size = New System.Drawing.Size(104, 32)
		Me.GroupBox7.TabIndex = 4
		Me.GroupBox7.TabStop = False
		' 
		' lblIIIlbl
		' 
		Me.lblIIIlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblIIIlbl.Location = New System.Drawing.Point(8, 10)
		Me.lblIIIlbl.Name = "lblIIIlbl"
		Me.lblIIIlbl.Size = New System.Drawing.Size(88, 16)
		Me.lblIIIlbl.TabIndex = 2
		Me.lblIIIlbl.Text = "III"
		Me.lblIIIlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		' 
		' GroupBox8
		' 
		Me.GroupBox8.Controls.Add(Me.lblVIlbl)
		Me.GroupBox8.Location = New System.Drawing.Point(632, 16)
		Me.GroupBox8.Name = "GroupBox8"
		Me.GroupBox8.Size = New System.Drawing.Size(104, 32)
		Me.GroupBox8.TabIndex = 4
		Me.GroupBox8.TabStop = False
		' 
		' lblVIlbl
		' 
		Me.lblVIlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblVIlbl.Location = New System.Drawing.Point(8, 10)
		Me.lblVIlbl.Name = "lblVIlbl"
		Me.lblVIlbl.Size = New System.Drawing.Size(88, 16)
		Me.lblVIlbl.TabIndex = 2
		Me.lblVIlbl.Text = "VI"
		Me.lblVIlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		' 
		' GroupBox9
		' 
		Me.GroupBox9.Controls.Add(Me.lblVIIlbl)
		Me.GroupBox9.Location = New System.Drawing.Point(736, 16)
		Me.GroupBox9.Name = "GroupBox9"
		Me.GroupBox9.Size = New System.Drawing.Size(104, 32)
		Me.GroupBox9.TabIndex = 4
		Me.GroupBox9.TabStop = False
		' 
		' lblVIIlbl
		' 
		Me.lblVIIlbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblVIIlbl.Location = New System.Drawing.Point(8, 10)
		Me.lblVIIlbl.Name = "lblVIIlbl"
		Me.lblVIIlbl.Size = New System.Drawing.Size(88, 16)
		Me.lblVIIlbl.TabIndex = 2
		Me.lblVIIlbl.Text = "VII"
		Me.lblVIIlbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		' 
		' GroupBox10
		' 
		Me.GroupBox10.Controls.Add(Me.lblI)
		Me.GroupBox10.Location = New System.Drawing.Point(112, 48)
		Me.GroupBox10.Name = "GroupBox10"
		Me.GroupBox10.Size = New System.Drawing.Size(104, 32)
		Me.GroupBox10.TabIndex = 5
		Me.GroupBox10.TabStop = False
		' 
		' lblI
		' 
		Me.lblI.Location = New System.Drawing.Point(8, 10)
		Me.lblI.Name = "lblI"
		Me.lblI.Size = New System.Drawing.Size(88, 16)
		Me.lblI.TabIndex = 7
		Me.lblI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		' 
		' GroupBox11
		' 
		Me.GroupBox11.Controls.Add(Me.lblII)
		Me.GroupBox11.Location = New System.Drawing.Point(216, 48)
		Me.GroupBox11.Name = "GroupBox11"
		Me.GroupBox11.Size = New System.Drawing.Size(104, 32)
		Me.GroupBox11.TabIndex = 5
		Me.GroupBox11.TabStop = False
		' 
		' lblII
		' 
		Me.lblII.Location = New System.Drawing.Point(8, 10)
		Me.lblII.Name = "lblII"
		Me.lblII.Size = New System.Drawing.Size(88, 16)
		Me.lblII.TabIndex = 11
		Me.lblII.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		' 
		' GroupBox12
		' 
		Me.GroupBox12.Controls.Add(Me.lblIII)
		Me.GroupBox12.Location = New System.Drawing.Point(320, 48)
		Me.GroupBox12.Name = "GroupBox12"
		Me.GroupBox12.Size = New System.Drawing.Size(104, 32)
		Me.GroupBox12.TabIndex = 5
		Me.GroupBox12.TabStop = False
		' 
		' lblIII
		' 
		Me.lblIII.Location = New System.Drawing.Point(8, 10)
		Me.lblIII.Name = "lblIII"
		Me.lblIII.Size = New System.Drawing.Size(88, 16)
		Me.lblIII.TabIndex = 10
		Me.lblIII.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		' 
		' GroupBox13
		' 
		Me.GroupBox13.Controls.Add(Me.lblIV)
		Me.GroupBox13.Location = New System.Drawing.Point(424, 48)
		Me.GroupBox13.Name = "GroupBox13"
		Me.GroupBox13.Size = New System.Drawing.Size(104, 32)
		Me.GroupBox13.TabIndex = 5
		Me.GroupBox13.TabStop = False
		' 
		' lblIV
		' 
		Me.lblIV.Location = New System.Drawing.Point(8, 10)
		Me.lblIV.Name = "lblIV"
		Me.lblIV.Size = New System.Drawing.Size(88, 16)
		Me.lblIV.TabIndex = 9
		Me.lblIV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		' 
		' GroupBox14
		' 
		Me.GroupBox14.Controls.Add(Me.lblV)
		Me.GroupBox14.Location = New System.Drawing.Point(528, 48)
		Me.GroupBox14.Name = "GroupBox14"
		Me.GroupBox14.Size = New System.Drawing.Size(104, 32)
		Me.GroupBox14.TabIndex = 5
		Me.GroupBox14.TabStop = False
		' 
		' lblV
		' 
		Me.lblV.Location = New System.Drawing.Point(8, 10)
		Me.lblV.Name = "lblV"
		Me.lblV.Size = New System.Drawing.Size(88, 16)
		Me.lblV.TabIndex = 1
		Me.lblV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		' 
		' GroupBox15
		' 
		Me.GroupBox15.Controls.Add(Me.lblVI)
		Me.GroupBox15.Location = New System.Drawing.Point(632, 48)
		Me.GroupBox15.Name = "GroupBox15"
		Me.GroupBox15.Size = New System.Drawing.Size(104, 32)
		Me.GroupBox15.TabIndex = 5
		Me.GroupBox15.TabStop = False
		' 
		' lblVI
		' 
		Me.lblVI.Location = New System.Drawing.Point(8, 10)
		Me.lblVI.Name = "lblVI"
		Me.lblVI.Size = New System.Drawing.Size(88, 16)
		Me.lblVI.TabIndex = 8
		Me.lblVI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		' 
		' GroupBox16
		' 
		Me.GroupBox16.Controls.Add(Me.lblVII)
		Me.GroupBox16.Location = New System.Drawing.Point(736, 48)
		Me.GroupBox16.Name = "GroupBox16"
		Me.GroupBox16.Size = New System.Drawing.Size(104, 32)
		Me.GroupBox16.TabIndex = 6
		Me.GroupBox16.TabStop = False
		' 
		' lblVII
		' 
		Me.lblVII.Location = New System.Drawing.Point(8, 10)
		Me.lblVII.Name = "lblVII"
		Me.lblVII.Size = New System.Drawing.Size(88, 16)
		Me.lblVII.TabIndex = 9
		Me.lblVII.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		' 
		' btnShowProg
		' 
		Me.btnShowProg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnShowProg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnShowProg.Location = New System.Drawing.Point(592, 208)
		Me.btnShowProg.Name = "btnShowProg"
		Me.btnShowProg.Size = New System.Drawing.Size(96, 56)
		Me.btnShowProg.TabIndex = 8
		Me.btnShowProg.Text = "Show Progression"
		Me.btnShowProg.Visible = False
		' 
		' btnClose
		' 
		Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnClose.Location = New System.Drawing.Point(744, 88)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(96, 120)
		Me.btnClose.TabIndex = 10
		Me.btnClose.Text = "Close"
		' 
		' lblTxtScalelbl
		' 
		Me.lblTxtScalelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxtScalelbl.Location = New System.Drawing.Point(424, 96)
		Me.lblTxtScalelbl.Name = "lblTxtScalelbl"
		Me.lblTxtScalelbl.Size = New System.Drawing.Size(48, 16)
		Me.lblTxtScalelbl.TabIndex = 11
		Me.lblTxtScalelbl.Text = "Scale:"
		Me.lblTxtScalelbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		' 
		' lblTxtNamelbl
		' 
		Me.lblTxtNamelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxtNamelbl.Location = New System.Drawing.Point(424, 120)
		Me.lblTxtNamelbl.Name = "lblTxtNamelbl"
		Me.lblTxtNamelbl.Size = New System.Drawing.Size(48, 16)
		Me.lblTxtNamelbl.TabIndex = 12
		Me.lblTxtNamelbl.Text = "Name:"
		Me.lblTxtNamelbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		' 
		' lblTxtNoteslbl
		' 
		Me.lblTxtNoteslbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxtNoteslbl.Location = New System.Drawing.Point(424, 144)
		Me.lblTxtNoteslbl.Name = "lblTxtNoteslbl"
		Me.lblTxtNoteslbl.Size = New System.Drawing.Size(48, 16)
		Me.lblTxtNoteslbl.TabIndex = 13
		Me.lblTxtNoteslbl.Text = "Notes:"
		Me.lblTxtNoteslbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		' 
		' lblTxtInfolbl
		' 
		Me.lblTxtInfolbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxtInfolbl.Location = New System.Drawing.Point(424, 168)
		Me.lblTxtInfolbl.Name = "lblTxtInfolbl"
		Me.lblTxtInfolbl.Size = New System.Drawing.Size(48, 16)
		Me.lblTxtInfolbl.TabIndex = 14
		Me.lblTxtInfolbl.Text = "Info:"
		Me.lblTxtInfolbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		' 
		' lblTxtScale
		' 
		Me.lblTxtScale.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxtScale.Location = New System.Drawing.Point(480, 96)
		Me.lblTxtScale.Name = "lblTxtScale"
		Me.lblTxtScale.Size = New System.Drawing.Size(256, 16)
		Me.lblTxtScale.TabIndex = 15
		Me.lblTxtScale.Text = "None"
		Me.lblTxtScale.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		' 
		' lblTxtName
		' 
		Me.lblTxtName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxtName.Location = New System.Drawing.Point(480, 120)
		Me.lblTxtName.Name = "lblTxtName"
		Me.lblTxtName.Size = New System.Drawing.Size(256, 16)
		Me.lblTxtName.TabIndex = 16
		Me.lblTxtName.Text = "None"
		Me.lblTxtName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		' 
		' lblTxtNotes
		' 
		Me.lblTxtNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxtNotes.Location = New System.Drawing.Point(480, 144)
		Me.lblTxtNotes.Name = "lblTxtNotes"
		Me.lblTxtNotes.Size = New System.Drawing.Size(256, 16)
		Me.lblTxtNotes.TabIndex = 17
		Me.lblTxtNotes.Text = "None"
		Me.lblTxtNotes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		' 
		' lblTxtInfo
		' 
		Me.lblTxtInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTxtInfo.Location = New System.Drawing.Point(480, 168)
		Me.lblTxtInfo.Name = "lblTxtInfo"
		Me.lblTxtInfo.Size = New System.Drawing.Size(256, 40)
		Me.lblTxtInfo.TabIndex = 18
		Me.lblTxtInfo.Text = "Choose a Chord and a Scale then Click th Show Progression Button on the Right."
		' 
		' MainMenu1
		' 
		Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuHelp})
		' 
		' mnuFile
		' 
		Me.mnuFile.Index = 0
		Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuShowProg, Me.mnuSep1, Me.mnuClose})
		Me.mnuFile.Text = "&File"
		' 
		' mnuShowProg
		' 
		Me.mnuShowProg.Index = 0
		Me.mnuShowProg.Text = "Show &Progression"
		' 
		' mnuSep1
		' 
		Me.mnuSep1.Index = 1
		Me.mnuSep1.Text = "-"
		' 
		' mnuClose
		' 
		Me.mnuClose.Index = 2
		Me.mnuClose.Text = "&Close"
		' 
		' mnuHelp
		' 
		Me.mnuHelp.Index = 1
		Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAbout})
		Me.mnuHelp.Text = "&Help"
		' 
		' mnuAbout
		' 
		Me.mnuAbout.Index = 0
		Me.mnuAbout.Text = "&About"
		' 
		' tCloseTime
		' 
		Me.tCloseTime.Interval = 50
		' 
		' frmProgressions
		' 
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.Color.White
		Me.ClientSize = New System.Drawing.Size(850, 227)
		Me.Controls.Add(Me.lblTxtInfo)
		Me.Controls.Add(Me.lblTxtNotes)
		Me.Controls.Add(Me.lblTxtName)
		Me.Controls.Add(Me.lblTxtScale)
		Me.Controls.Add(Me.lblTxtInfolbl)
		Me.Controls.Add(Me.lblTxtNoteslbl)
		Me.Controls.Add(Me.lblTxtNamelbl)
		Me.Controls.Add(Me.lblTxtScalelbl)
		Me.Controls.Add(Me.btnClose)
		Me.Controls.Add(Me.btnShowProg)
		Me.Controls.Add(Me.GroupBox16)
		Me.Controls.Add(Me.GroupBox2)
		Me.Controls.Add(Me.GroupBox1)
		Me.Controls.Add(Me.lstScale)
		Me.Controls.Add(Me.lstRoot)
		Me.Controls.Add(Me.GroupBox3)
		Me.Controls.Add(Me.GroupBox4)
		Me.Controls.Add(Me.GroupBox5)
		Me.Controls.Add(Me.GroupBox6)
		Me.Controls.Add(Me.GroupBox7)
		Me.Controls.Add(Me.GroupBox8)
		Me.Controls.Add(Me.GroupBox9)
		Me.Controls.Add(Me.GroupBox10)
		Me.Controls.Add(Me.GroupBox11)
		Me.Controls.Add(Me.GroupBox12)
		Me.Controls.Add(Me.GroupBox13)
		Me.Controls.Add(Me.GroupBox14)
		Me.Controls.Add(Me.GroupBox15)
		Me.ForeColor = System.Drawing.Color.Black
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
		Me.MaximizeBox = False
		Me.Menu = Me.MainMenu1
		Me.MinimizeBox = False
		Me.Name = "frmProgressions"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Chord Progressions"
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox3.ResumeLayout(False)
		Me.GroupBox4.ResumeLayout(False)
		Me.GroupBox5.ResumeLayout(False)
		Me.GroupBox6.ResumeLayout(False)
		Me.GroupBox7.ResumeLayout(False)
		Me.GroupBox8.ResumeLayout(False)
		Me.GroupBox9.ResumeLayout(False)
		Me.GroupBox10.ResumeLayout(False)
		Me.GroupBox11.ResumeLayout(False)
		Me.GroupBox12.ResumeLayout(False)
		Me.GroupBox13.ResumeLayout(False)
		Me.GroupBox14.ResumeLayout(False)
		Me.GroupBox15.ResumeLayout(False)
		Me.GroupBox16.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class
