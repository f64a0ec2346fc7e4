''' <summary>
''' Drives the chords window through its lists, radio buttons and buttons, and checks the board by
''' reading which marker of each string shows. Frets turns each string's three markers into a fret
''' number by matching the finger marker's X position against the myChords fret positions. Semitones
''' turns chord degrees into semitone offsets, so the sweep over every root and type can check the
''' sounding notes against the chord's own steps. Each test opens its own window with ShowChords and
''' disposes it at the end, and Field reads the window's private chord name and steps.
''' </summary>
Public Class ChordsTests

    ''' <summary>
    ''' Semitones above A of each open string, low E first, in ShowCrd's order.
    ''' </summary>
    Private Shared ReadOnly OpenStrings As Integer() = {7, 0, 5, 10, 2, 7}

    ''' <summary>
    ''' Showing the window runs its Load handling before a test picks list entries or reads markers.
    ''' </summary>
    Private Shared Function ShowChords() As frmChords
        Dim chords As New frmChords
        chords.Show()
        Return chords
    End Function

    ''' <summary>
    ''' The fret that each string's markers show, low E first: -1 muted, 0 open, else the fret whose
    ''' myChords X position the finger marker stands at. Exactly one marker of a string shows.
    ''' </summary>
    Private Shared Function Frets(ByVal chords As frmChords) As Integer()
        ' Index in this array is the fret number: position 0 holds intNoFret and position 15 holds
        ' intFiftFret, so IndexOf on a finger marker's X gives its fret directly. If two frets
        ' shared an X value, IndexOf would return the lower one.
        Dim fretX As Integer() = {myChords.intNoFret, myChords.intFrstFret, myChords.intSecFret, myChords.intThiFret, myChords.intFourFret,
            myChords.intFiveFret, myChords.intSixFret, myChords.intSevFret, myChords.intEightFret, myChords.intNineFret, myChords.intTenFret,
            myChords.intElevFret, myChords.intTwelFret, myChords.intThirtFret, myChords.intFourtFret, myChords.intFiftFret}
        ' Each row lists one string's muted, open and finger markers in that order, low E first to
        ' match OpenStrings. Only the finger marker's X position carries the fret.
        Dim rows = {New PictureBox() {chords.pbLEx, chords.pbLE0, chords.pbLE1}, New PictureBox() {chords.pbAx, chords.pbA0, chords.pbA1},
            New PictureBox() {chords.pbDx, chords.pbD0, chords.pbD1}, New PictureBox() {chords.pbGx, chords.pbG0, chords.pbG1},
            New PictureBox() {chords.pbBx, chords.pbB0, chords.pbB1}, New PictureBox() {chords.pbHEx, chords.pbHE0, chords.pbHE1}}
        Return rows.Select(Function(row)
                               Dim muted = row(0), open = row(1), finger = row(2)
                               ' A string showing no marker, or more than one, fails here before
                               ' any fret is read.
                               Assert.Equal(1, row.Count(Function(marker) marker.Visible))
                               If muted.Visible Then Return -1
                               If open.Visible Then Return 0
                               ' Contains fails with the actual X value when the finger marker
                               ' sits off every known fret position, instead of letting IndexOf
                               ' return -1, which would pass as a muted string.
                               Assert.Contains(finger.Location.X, fretX)
                               Return Array.IndexOf(fretX, finger.Location.X)
                           End Function).ToArray
    End Function

    ''' <summary>
    ''' A degree such as b3, #11 or bb7 as semitones above the root.
    ''' </summary>
    Private Shared Function Semitones(ByVal degree As String) As Integer
        ' Only leading flat and sharp signs are stripped, so "#11" gives 11 and "bb7" gives 7.
        Dim number = CInt(degree.TrimStart("b"c, "#"c))
        ' Degrees above 7 wrap into the octave: 9 gives index 1, so 2 semitones; 11 gives index 3,
        ' so 5; 13 gives index 5, so 9.
        Dim natural = {0, 2, 4, 5, 7, 9, 11}((number - 1) Mod 7)
        ' Each sharp adds one semitone and each flat subtracts one, and adding 12 before Mod keeps
        ' a flattened root from going negative. For example, b3 is 4 - 1 = 3, bb7 is 11 - 2 = 9,
        ' and #11 is 5 + 1 = 6.
        Return (natural + degree.Count(Function(c) c = "#"c) - degree.Count(Function(c) c = "b"c) + 12) Mod 12
    End Function

    <Fact>
    Sub RegularChordIsDrawnAndMoreInfoShowsItsData()
        Dim chords = ShowChords()
        chords.lstRoot.SelectedIndex = 3
        chords.lstType.SelectedIndex = 1
        Assert.Equal({-1, 3, 5, 4, 5, 3}, Frets(chords))
        Dim seen As String = Nothing
        ' The click does not return until the info window closes, so its labels are read and it is
        ' closed from inside the handler, and seen is checked only afterwards.
        WithModal(Sub() chords.btnMoreInfo.PerformClick(), Sub(window)
                                                               Dim info = CType(window, frmCrdInfo)
                                                               seen = String.Join("|", info.lblCrdName.Text, info.lblCrdtype.Text, info.lblCrdSymbols.Text, info.lblSteps.Text, info.lblRecScales.Text)
                                                               info.btnClose.PerformClick()
                                                           End Sub)
        Assert.Equal("C maj7|Major 7th Chord|maj7, M7, Ma7|1-3-5-7|Major, Lydian", seen)
        ' Picking a new root with no type chosen for it must turn More Info off.
        chords.lstRoot.SelectedIndex = 5
        Assert.False(chords.btnMoreInfo.Enabled)
        chords.Dispose()
    End Sub

    <Fact>
    Sub SpecialChordIsDrawnFromOnePick()
        Dim chords = ShowChords()
        chords.rbSpecChords.PerformClick()
        ' Entry 42 is expected to fret 8-8-10-10-9-8 from low E and to carry the steps 1-3-5, with
        ' no root or type picked.
        chords.lstSpecChords.SelectedIndex = 42
        Assert.Equal({8, 8, 10, 10, 9, 8}, Frets(chords))
        Assert.True(chords.btnMoreInfo.Enabled)
        Assert.Equal("1-3-5", Field(chords, "myCrdSteps"))
        chords.Dispose()
    End Sub

    <Fact>
    Sub ResetMutesEveryStringAndClearsTheLists()
        Dim chords = ShowChords()
        chords.lstRoot.SelectedIndex = 5
        chords.lstType.SelectedIndex = 8
        chords.btnReset.PerformClick()
        ' Reset leaves every string muted, not open.
        Assert.Equal({-1, -1, -1, -1, -1, -1}, Frets(chords))
        Assert.Equal(-1, chords.lstRoot.SelectedIndex)
        Assert.Equal(-1, chords.lstType.SelectedIndex)
        Assert.False(chords.lstType.Enabled)
        Assert.Equal("Nothing Selected", Field(chords, "myCrdName"))
        chords.Dispose()
    End Sub

    <Fact>
    Sub SwitchingModesSwapsTheListsAndClearsTheBoard()
        Dim chords = ShowChords()
        Assert.True(chords.lstRoot.Enabled)
        Assert.False(chords.lstSpecChords.Enabled)
        chords.lstRoot.SelectedIndex = 0
        chords.lstType.SelectedIndex = 0
        ' Switching to special chords must uncheck the regular button, swap which list is enabled,
        ' turn More Info off and mute every string, even though a chord was drawn.
        chords.rbSpecChords.PerformClick()
        Assert.False(chords.rbRegChords.Checked)
        Assert.False(chords.lstRoot.Enabled)
        Assert.True(chords.lstSpecChords.Enabled)
        Assert.False(chords.btnMoreInfo.Enabled)
        Assert.Equal({-1, -1, -1, -1, -1, -1}, Frets(chords))
        chords.lstSpecChords.SelectedIndex = 0
        ' The special pick made just before is cleared on the way back, so lstSpecChords returns
        ' to -1.
        chords.rbRegChords.PerformClick()
        Assert.False(chords.rbSpecChords.Checked)
        Assert.True(chords.lstRoot.Enabled)
        Assert.False(chords.lstSpecChords.Enabled)
        Assert.Equal(-1, chords.lstSpecChords.SelectedIndex)
        Assert.Equal({-1, -1, -1, -1, -1, -1}, Frets(chords))
        chords.Dispose()
    End Sub

    ''' <summary>
    ''' Every root and type: only the chord's notes sound, the lowest is the root, and the third (or
    ''' sus tone), the seventh and every added or altered tone sound. Only the fifth, the 9th of an 11
    ''' or 13 chord, the 11th of a 13 chord and the third of an 11 chord may be left out.
    ''' </summary>
    <Fact>
    Sub EveryRegularChordSoundsItsOwnNotesOverItsRoot()
        Dim chords = ShowChords()
        ' Roots are taken as semitones above A, the same scale as OpenStrings, so root 3 is C.
        For root = 0 To 11
            chords.lstRoot.SelectedIndex = root
            For type = 0 To chords.lstType.Items.Count - 1
                chords.lstType.SelectedIndex = type
                Dim name = chords.lstType.Text
                Dim fretted = Frets(chords)
                ' myCrdSteps is a dash-separated list such as 1-3-5-7.
                Dim steps = CStr(Field(chords, "myCrdSteps")).Split("-"c)
                ' Strings stay in order from low E, so index 0 is the lowest sounding string.
                ' Worked example for C maj7 (root 3) with frets -1,3,5,4,5,3: A gives 0+3-3 = 0, D
                ' gives 5+5-3 = 7, G gives 10+4-3 = 11, B gives 2+5-3 = 4, and high E gives 7+3-3
                ' = 7.
                Dim sounding = Enumerable.Range(0, 6).Where(Function(s) fretted(s) > -1).Select(Function(s) (OpenStrings(s) + fretted(s) - root + 12) Mod 12).ToList
                Dim context = chords.lstRoot.Text & " " & name & ": " & String.Join(",", fretted)
                ' A 0 first means the root is in the bass, and a fully muted chord fails here.
                Assert.True(sounding.Count > 0 AndAlso sounding(0) = 0, context)
                Assert.True(sounding.All(Function(n) steps.Select(AddressOf Semitones).Contains(n)), context)
                ' A 13 name takes the 13 rules even if it also contains 11, and #11 names are kept
                ' out of the 11 rules because there the 11 is an altered tone that must sound.
                Dim chord13 = name.Contains("13")
                Dim chord11 = Not chord13 AndAlso name.Contains("11") AndAlso Not name.Contains("#11")
                For Each degree In steps
                    ' Degree 1 may be skipped here only because the bass check above already
                    ' requires it.
                    Dim mayLack = degree = "1" OrElse degree = "5" OrElse (chord13 AndAlso (degree = "9" OrElse degree = "11")) OrElse
                        (chord11 AndAlso (degree = "9" OrElse degree = "3" OrElse degree = "b3"))
                    If Not mayLack Then Assert.True(sounding.Contains(Semitones(degree)), context & " lacks " & degree)
                Next
            Next
        Next
        chords.Dispose()
    End Sub

End Class
