Option Strict On

Partial Public Class frmChords
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each case index must match the item order in lstSpecChords, and the inline names label those
    ''' items. Every entry is a major chord, so only the ShowCrd arguments differ.
    ''' </summary>
    Public Sub PickSpecChord()

        ' An index outside 0 to 47, including -1 when the selection is cleared, matches no case.
        ' The fields then keep their previous values and ShowCrd is not called.
        Select Case lstSpecChords.SelectedIndex
            Case 0 'Cmaj_PosC_1
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ' The six ShowCrd arguments are fret numbers in the same string order as the
                ' arrays in PickRegChord. There, -1 marks a muted string and 0 an open one. In
                ' this case the first listed string is muted.
                ShowCrd(-1, 4, 2, 2, 2, 0)

            Case 1 'Cmaj_pos1_1
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ' This shape plays the first listed string open and sits at frets 5 to 7. As in
                ' every case here, the values go to ShowCrd exactly as written: no root shift and
                ' no fret-limit check are applied, unlike PickRegChord.
                ShowCrd(0, 7, 7, 6, 5, 5)

            Case 2 'Cmaj_Pos1_2
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ' Cases 2 to 5 share one shape and differ only in the first argument, which steps
                ' 1, 2, 3, 4. The same pattern appears in cases 8 to 11 and 24 to 27.
                ShowCrd(1, 0, 2, 2, 2, 0)

            Case 3 'Cmaj_pos1_3
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(2, 0, 2, 2, 2, 0)

            Case 4 'Cmaj_pos1_4
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(3, 0, 2, 2, 2, 0)

            Case 5 'Cmaj_pos1_5
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(4, 0, 2, 2, 2, 0)

                'Pos2 Major
            Case 6 'Cmaj_pos2_1
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(-1, 3, 2, 2, 1, 0)

            Case 7 'Cmaj_pos2_2
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(0, 7, 7, 5, 5, 5)

            Case 8 'Cmaj_pos2_3
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(1, 0, 2, 2, 1, 0)

            Case 9 'Cmaj_pos2_4
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(2, 0, 2, 2, 1, 0)

            Case 10 'Cmaj_pos2_5
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(3, 0, 2, 2, 1, 0)

            Case 11 'Cmaj_pos2_6
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(4, 0, 2, 2, 1, 0)

                'Pos3 major
            Case 12 'Cmaj_pos3_1
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ' Cases 12 to 14 step only the first argument, through 0, 1 and 3, so no case in
                ' this group uses 2 there. Case 15 uses a different shape.
                ShowCrd(0, 3, 2, 0, 1, 0)

            Case 13 'Cmaj_pos3_2
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(1, 3, 2, 0, 1, 0)

            Case 14 'Cmaj_pos3_3
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(3, 3, 2, 0, 1, 0)

            Case 15 'Cmaj_pos3_4
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(2, 0, 0, 2, 3, 2)

            Case 16 'Cmaj_2_CAGED1_1
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(-1, 0, 7, 7, 7, 5)

            Case 17 'Cmaj_2_CAGED2_1
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ' Cases 17 to 19 keep the muted first string and step only the second argument,
                ' through 1, 2 and 3.
                ShowCrd(-1, 1, 0, 2, 3, 2)

            Case 18 'Cmaj_2_CAGED2_2
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(-1, 2, 0, 2, 3, 2)

            Case 19 'Cmaj_2_CAGED2_3
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(-1, 3, 0, 2, 3, 2)

            Case 20 'Cmaj_2_CAGED3_1
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ' Cases 20 and 21 differ only in the second argument, 2 and 4.
                ShowCrd(-1, 2, 2, 1, 0, 0)

            Case 21 'Cmaj_2_CAGED3_2
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(-1, 4, 2, 1, 0, 0)

            Case 22 'Cmaj_2_CAGED4_1
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ' Two leading -1 values mute both of the first two strings, so ShowCrd receives
                ' only four played strings. The same holds in cases 23 and 30 to 33.
                ShowCrd(-1, -1, 0, 1, 0, 0)

            Case 23 'Cmaj_2_CAGED4_2
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(-1, -1, 1, 1, 0, 0)

            Case 24 'Cmaj_2_CAGED4_3
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(1, 2, 2, 1, 0, 0)

            Case 25 'Cmaj_2_CAGED4_4
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(2, 2, 2, 1, 0, 0)

            Case 26 'Cmaj_2_CAGED4_5
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(3, 2, 2, 1, 0, 0)

            Case 27 'Cmaj_2_CAGED4_6
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(4, 2, 2, 1, 0, 0)

            Case 28 'Cmaj_open_1
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(-1, 2, 2, 0, 0, 0)

            Case 29 'Cmaj_open_2
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(-1, 4, 2, 0, 0, 0)

            Case 30 'Cmaj_open_3
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ' This shape has four open strings and no fretted note. Cases 31 to 33 raise only
                ' the third argument, to 1, 3 and 4.
                ShowCrd(-1, -1, 0, 0, 0, 0)

            Case 31 'Cmaj_open_4
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(-1, -1, 1, 0, 0, 0)

            Case 32 'Cmaj_open_5
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(-1, -1, 3, 0, 0, 0)

            Case 33 'Cmaj_open_6
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(-1, -1, 4, 0, 0, 0)

            Case 34 'Cmaj_open_8
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ' This case carries the name ending _8 and the next one the name ending _7. Only
                ' the index ties a case to its list item, so the order of the names has no effect.
                ShowCrd(3, 2, 2, 0, 0, 0)

            Case 35 'Cmaj_open_7
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(4, 2, 2, 0, 0, 0)

            Case 36 'C_BarreE1
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(-1, 3, 3, 2, 1, 1)

            Case 37 'C_barreE2
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ' Cases 37 to 39 keep the last three values 2, 1, 1 with the first two strings
                ' muted, and step the third argument through 0, 1 and 2.
                ShowCrd(-1, -1, 0, 2, 1, 1)

            Case 38 'C_barreE3
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(-1, -1, 1, 2, 1, 1)

            Case 39 'C_barreE4
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(-1, -1, 2, 2, 1, 1)

            Case 40 'C_barreE5
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ' Cases 40 and 41 differ only in the first argument: fret 3 here, muted in the
                ' next case.
                ShowCrd(3, 0, 3, 2, 1, 1)

            Case 41 'C_barreE6
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(-1, 0, 3, 2, 1, 1)

            Case 42 'Fmaj_1
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ' Cases 42 and 43 reach fret 10, the highest in this method. That is still below
                ' the 15th fret that PickRegChord treats as the last one drawn.
                ShowCrd(8, 8, 10, 10, 9, 8)

            Case 43 'Dbmaj_1
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(7, 10, 9, 7, 8, 7)

            Case 44 'Amaj_open_2_2
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(-1, -1, 0, 4, 3, 3)

            Case 45 'A_open_2_1
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ' Cases 45 to 47 step the first argument through 0, 1 and 2 over one shape. Index
                ' 47 is the last case, so any later list item would match nothing.
                ShowCrd(0, 2, 0, 0, 0, 3)

            Case 46 'A_open_2_2
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(1, 2, 0, 0, 0, 3)

            Case 47 'A_open_2_3
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(2, 2, 0, 0, 0, 3)


        End Select
    End Sub


    ''' <summary>
    ''' Each case index must match the item order in lstType. Every voicing is written for the root
    ''' A, with an A on the fifth string as its lowest note, and moved up the neck by lstRoot's index, a
    ''' semitone a step. With either list cleared nothing is drawn and the fields keep their values.
    ''' </summary>
    Public Sub PickRegChord()

        ' Both lists need a selection. This early return also runs when
        ' lstRoot_SelectedIndexChanged clears lstType, so after a new root nothing is drawn until
        ' a type is chosen again.
        If lstRoot.SelectedIndex = -1 OrElse lstType.SelectedIndex = -1 Then Return
        ' Each case builds a new array because the loop below adds the shift to it in place. The
        ' cases cover indices 0 to 48, so lstType's items must follow this order for intFrets to
        ' be filled before the shift.
        Dim intFrets() As Integer = Nothing
        ' The name joins the two lists' displayed text with one space. The root appears only here
        ' and in the shift below; the other four fields depend on the type alone.
        myCrdName = lstRoot.Text & " " & lstType.Text
        Select Case lstType.SelectedIndex
            Case 0 'Major
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ' This is the base shape: a muted sixth string and an open A on the fifth. With a
                ' shift of 0 it is drawn exactly as written.
                intFrets = New Integer() {-1, 0, 2, 2, 2, 0}

            Case 1 'maj7
                myCrdtype = "Major 7th Chord"
                myCrdSym = "maj7, M7, Ma7"
                myCrdSteps = "1-3-5-7"
                myRecScales = "Major, Lydian"
                intFrets = New Integer() {-1, 0, 2, 1, 2, 0}

            Case 2 'maj7b5
                myCrdtype = "Major 7th Flat 5th Chord"
                myCrdSym = "maj7b5, M7b5, maj7(-5)"
                myCrdSteps = "1-3-b5-7"
                myRecScales = "Lydian"
                intFrets = New Integer() {-1, 0, 1, 1, 2, 4}

            Case 3 'maj7#5
                myCrdtype = "Major 7th Sharp 5th Chord"
                myCrdSym = "maj7#5, M7#5, maj7(+5)"
                myCrdSteps = "1-3-#5-7"
                myRecScales = "Lydian Augmented, Augmented"
                intFrets = New Integer() {-1, 0, 3, 1, 2, 1}

            Case 4 'maj9
                myCrdtype = "Major 9th Chord"
                myCrdSym = "maj9, M9, Ma9"
                myCrdSteps = "1-3-5-7-9"
                myRecScales = "Major, Lydian"
                intFrets = New Integer() {-1, 0, 2, 4, 2, 4}

            Case 5 'maj13
                myCrdtype = "Major 13th Chord"
                myCrdSym = "maj13, M13, Ma13"
                myCrdSteps = "1-3-5-7-9-13"
                myRecScales = "Major, Lydian"
                intFrets = New Integer() {-1, 0, 4, 1, 2, 0}

            Case 6 'maj9#11
                myCrdtype = "Major 9th Sharp 11th Chord"
                myCrdSym = "maj9#11, M9#11, maj9(+11)"
                myCrdSteps = "1-3-5-7-9-#11"
                myRecScales = "Lydian"
                intFrets = New Integer() {-1, 0, 1, 4, 2, 4}

            Case 7 'maj13#11
                myCrdtype = "Major 13th Sharp 11th Chord"
                myCrdSym = "maj13#11, M13#11, maj13(+11)"
                myCrdSteps = "1-3-5-7-9-#11-13"
                myRecScales = "Lydian"
                intFrets = New Integer() {-1, 0, 1, 1, 2, 2}

            Case 8 'Minor
                myCrdtype = "Minor Chord"
                myCrdSym = "m, min, -"
                myCrdSteps = "1-b3-5"
                myRecScales = "Aeolian, Dorian, Pentatonic Minor"
                intFrets = New Integer() {-1, 0, 2, 2, 1, 0}

            Case 9 'madd9
                myCrdtype = "Minor Added 9th Chord"
                myCrdSym = "madd9, m(add9), min(add9)"
                myCrdSteps = "1-b3-5-9"
                myRecScales = "Aeolian, Dorian, Melodic Minor (Ascending)"
                intFrets = New Integer() {-1, 0, 2, 4, 1, 0}

            Case 10 'm6
                myCrdtype = "Minor 6th Chord"
                myCrdSym = "m6, min6, -6"
                myCrdSteps = "1-b3-5-6"
                myRecScales = "Dorian, Melodic Minor (Ascending)"
                intFrets = New Integer() {-1, 0, 4, 2, 1, 0}

            Case 11 'm6add9
                myCrdtype = "Minor 6th Added 9th Chord"
                myCrdSym = "m6add9, m6/9, min6/9"
                myCrdSteps = "1-b3-5-6-9"
                myRecScales = "Dorian, Melodic Minor (Ascending)"
                intFrets = New Integer() {-1, 0, 4, 4, 1, 0}

            Case 12 'm7
                myCrdtype = "Minor 7th Chord"
                myCrdSym = "m7, min7, -7"
                myCrdSteps = "1-b3-5-b7"
                myRecScales = "Dorian, Aeolian, Phrygian, Pentatonic Minor"
                intFrets = New Integer() {-1, 0, 2, 0, 1, 0}

            Case 13 'm7b5
                myCrdtype = "Minor 7th Flat 5th Chord"
                myCrdSym = "m7b5, min7(-5), -7b5"
                myCrdSteps = "1-b3-b5-b7"
                myRecScales = "Locrian, Half Diminished #2 (Locrian #2)"
                intFrets = New Integer() {-1, 0, 1, 0, 1, 3}

            Case 14 'm7#5
                myCrdtype = "Minor 7th Sharp 5th Chord"
                myCrdSym = "m7#5, min7(+5), -7#5"
                myCrdSteps = "1-b3-#5-b7"
                myRecScales = "Aeolian, Phrygian"
                intFrets = New Integer() {-1, 0, 3, 0, 1, 1}

            Case 15 'm9
                myCrdtype = "Minor 9th Chord"
                myCrdSym = "m9, min9, -9"
                myCrdSteps = "1-b3-5-b7-9"
                myRecScales = "Dorian, Aeolian"
                intFrets = New Integer() {-1, 0, 2, 4, 1, 3}

            Case 16 'm11
                myCrdtype = "Minor 11th Chord"
                myCrdSym = "m11, min11, -11"
                myCrdSteps = "1-b3-5-b7-9-11"
                myRecScales = "Dorian, Aeolian"
                intFrets = New Integer() {-1, 0, 0, 0, 1, 0}

            Case 17 'm13
                myCrdtype = "Minor 13th Chord"
                myCrdSym = "m13, min13, -13"
                myCrdSteps = "1-b3-5-b7-9-11-13"
                myRecScales = "Dorian"
                intFrets = New Integer() {-1, 0, 4, 0, 1, 0}

            Case 18 'mmaj7
                myCrdtype = "Minor Major 7th Chord"
                myCrdSym = "mmaj7, m(maj7), min(maj7)"
                myCrdSteps = "1-b3-5-7"
                myRecScales = "Harmonic Minor, Melodic Minor (Ascending)"
                intFrets = New Integer() {-1, 0, 2, 1, 1, 0}

            Case 19 'mmaj9
                myCrdtype = "Minor Major 9th Chord"
                myCrdSym = "mmaj9, m(maj9), min(maj9)"
                myCrdSteps = "1-b3-5-7-9"
                myRecScales = "Harmonic Minor, Melodic Minor (Ascending)"
                intFrets = New Integer() {-1, 0, 2, 4, 1, 4}

            Case 20 'aug
                myCrdtype = "Augmented Chord"
                myCrdSym = "aug, +, +5"
                myCrdSteps = "1-3-#5"
                myRecScales = "Whole Tone, Augmented, Lydian Augmented"
                intFrets = New Integer() {-1, 0, 3, 2, 2, 1}

            Case 21 'dim
                myCrdtype = "Diminished Chord"
                myCrdSym = "dim, o, m(b5)"
                myCrdSteps = "1-b3-b5"
                myRecScales = "Locrian, Diminished"
                ' This shape mutes the last string as well as the first, as cases 27, 28 and 36
                ' also do. Those -1 entries stay -1 after the shift.
                intFrets = New Integer() {-1, 0, 1, 2, 1, -1}

            Case 22 'dim7
                myCrdtype = "Diminished 7th Chord"
                myCrdSym = "dim7, o7"
                myCrdSteps = "1-b3-b5-bb7"
                myRecScales = "Diminished, Octatonic (W - H)"
                intFrets = New Integer() {-1, 0, 1, 2, 1, 2}

            Case 23 'sus4
                myCrdtype = "Suspended 4th Chord"
                myCrdSym = "sus4, sus"
                myCrdSteps = "1-4-5"
                myRecScales = "Major, Dorian, Pentatonic Neutral"
                intFrets = New Integer() {-1, 0, 0, 2, 3, 0}

            Case 24 'sus2
                myCrdtype = "Suspended 2nd Chord"
                myCrdSym = "sus2"
                myCrdSteps = "1-2-5"
                myRecScales = "Major, Pentatonic Major, Pentatonic Neutral"
                intFrets = New Integer() {-1, 0, 2, 2, 0, 0}

            Case 25 'sus2sus4
                myCrdtype = "Suspended 2nd and 4th Chord"
                myCrdSym = "sus2sus4, sus24"
                myCrdSteps = "1-2-4-5"
                myRecScales = "Major, Pentatonic Neutral, Egyptian"
                intFrets = New Integer() {-1, 0, 0, 2, 0, 0}

            Case 26 'add9
                myCrdtype = "Added 9th Chord"
                myCrdSym = "add9, add2"
                myCrdSteps = "1-3-5-9"
                myRecScales = "Major, Lydian, Pentatonic Major"
                intFrets = New Integer() {-1, 0, 2, 4, 2, 0}

            Case 27 '5
                myCrdtype = "Power Chord"
                myCrdSym = "5, (no3)"
                myCrdSteps = "1-5"
                myRecScales = "Major, Aeolian, Pentatonic Minor"
                ' In the power chord only the fifth, fourth and third strings are played. The two
                ' trailing -1 entries, like the leading one, are skipped by the shift loop.
                intFrets = New Integer() {-1, 0, 2, 2, -1, -1}

            Case 28 '-5
                myCrdtype = "Flat 5th Chord"
                myCrdSym = "-5, (b5)"
                myCrdSteps = "1-3-b5"
                myRecScales = "Whole Tone, Lydian"
                intFrets = New Integer() {-1, 0, 1, 2, 2, -1}

            Case 29 '6
                myCrdtype = "Major 6th Chord"
                myCrdSym = "6, M6, maj6"
                myCrdSteps = "1-3-5-6"
                myRecScales = "Major, Pentatonic Major"
                intFrets = New Integer() {-1, 0, 4, 2, 2, 0}

            Case 30 '6add9
                myCrdtype = "Major 6th Added 9th Chord"
                myCrdSym = "6add9, 6/9"
                myCrdSteps = "1-3-5-6-9"
                myRecScales = "Major, Pentatonic Major"
                intFrets = New Integer() {-1, 0, 4, 4, 2, 0}

            Case 31 '7
                myCrdtype = "Dominant 7th Chord"
                myCrdSym = "7, dom7"
                myCrdSteps = "1-3-5-b7"
                myRecScales = "Dominant Seventh, Overtone"
                intFrets = New Integer() {-1, 0, 2, 0, 2, 0}

            Case 32 '7sus4
                myCrdtype = "Dominant 7th Suspended 4th Chord"
                myCrdSym = "7sus4, 7sus"
                myCrdSteps = "1-4-5-b7"
                myRecScales = "Dominant Seventh, Pentatonic Neutral"
                intFrets = New Integer() {-1, 0, 0, 0, 3, 0}

            Case 33 '7b5
                myCrdtype = "Dominant 7th Flat 5th Chord"
                myCrdSym = "7b5, 7(-5)"
                myCrdSteps = "1-3-b5-b7"
                myRecScales = "Whole Tone, Overtone"
                intFrets = New Integer() {-1, 0, 1, 0, 2, 3}

            Case 34 '7#5
                myCrdtype = "Dominant 7th Sharp 5th Chord"
                myCrdSym = "7#5, 7(+5), 7+"
                myCrdSteps = "1-3-#5-b7"
                myRecScales = "Whole Tone, Hindu"
                intFrets = New Integer() {-1, 0, 3, 0, 2, 1}

            Case 35 '7b9
                myCrdtype = "Dominant 7th Flat 9th Chord"
                myCrdSym = "7b9, 7(-9)"
                myCrdSteps = "1-3-5-b7-b9"
                myRecScales = "Octatonic (H - W), Spanish Gypsy"
                intFrets = New Integer() {-1, 0, 2, 3, 2, 3}

            Case 36 '7#9
                myCrdtype = "Dominant 7th Sharp 9th Chord"
                myCrdSym = "7#9, 7(+9)"
                myCrdSteps = "1-3-5-b7-#9"
                myRecScales = "Octatonic (H - W)"
                ' This shape and cases 38 and 40 are written at frets 11 to 13. With a highest
                ' fret of 13, any root index of 3 or more passes 15, so these shapes are the ones
                ' the check below moves down an octave most readily.
                intFrets = New Integer() {-1, 12, 11, 12, 13, -1}

            Case 37 '7(b5,b9)
                myCrdtype = "Dominant 7th Flat 5th Flat 9th Chord"
                myCrdSym = "7(b5,b9), 7(-5,-9)"
                myCrdSteps = "1-3-b5-b7-b9"
                myRecScales = "Octatonic (H - W), Super Locrian"
                intFrets = New Integer() {-1, 0, 1, 3, 2, 3}

            Case 38 '7(b5,#9)
                myCrdtype = "Dominant 7th Flat 5th Sharp 9th Chord"
                myCrdSym = "7(b5,#9), 7(-5,+9)"
                myCrdSteps = "1-3-b5-b7-#9"
                myRecScales = "Octatonic (H - W), Super Locrian"
                intFrets = New Integer() {-1, 12, 11, 12, 13, 11}

            Case 39 '7(#5,b9)
                myCrdtype = "Dominant 7th Sharp 5th Flat 9th Chord"
                myCrdSym = "7(#5,b9), 7(+5,-9)"
                myCrdSteps = "1-3-#5-b7-b9"
                myRecScales = "Super Locrian, Spanish Gypsy"
                intFrets = New Integer() {-1, 0, 3, 3, 2, 3}

            Case 40 '7(#5,#9)
                myCrdtype = "Dominant 7th Sharp 5th Sharp 9th Chord"
                myCrdSym = "7(#5,#9), 7(+5,+9)"
                myCrdSteps = "1-3-#5-b7-#9"
                myRecScales = "Super Locrian"
                intFrets = New Integer() {-1, 12, 11, 12, 13, 13}

            Case 41 '9
                myCrdtype = "Dominant 9th Chord"
                myCrdSym = "9, dom9"
                myCrdSteps = "1-3-5-b7-9"
                myRecScales = "Dominant Seventh, Overtone"
                intFrets = New Integer() {-1, 0, 2, 4, 2, 3}

            Case 42 '9b5
                myCrdtype = "Dominant 9th Flat 5th Chord"
                myCrdSym = "9b5, 9(-5)"
                myCrdSteps = "1-3-b5-b7-9"
                myRecScales = "Whole Tone, Overtone"
                intFrets = New Integer() {-1, 0, 1, 4, 2, 3}

            Case 43 '9#5
                myCrdtype = "Dominant 9th Sharp 5th Chord"
                myCrdSym = "9#5, 9(+5), 9+"
                myCrdSteps = "1-3-#5-b7-9"
                myRecScales = "Whole Tone"
                intFrets = New Integer() {-1, 0, 3, 4, 2, 3}

            Case 44 '11
                myCrdtype = "Dominant 11th Chord"
                myCrdSym = "11, dom11"
                myCrdSteps = "1-3-5-b7-9-11"
                myRecScales = "Dominant Seventh"
                ' All five upper strings are open. After the shift every played string sits on the
                ' same fret, the shift value itself.
                intFrets = New Integer() {-1, 0, 0, 0, 0, 0}

            Case 45 '11b9
                myCrdtype = "Dominant 11th Flat 9th Chord"
                myCrdSym = "11b9, 11(-9)"
                myCrdSteps = "1-3-5-b7-b9-11"
                myRecScales = "Spanish Gypsy, Jewish (Ahaba Rabba)"
                intFrets = New Integer() {-1, 0, 2, 3, 3, 3}

            Case 46 '13
                myCrdtype = "Dominant 13th Chord"
                myCrdSym = "13, dom13"
                myCrdSteps = "1-3-5-b7-9-13"
                myRecScales = "Dominant Seventh, Overtone"
                intFrets = New Integer() {-1, 0, 4, 0, 2, 0}

            Case 47 '13#11
                myCrdtype = "Dominant 13th Sharp 11th Chord"
                myCrdSym = "13#11, 13(+11)"
                myCrdSteps = "1-3-5-b7-9-#11-13"
                myRecScales = "Overtone, Overtone Dominant"
                intFrets = New Integer() {-1, 0, 1, 0, 2, 2}

            Case 48 '13b9
                myCrdtype = "Dominant 13th Flat 9th Chord"
                myCrdSym = "13b9, 13(-9)"
                myCrdSteps = "1-3-5-b7-b9-13"
                myRecScales = "Octatonic (H - W)"
                intFrets = New Integer() {-1, 0, 4, 3, 2, 3}
        End Select
        ' A muted string stays muted, and every other string moves up by the root's index, or an
        ' octave below that where the shape would pass the 15th fret, the last one the board draws.
        Dim intShift As Integer = lstRoot.SelectedIndex
        ' Worked example: Major {-1,0,2,2,2,0} with root index 3 gives a highest fret of 2+3=5, so
        ' there is no drop and the result is {-1,3,5,5,5,3}. For 7#9 {-1,12,11,12,13,-1} with
        ' index 5, 13+5=18 exceeds 15, so the shift becomes 5-12=-7 and the result is
        ' {-1,5,4,5,6,-1}. A shape whose highest fret is 4 or less drops only from index 12 up,
        ' where the shift stays at 0 or more, so no played string goes below fret 0. The 11-to-13
        ' shapes land no lower than fret 2.
        If intFrets.Max() + intShift > 15 Then intShift -= 12
        ' Every array above has six entries, one per ShowCrd argument, so indices 0 to 5 cover
        ' each string.
        For intString As Integer = 0 To 5
            ' Only -1 is skipped. An open string (0) is shifted like a fretted one, so the open A
            ' of the base shape becomes the root's fret.
            If intFrets(intString) > -1 Then intFrets(intString) += intShift
        Next
        ' This call is reached only after both selection guards pass, so a partial selection never
        ' draws a shape.
        ShowCrd(intFrets(0), intFrets(1), intFrets(2), intFrets(3), intFrets(4), intFrets(5))
    End Sub


    ''' <summary>
    ''' Clearing the type makes the user pick a type again for the new root.
    ''' </summary>
    Private Sub lstRoot_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRoot.SelectedIndexChanged
        ' This enables the type list that rbRegChord_CheckedChanged leaves disabled, so a type can
        ' be chosen only after the root has changed.
        lstType.Enabled = True
        ' Setting the index to -1 raises lstType's SelectedIndexChanged when a type was selected.
        lstType.SelectedIndex = -1
    End Sub


    ''' <summary>
    ''' This handler runs for user picks and also for the -1 resets made by
    ''' lstRoot_SelectedIndexChanged and the radio-button handlers.
    ''' </summary>
    Private Sub lstType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstType.SelectedIndexChanged
        ' Runs before More Info is enabled so the fields it passes are filled for this selection.
        PickRegChord()
        ' For a cleared type the index is -1, PickRegChord has already returned early, and More
        ' Info is disabled. Any pick of 0 or more enables it.
        btnMoreInfo.Enabled = lstType.SelectedIndex > -1
    End Sub

    ''' <summary>
    ''' Every close path, including btnClose and the title bar, ends up here. The first request is
    ''' cancelled and starts the fade. The timer's own Close call comes back through here with the
    ''' flag set and is allowed.
    ''' </summary>
    Private Sub frmChords_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The flag becomes True in tCloseTime_Tick just before that handler calls Close.
        If mblnOKtoClose = False Then
            ' Cancelling keeps the form on screen at its current opacity, so the fade can be seen.
            e.Cancel = True
            ' Without the flag check, the timer's Close would be cancelled again and the form
            ' would never close.
            tCloseTime.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Each tick lowers opacity by 0.1, so a fade from 1.0 takes about ten ticks.
    ''' </summary>
    Private Sub tCloseTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tCloseTime.Tick
        ' The step of 0.1 fixes only the number of ticks. The fade's running time is that count
        ' multiplied by tCloseTime's Interval.
        Me.Opacity = Me.Opacity - 0.1
        ' Repeated subtraction of 0.1 leaves a tiny remainder, for example 1.0 minus ten steps
        ' gives about 2E-16, not 0. The exact zero is reached on the next tick, when the Opacity
        ' setter clamps the negative result to 0, so the fade takes eleven ticks.
        If Me.Opacity = 0 Then
            ' This must be set before Close, or the Closing handler would cancel the close again.
            mblnOKtoClose = True
            ' This Close raises frmChords_Closing again, and it now goes through because the flag
            ' is already set.
            Me.Close()
        End If
    End Sub


    ''' <summary>
    ''' This shows whatever PickSpecChord or PickRegChord last stored.
    ''' </summary>
    Private Sub btnMoreInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoreInfo.Click
        ' The five stored fields are passed in a fixed order: name, type, symbols, steps and
        ' scales.
        myChords.MoreInfo(myCrdName, myCrdtype, myCrdSym, myCrdSteps, myRecScales)
    End Sub


    Private Sub btnReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ' The radio-button handlers reach this same reset through btnReset.PerformClick, so the
        ' reset steps live in RefreshMe alone.
        RefreshMe()
    End Sub


    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Close raises frmChords_Closing, which cancels it and starts the fade instead of closing
        ' the form at once.
        Close()
    End Sub


    ''' <summary>
    ''' The two radio buttons are kept exclusive by hand here. The handler does not test Checked, so
    ''' it also runs when the button is unchecked.
    ''' </summary>
    Private Sub rbSpecChord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSpecChords.CheckedChanged
        ' If rbRegChords was checked, clearing it raises rbRegChord_CheckedChanged. That handler's
        ' body runs nested here before the lines below, and the lines below then set the final
        ' enabled states.
        rbRegChords.Checked = False
        ' Both regular-chord lists are turned off, so in this mode only lstSpecChords takes input.
        lstRoot.Enabled = False
        lstType.Enabled = False
        lstSpecChords.Enabled = True
        ' Clearing these selections can raise the list handlers. The disable below comes after
        ' them.
        lstRoot.SelectedIndex = -1
        ' Clearing the type raises lstType's handler. There PickRegChord returns at its -1 guard
        ' and More Info is disabled.
        lstType.SelectedIndex = -1
        ' This follows the selection resets above, after the list handlers they raise.
        btnMoreInfo.Enabled = False
        ' This goes through the same reset as the Reset button.
        btnReset.PerformClick()


    End Sub

    Private Sub rbRegChord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbRegChords.CheckedChanged
        ' As in rbSpecChord_CheckedChanged, clearing the other button can run its handler nested
        ' here. The assignments below come after it, so they decide the final state.
        rbSpecChords.Checked = False
        lstRoot.Enabled = True
        ' lstType stays disabled until lstRoot_SelectedIndexChanged enables it when the root
        ' changes.
        lstType.Enabled = False
        lstSpecChords.Enabled = False
        ' Setting this to -1 raises lstSpecChords' handler. That handler calls PickSpecChord,
        ' which matches no case, and then enables More Info.
        lstSpecChords.SelectedIndex = -1
        ' This must come after the line above so More Info ends up disabled.
        btnMoreInfo.Enabled = False
        ' Both modes end with the same reset, so switching modes runs RefreshMe through the Reset
        ' button.
        btnReset.PerformClick()
    End Sub

    ''' <summary>
    ''' Clicking forces the checked state, which drives the CheckedChanged handler that swaps the
    ''' enabled lists.
    ''' </summary>
    Private Sub rbRegChord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbRegChords.Click
        ' Setting Checked to True when it is already True raises no CheckedChanged, so clicking
        ' the selected button again does not reset the form.
        rbRegChords.Checked = True
    End Sub

    ''' <summary>
    ''' This mirrors rbRegChord_Click for the list of set chords.
    ''' </summary>
    Private Sub rbSpecChord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSpecChords.Click
        ' As with rbRegChord_Click, a second click on the already-checked button changes nothing.
        rbSpecChords.Checked = True
    End Sub


    ''' <summary>
    ''' PickSpecChord runs first so the fields are set before More Info can be used.
    ''' </summary>
    Private Sub lstSpecChords_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSpecChords.SelectedIndexChanged
        PickSpecChord()
        ' This is enabled for any index, including -1. rbRegChord_CheckedChanged disables it again
        ' after it clears this list.
        btnMoreInfo.Enabled = True
    End Sub


End Class
