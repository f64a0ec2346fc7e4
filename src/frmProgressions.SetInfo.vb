Partial Public Class frmProgressions
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the progressions panel for the current lstRoot and lstScale selection. It sets
    ''' strScale1, strName, strNotes and strInfo, the seven numeral labels, the seven chord labels
    ''' and lblScale, then calls GetInfo. Every text shown is a literal, and nothing is worked out
    ''' from the root, so each of the 84 branches carries its own copy of the data and a correction
    ''' has to be made in the branch it belongs to.
    ''' </summary>
    Private Sub SetInfo()
        ' Root index to key, as shown by the chords in each branch: 0 A, 1 A#/Bb, 2 B, 3 C, 4
        ' C#/Db, 5 D, 6 D#/Eb, 7 E, 8 F, 9 F#/Gb, 10 G, 11 G#/Ab. That is one semitone per step
        ' upward from A, so reordering the items of lstRoot would show another key's chords. An
        ' index with no Case, such as -1 when nothing is selected, matches nothing: every label
        ' keeps its old text and GetInfo is not called.
        Select Case lstRoot.SelectedIndex
            ' Root A, index 0, is where the semitone count starts. To check any major branch, add
            ' the major offsets 0, 2, 4, 5, 7, 9 and 11 to the root index, take each sum Mod 12,
            ' and read the names back through the root order. From 0 this gives 0, 2, 4, 5, 7, 9,
            ' 11, which is A, B, C#/Db, D, E, F#/Gb, G#/Ab, the strNotes text of the four major
            ' cases below. The branch is chosen from lstRoot.SelectedIndex itself, and intRoot,
            ' which the root list handler also sets, is not read here.
            Case 0
                ' Scale index, with the same order under all twelve roots: 0 major triads, 1 major
                ' sevenths, 2 major sixths, 3 major ninths, 4 natural minor triads, 5 harmonic
                ' minor triads, 6 melodic minor (ascending) triads. An index outside 0 to 6 leaves
                ' the panel unchanged and skips GetInfo.
                Select Case lstScale.SelectedIndex
                    ' Major triad case. Stacking thirds on each degree of a major scale gives the
                    ' quality order major, minor, minor, major, major, minor, diminished. The
                    ' seven chord labels below follow that order, and the case of the numerals
                    ' repeats it.
                    Case 0
                        ' strScale1 is copied from strScale on entry to every branch, and strScale
                        ' is not assigned in this method. The caption therefore shows whatever
                        ' strScale held when SetInfo ran.
                        strScale1 = strScale
                        ' The degree pattern inside strName repeats the numerals written to the
                        ' lbl...lbl labels below, so a change to one should be matched in the
                        ' other.
                        strName = "Major Triads I-ii-iii-IV-V-vi-vii*"
                        ' Inside strNotes a "-" separates notes and a "/" joins the two names of
                        ' one pitch. A "-" standing alone as a whole label, in the sixth and ninth
                        ' cases, marks an empty slot instead, so the same character is read two
                        ' ways depending on where it appears.
                        strNotes = "A-B-C#/Db-D-E-F#/Gb-G#/Ab"
                        ' GetInfo copies this text unchanged into lblTxtInfo, so its capitals and
                        ' punctuation are exactly what the user sees.
                        strInfo = "Major scale harmonized with triad chords"
                        ' Numeral case follows chord quality: upper case for a major chord, lower
                        ' case for a minor one, and a trailing "*" for a diminished one. Here vii*
                        ' stands over G#/Abdim.
                        lblIlbl.Text = "I"
                        ' ii is minor because B to D is 3 semitones and D to F#/Gb is 4, the
                        ' reverse of the 4-then-3 order of I.
                        lblIIlbl.Text = "ii"
                        ' iii is C#-E-G#: C# to E is 3 semitones and E to G# is 4, so it is minor
                        ' like ii.
                        lblIIIlbl.Text = "iii"
                        ' IV is D-F#-A, 4 then 3 semitones, so its numeral is upper case.
                        lblIVlbl.Text = "IV"
                        ' V is E-G#-B, also 4 then 3 semitones. IV and V are the two major chords
                        ' besides I.
                        lblVlbl.Text = "V"
                        ' vi is F#-A-C#, 3 then 4 semitones. F# lies 3 semitones below A, so vi is
                        ' the tonic chord of the minor key that shares this scale.
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii*"
                        ' Every branch writes all fifteen labels, including lblScale. A switch
                        ' from a seven-chord layout to a shorter one therefore never leaves chords
                        ' from the earlier selection on screen.
                        lblScale.Text = strScale1
                        ' Each chord stacks every other note of the scale on its degree. In A
                        ' major, A-C#-E is major (4 then 3 semitones), B-D-F# is minor (3 then 4),
                        ' and G#-B-D is diminished (3 then 3). A note with two names is written
                        ' "sharp/flat" with the chord suffix after both, so "C#/Dbm" reads as C#
                        ' minor or Db minor.
                        lblI.Text = "A"
                        lblII.Text = "Bm"
                        ' A chord label is the root's display name followed directly by the
                        ' quality suffix: "C#/Db" plus "m" gives "C#/Dbm". A major triad has no
                        ' suffix, as lblIV shows.
                        lblIII.Text = "C#/Dbm"
                        lblIV.Text = "D"
                        lblV.Text = "E"
                        lblVI.Text = "F#/Gbm"
                        lblVII.Text = "G#/Abdim"
                        ' GetInfo runs last, after every field and label for this selection has
                        ' been assigned. Anything it reads from them therefore belongs to the
                        ' current selection, not the previous one.
                        Call GetInfo()
                    ' Seventh case. The suffixes per degree are maj7, m7, m7, maj7, 7, m7, m7b5. V
                    ' is the only major triad whose added note lies 10 semitones above its root
                    ' rather than 11, so it is the only one written with a plain "7".
                    Case 1
                        strScale1 = strScale
                        ' In the seventh layout the seventh degree is written "vii" without the
                        ' "*" marker, and its chord is the half-diminished m7b5.
                        strName = "Major 7th I-ii-iii-IV-V-vi-vii"
                        ' This is the same A major scale as in Case 0. Scale indexes 0 to 3 of one
                        ' root share one strNotes text and change only the chord layer, so a
                        ' respelling of this root's major scale has to be repeated in four cases.
                        strNotes = "A-B-C#/Db-D-E-F#/Gb-G#/Ab"
                        strInfo = "Major scale harmonized with seventh chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii"
                        lblScale.Text = strScale1
                        ' A seventh chord adds one more third on top of the triad. Amaj7 is
                        ' A-C#-E-G# (4+3+4), E7 is E-G#-B-D (4+3+3), and G#m7b5 is G#-B-D-F#
                        ' (3+3+4).
                        lblI.Text = "Amaj7"
                        ' Bm7 is B-D-F#-A: the minor triad, 3 then 4 semitones, with one more
                        ' 3-semitone third on top.
                        lblII.Text = "Bm7"
                        lblIII.Text = "C#/Dbm7"
                        lblIV.Text = "Dmaj7"
                        ' Dmaj7 above is D-F#-A-C#, whose top third is 4 semitones. In E7 the top
                        ' third, B to D, is only 3 semitones, which is why this chord is written
                        ' "7" and not "maj7".
                        lblV.Text = "E7"
                        lblVI.Text = "F#/Gbm7"
                        lblVII.Text = "G#/Abm7b5"
                        Call GetInfo()
                    ' Sixth case. Four slots are filled, on I, ii, IV and V, with the suffixes 6,
                    ' m6, 6 and 6.
                    Case 2
                        strScale1 = strScale
                        ' The sixth layout offers only I, ii, IV and V. The iii, vi and vii slots
                        ' get "-" in both the numeral and the chord label so that they read empty.
                        strName = "Major 6th I-ii-IV-V"
                        ' strNotes still lists all seven notes, including those under the dashed
                        ' degrees, so the notes line stays complete while the chord row is
                        ' partial.
                        strNotes = "A-B-C#/Db-D-E-F#/Gb-G#/Ab"
                        strInfo = "Major scale harmonized with sixth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        ' Each dashed numeral here is paired with a dashed chord label below,
                        ' lblIII, lblVI and lblVII. If only one of a pair were changed, a numeral
                        ' would be left without a chord or a chord without a numeral.
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "-"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        ' A sixth chord is the triad plus the note 9 semitones above the root. A6
                        ' is A-C#-E-F#, and Bm6 is B-D-F#-G#.
                        lblI.Text = "A6"
                        lblII.Text = "Bm6"
                        lblIII.Text = "-"
                        ' D6 is D-F#-A-B: the D major triad plus B, 9 semitones above D.
                        lblIV.Text = "D6"
                        ' E6 is E-G#-B-C#. The added C# lies 9 semitones above E and is itself a
                        ' note of A major.
                        lblV.Text = "E6"
                        lblVI.Text = "-"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Ninth case. Five slots are filled, on I, ii, IV, V and vi, with the suffixes
                    ' maj9, m9, maj9, 9 and m9. Each chord is the Case 1 seventh chord on the same
                    ' degree plus one more third.
                    Case 3
                        strScale1 = strScale
                        ' The ninth layout offers I, ii, IV, V and vi. iii and vii are dashed.
                        strName = "Major 9th I-ii-IV-V-vi"
                        strNotes = "A-B-C#/Db-D-E-F#/Gb-G#/Ab"
                        strInfo = "Major scale harmonized with ninth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        ' A ninth chord is the seventh chord plus the note 14 semitones above the
                        ' root. Amaj9 is A-C#-E-G#-B, and E9 is E-G#-B-D-F#.
                        lblI.Text = "Amaj9"
                        ' Bm9 is B-D-F#-A-C#, which is Bm7 from Case 1 with C#, 14 semitones above
                        ' B, on top.
                        lblII.Text = "Bm9"
                        lblIII.Text = "-"
                        ' Dmaj9 is D-F#-A-C#-E, which is Dmaj7 plus E, a whole tone above D in the
                        ' next octave.
                        lblIV.Text = "Dmaj9"
                        lblV.Text = "E9"
                        ' F#/Gbm9 is F#-A-C#-E-G#. vi is filled here but dashed in the sixth case,
                        ' so the set of dashed slots differs between Case 2 and Case 3.
                        lblVI.Text = "F#/Gbm9"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Natural minor case. The qualities run minor, diminished, major, minor,
                    ' minor, major, major, which is the major triad order rotated to start on its
                    ' sixth degree.
                    Case 4
                        strScale1 = strScale
                        ' The numerals in strName, i-ii*-III-iv-v-VI-VII, follow the same case
                        ' rule as the numeral labels: lower for minor, upper for major, "*" for
                        ' diminished.
                        strName = "Natural Minor Triads i-ii*-III-iv-v-VI-VII"
                        ' A natural minor has no sharps or flats. Its steps are 2-1-2-2-1-2-2
                        ' semitones: A to B is 2, B to C is 1, and so on.
                        strNotes = "A-B-C-D-E-F-G"
                        ' These are the notes of C major started on A. In general the natural
                        ' minor on root index r uses the same notes as the major on index (r + 3)
                        ' Mod 12. For r = 0 that is 3, C, whose major strNotes is "C-D-E-F-G-A-B".
                        strInfo = "Natural minor scale harmonized with triads"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "v"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "VII"
                        lblScale.Text = strScale1
                        ' The fifth degree is minor here (E-G-B) because the seventh note, G, is
                        ' not raised. Compare the harmonic minor branch, where it becomes E major.
                        lblI.Text = "Am"
                        ' Bdim is B-D-F, 3 then 3 semitones, which is why its numeral is lower
                        ' case with the "*" marker.
                        lblII.Text = "Bdim"
                        ' C is C-E-G, 4 then 3 semitones. It is III, the first major chord in the
                        ' natural minor row.
                        lblIII.Text = "C"
                        lblIV.Text = "Dm"
                        lblV.Text = "Em"
                        lblVI.Text = "F"
                        lblVII.Text = "G"
                        Call GetInfo()
                    ' Harmonic minor case. The row is i, ii*, III augmented, iv, V, VI, vii*. III
                    ' is the only augmented chord among this root's cases; the "aug" suffix sits
                    ' on the chord label while its numeral stays a plain upper-case "III".
                    Case 5
                        strScale1 = strScale
                        ' Harmonic minor raises the seventh note from G to G#, giving steps
                        ' 2-1-2-2-1-3-1. That one change alters three chords from the natural
                        ' minor: III becomes Caug (C-E-G#, 4+4), v becomes V, E (E-G#-B), and VII
                        ' becomes vii*, G#/Abdim (G#-B-D).
                        strName = "Harmonic Minor Triad i-ii*-III-iv-V-VI-vii*"
                        ' The harmonic minor offsets from the root are 0, 2, 3, 5, 7, 8 and 11.
                        ' From index 0 they give A, B, C, D, E, F and G#/Ab, and the step from 11
                        ' back to A at 12 is the closing single semitone.
                        strNotes = "A-B-C-D-E-F-G#/Ab"
                        strInfo = "Harmonic minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "Am"
                        lblII.Text = "Bdim"
                        lblIII.Text = "Caug"
                        lblIV.Text = "Dm"
                        lblV.Text = "E"
                        lblVI.Text = "F"
                        lblVII.Text = "G#/Abdim"
                        Call GetInfo()
                    ' Melodic minor ascending case. The row is i, ii, III augmented, IV, V, vi*,
                    ' vii*. Only i has the same quality as in the natural minor case; every other
                    ' degree changes.
                    Case 6
                        strScale1 = strScale
                        ' Melodic minor ascending raises both the sixth and the seventh note (F#,
                        ' G#), giving steps 2-1-2-2-2-2-1. As a result ii is minor (B-D-F#), IV is
                        ' major (D-F#-A), and vi* is diminished (F#-A-C).
                        strName = "Melodic Minor Triad i-ii-III-IV-V-vi*-vii*"
                        ' The melodic offsets are 0, 2, 3, 5, 7, 9 and 11. From index 0 they give
                        ' A, B, C, D, E, F#/Gb and G#/Ab. This differs from A major only in the
                        ' third note, C instead of C#/Db.
                        strNotes = "A-B-C-D-E-F#/Gb-G#/Ab"
                        strInfo = "Melodic minor (Ascending) scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi*"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "Am"
                        ' Bm is B-D-F#. The raised F# turns the natural minor's Bdim into a minor
                        ' triad.
                        lblII.Text = "Bm"
                        lblIII.Text = "Caug"
                        ' D is D-F#-A. It is major here because F#/Gb replaces F.
                        lblIV.Text = "D"
                        lblV.Text = "E"
                        lblVI.Text = "F#/Gbdim"
                        lblVII.Text = "G#/Abdim"
                        Call GetInfo()
                End Select

            ' Root A#/Bb. Every black-key pitch is written as a sharp/flat pair, never as one
            ' name. Bb major steps 2-2-1-2-2-2-1: A#/Bb to C is 2, C to D is 2, D to D#/Eb is 1.
            Case 1
                ' The scale indexes under this root run in the same seven-case order as under A,
                ' so the same lstScale index gives the same kind of progression whichever root is
                ' selected.
                Select Case lstScale.SelectedIndex
                    ' From index 1 the major offsets give 1, 3, 5, 6, 8, 10 and 12 Mod 12 = 0.
                    ' Read back through the root order these are A#/Bb, C, D, D#/Eb, F, G and A,
                    ' the notes in strNotes.
                    Case 0
                        strScale1 = strScale
                        strName = "Major Triads I-ii-iii-IV-V-vi-vii*"
                        strNotes = "A#/Bb-C-D-D#/Eb-F-G-A"
                        strInfo = "Major scale harmonized with triad chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        ' A major chord on a two-named pitch is written as the bare pair "A#/Bb",
                        ' with no suffix after it.
                        lblI.Text = "A#/Bb"
                        ' Cm is C-D#/Eb-G, 3 then 4 semitones.
                        lblII.Text = "Cm"
                        lblIII.Text = "Dm"
                        ' D#/Eb is Eb-G-Bb, 4 then 3 semitones, and is the IV of this key.
                        lblIV.Text = "D#/Eb"
                        lblV.Text = "F"
                        ' Gm is G-Bb-D. G lies 3 semitones below the root and is the tonic of the
                        ' natural minor on the same notes.
                        lblVI.Text = "Gm"
                        ' The diminished seventh-degree triad here is A-C-Eb (3+3).
                        lblVII.Text = "Adim"
                        Call GetInfo()
                    ' Seventh case for A#/Bb. The suffixes keep the maj7, m7, m7, maj7, 7, m7,
                    ' m7b5 order, so the plain 7 falls on F, the fifth note.
                    Case 1
                        strScale1 = strScale
                        strName = "Major 7th I-ii-iii-IV-V-vi-vii"
                        strNotes = "A#/Bb-C-D-D#/Eb-F-G-A"
                        strInfo = "Major scale harmonized with seventh chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii"
                        lblScale.Text = strScale1
                        ' A#/Bbmaj7 is Bb-D-F-A, 4+3+4. The suffix "maj7" follows the whole
                        ' two-name root.
                        lblI.Text = "A#/Bbmaj7"
                        lblII.Text = "Cm7"
                        lblIII.Text = "Dm7"
                        lblIV.Text = "D#/Ebmaj7"
                        ' F7 is F-A-C-Eb, 4+3+3, the V of this key.
                        lblV.Text = "F7"
                        lblVI.Text = "Gm7"
                        ' Am7b5 is A-C-Eb-G (3+3+4).
                        lblVII.Text = "Am7b5"
                        Call GetInfo()
                    ' Sixth case for A#/Bb. The filled slots are on A#/Bb, C, D#/Eb and F, and
                    ' iii, vi and vii are dashed as under A.
                    Case 2
                        strScale1 = strScale
                        strName = "Major 6th I-ii-IV-V"
                        strNotes = "A#/Bb-C-D-D#/Eb-F-G-A"
                        strInfo = "Major scale harmonized with sixth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "-"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        ' A#/Bb6 is Bb-D-F-G. G lies 9 semitones above Bb.
                        lblI.Text = "A#/Bb6"
                        ' Cm6 is C-Eb-G-A. A lies 9 semitones above C and is the seventh note of
                        ' this scale.
                        lblII.Text = "Cm6"
                        lblIII.Text = "-"
                        lblIV.Text = "D#/Eb6"
                        lblV.Text = "F6"
                        lblVI.Text = "-"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Ninth case for A#/Bb. As under A, iii and vii are dashed.
                    Case 3
                        strScale1 = strScale
                        ' GetInfo shows strName exactly as written, so the text "Major 9-th" is
                        ' what lblTxtName displays for this root's ninth case.
                        strName = "Major 9-th I-ii-IV-V-vi"
                        strNotes = "A#/Bb-C-D-D#/Eb-F-G-A"
                        strInfo = "Major scale harmonized with ninth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        lblI.Text = "A#/Bbmaj9"
                        lblII.Text = "Cm9"
                        lblIII.Text = "-"
                        lblIV.Text = "D#/Ebmaj9"
                        ' F9 is F-A-C-Eb-G: F7 plus G, 14 semitones above F.
                        lblV.Text = "F9"
                        ' Gm9 is G-Bb-D-F-A.
                        lblVI.Text = "Gm9"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Natural minor case for A#/Bb. By the (r + 3) Mod 12 rule, index 1 maps to 4,
                    ' so these notes are those of the C#/Db major case.
                    Case 4
                        strScale1 = strScale
                        strName = "Natural minor triads i-ii*-III-iv-v-VI-VII"
                        ' A#/Bb natural minor counts 2-1-2-2-1-2-2: A#/Bb to C 2, C to C#/Db 1,
                        ' C#/Db to D#/Eb 2, D#/Eb to F 2, F to F#/Gb 1, F#/Gb to G#/Ab 2, and back
                        ' to A#/Bb 2.
                        strNotes = "A#/Bb-C-C#/Db-D#/Eb-F-F#/Gb-G#/Ab"
                        strInfo = "Natural minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "v"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "VII"
                        lblScale.Text = strScale1
                        ' A#/Bbm is Bb-Db-F, 3 then 4 semitones.
                        lblI.Text = "A#/Bbm"
                        ' Cdim is C-Eb-Gb, 3 then 3 semitones.
                        lblII.Text = "Cdim"
                        ' C#/Db is Db-F-Ab, the first major chord of the row.
                        lblIII.Text = "C#/Db"
                        lblIV.Text = "D#/Ebm"
                        lblV.Text = "Fm"
                        lblVI.Text = "F#/Gb"
                        lblVII.Text = "G#/Ab"
                        Call GetInfo()
                    ' Harmonic case for A#/Bb. Compared with the natural minor case, three labels
                    ' change: lblIII from C#/Db to C#/Dbaug, lblV from Fm to F, and lblVII from
                    ' G#/Ab to Adim. The other four chord texts are the same.
                    Case 5
                        strScale1 = strScale
                        strName = "Harmonic minor triad i-ii*-III-iv-V-VI-vii*"
                        ' The raised seventh is written A. The gap from F#/Gb to A is the
                        ' 3-semitone step of harmonic minor, and A to A#/Bb closes with 1.
                        strNotes = "A#/Bb-C-C#/Db-D#/Eb-F-F#/Gb-A"
                        strInfo = "Harmonic minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "A#/Bbm"
                        lblII.Text = "Cdim"
                        ' C#/Dbaug is C#-F-A, two stacked 4-semitone thirds. Adim below is
                        ' A-C-D#/Eb (3+3).
                        lblIII.Text = "C#/Dbaug"
                        lblIV.Text = "D#/Ebm"
                        ' F is F-A-C. The raised A makes V major where the natural minor case had
                        ' Fm.
                        lblV.Text = "F"
                        lblVI.Text = "F#/Gb"
                        lblVII.Text = "Adim"
                        Call GetInfo()
                    ' Melodic case for A#/Bb. Compared with the harmonic case, lblII goes from
                    ' Cdim to Cm, lblIV from D#/Ebm to D#/Eb, and lblVI from F#/Gb to Gdim. lblI,
                    ' lblIII, lblV and lblVII keep their text.
                    Case 6
                        strScale1 = strScale
                        strName = "Melodic minor triad i-ii-III-IV-V-vi*-vii*"
                        ' From index 1 the melodic offsets 0, 2, 3, 5, 7, 9, 11 give 1, 3, 4, 6,
                        ' 8, 10 and 0: A#/Bb, C, C#/Db, D#/Eb, F, G and A.
                        strNotes = "A#/Bb-C-C#/Db-D#/Eb-F-G-A"
                        strInfo = "Melodic minor (ascending) scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi*"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "A#/Bbm"
                        ' Cm is C-Eb-G. The raised G makes ii minor, where the natural and
                        ' harmonic cases have Cdim.
                        lblII.Text = "Cm"
                        lblIII.Text = "C#/Dbaug"
                        ' D#/Eb is Eb-G-Bb. It is major because G replaces F#/Gb.
                        lblIV.Text = "D#/Eb"
                        lblV.Text = "F"
                        ' Melodic minor raises F#/Gb to G and G#/Ab to A. vi* is then
                        ' G-A#/Bb-C#/Db, a 3+3 diminished triad.
                        lblVI.Text = "Gdim"
                        ' Adim is A-C-Eb, 3 then 3 semitones, the same vii* as in the harmonic
                        ' case.
                        lblVII.Text = "Adim"
                        Call GetInfo()
                End Select

            ' Root B: B major uses five sharp notes, B-C#-D#-E-F#-G#-A#, so only B and E appear
            ' under a single name.
            Case 2
                ' Under root B the seven scale cases follow the same order again.
                Select Case lstScale.SelectedIndex
                    ' From index 2 the major offsets give 2, 4, 6, 7, 9, 11 and 1. Read back these
                    ' are B, C#/Db, D#/Eb, E, F#/Gb, G#/Ab and A#/Bb.
                    Case 0
                        strScale1 = strScale
                        strName = "Major triads I-ii-iii-IV-V-vi-vii*"
                        strNotes = "B-C#/Db-D#/Eb-E-F#/Gb-G#/Ab-A#/Bb"
                        strInfo = "Major scale harmonized with triad chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "B"
                        ' C#/Dbm is C#-E-G#, 3 then 4 semitones.
                        lblII.Text = "C#/Dbm"
                        ' D#/Ebm is D#-F#-A#.
                        lblIII.Text = "D#/Ebm"
                        lblIV.Text = "E"
                        ' F#/Gb is F#-A#-C#. Because the chord is major, it is written as the bare
                        ' pair.
                        lblV.Text = "F#/Gb"
                        lblVI.Text = "G#/Abm"
                        ' A#/Bbdim is A#-C#-E (3+3).
                        lblVII.Text = "A#/Bbdim"
                        Call GetInfo()
                    ' Seventh case for B. The plain 7 falls on F#/Gb and the m7b5 on A#/Bb.
                    Case 1
                        strScale1 = strScale
                        strName = "Major 7-th I-ii-iii-IV-V-vi-vii"
                        strNotes = "B-C#/Db-D#/Eb-E-F#/Gb-G#/Ab-A#/Bb"
                        strInfo = "Major scale harmonized with seventh chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii"
                        lblScale.Text = strScale1
                        ' Bmaj7 is B-D#-F#-A#, 4+3+4.
                        lblI.Text = "Bmaj7"
                        lblII.Text = "C#/Dbm7"
                        lblIII.Text = "D#/Ebm7"
                        lblIV.Text = "Emaj7"
                        ' F#/Gb7 is F#-A#-C#-E. The suffix "7" follows the two-name root directly.
                        lblV.Text = "F#/Gb7"
                        lblVI.Text = "G#/Abm7"
                        ' A#/Bbm7b5 is A#-C#-E-G#.
                        lblVII.Text = "A#/Bbm7b5"
                        Call GetInfo()
                    ' Sixth case for B. The filled slots are on B, C#/Db, E and F#/Gb.
                    Case 2
                        strScale1 = strScale
                        strName = "Major 6-th I-ii-IV-V"
                        strNotes = "B-C#/Db-D#/Eb-E-F#/Gb-G#/Ab-A#/Bb"
                        strInfo = "Major scale harmonized with sixth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "-"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        ' B6 is B-D#-F#-G#.
                        lblI.Text = "B6"
                        ' C#/Dbm6 is C#-E-G#-A#. A# lies 9 semitones above C#.
                        lblII.Text = "C#/Dbm6"
                        lblIII.Text = "-"
                        lblIV.Text = "E6"
                        lblV.Text = "F#/Gb6"
                        lblVI.Text = "-"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Ninth case for B. The plain 9 falls on F#/Gb and the two m9 chords on C#/Db
                    ' and G#/Ab.
                    Case 3
                        strScale1 = strScale
                        strName = "Major 9-th I-ii-IV-V-vi"
                        strNotes = "B-C#/Db-D#/Eb-E-F#/Gb-G#/Ab-A#/Bb"
                        strInfo = "Major scale harmonized with ninth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        ' Bmaj9 is B-D#-F#-A#-C#.
                        lblI.Text = "Bmaj9"
                        lblII.Text = "C#/Dbm9"
                        lblIII.Text = "-"
                        lblIV.Text = "Emaj9"
                        lblV.Text = "F#/Gb9"
                        ' G#/Abm9 is G#-B-D#-F#-A#.
                        lblVI.Text = "G#/Abm9"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Natural minor case for B. From index 2 the offsets 0, 2, 3, 5, 7, 8, 10 give
                    ' 2, 4, 5, 7, 9, 10, 0: B, C#/Db, D, E, F#/Gb, G, A. By the (r + 3) Mod 12
                    ' rule these match the D major case at index 5.
                    Case 4
                        strScale1 = strScale
                        strName = "Natural minor triads i-ii*-III-iv-v-VI-VII"
                        ' B natural minor, B-C#-D-E-F#-G-A, gives major chords on III (D), VI (G)
                        ' and VII (A).
                        strNotes = "B-C#/Db-D-E-F#/Gb-G-A"
                        strInfo = "Natural minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "v"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "VII"
                        lblScale.Text = strScale1
                        lblI.Text = "Bm"
                        ' C#/Dbdim is C#-E-G, 3 then 3 semitones.
                        lblII.Text = "C#/Dbdim"
                        lblIII.Text = "D"
                        lblIV.Text = "Em"
                        lblV.Text = "F#/Gbm"
                        lblVI.Text = "G"
                        lblVII.Text = "A"
                        Call GetInfo()
                    ' Harmonic case for B. Compared with the natural minor case, lblIII goes from
                    ' D to Daug, lblV from F#/Gbm to F#/Gb, and lblVII from A to A#/Bbdim.
                    Case 5
                        strScale1 = strScale
                        strName = "Harmonic minor triad i-ii*-III-iv-V-VI-vii*"
                        ' The harmonic form raises A to A#/Bb, which turns III into Daug (D-F#-A#,
                        ' 4+4) and V into the major F#/Gb.
                        strNotes = "B-C#/Db-D-E-F#/Gb-G-A#/Bb"
                        strInfo = "Harmonic minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "Bm"
                        lblII.Text = "C#/Dbdim"
                        lblIII.Text = "Daug"
                        lblIV.Text = "Em"
                        ' F#/Gb is F#-A#-C#. The raised A#/Bb makes V major.
                        lblV.Text = "F#/Gb"
                        lblVI.Text = "G"
                        lblVII.Text = "A#/Bbdim"
                        Call GetInfo()
                    ' Melodic case for B. Compared with the harmonic case, lblII becomes C#/Dbm,
                    ' lblIV becomes E, and lblVI becomes G#/Abdim. The other four labels are
                    ' unchanged.
                    Case 6
                        strScale1 = strScale
                        strName = "Melodic minor triad i-ii-III-IV-V-vi*-vii*"
                        ' From index 2 the melodic offsets give 2, 4, 5, 7, 9, 11 and 1: B, C#/Db,
                        ' D, E, F#/Gb, G#/Ab and A#/Bb.
                        strNotes = "B-C#/Db-D-E-F#/Gb-G#/Ab-A#/Bb"
                        strInfo = "Melodic minor (ascending) scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi*"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "Bm"
                        ' C#/Dbm is C#-E-G#. The raised G# makes ii minor.
                        lblII.Text = "C#/Dbm"
                        lblIII.Text = "Daug"
                        ' E is E-G#-B. The raised G# makes IV major.
                        lblIV.Text = "E"
                        lblV.Text = "F#/Gb"
                        ' In B melodic minor, vi* is G#-B-D and vii* is A#-C#-E, both 3+3.
                        lblVI.Text = "G#/Abdim"
                        lblVII.Text = "A#/Bbdim"
                        Call GetInfo()
                End Select

            ' Root C. C major has no accidentals, so this group shows the degree pattern with
            ' plain names: C Dm Em F G Am Bdim.
            Case 3
                ' Under root C the scale cases keep the same order.
                Select Case lstScale.SelectedIndex
                    ' From index 3 the major offsets give 3, 5, 7, 8, 10, 0 and 2: C, D, E, F, G,
                    ' A and B. These are all single names, so no chord in this case needs the
                    ' two-name form.
                    Case 0
                        strScale1 = strScale
                        strName = "Major triads I-ii-iii-IV-V-vi-vii*"
                        strNotes = "C-D-E-F-G-A-B"
                        strInfo = "Major scale harmonized with triad chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii*"
                        ' As in every case, lblScale takes strScale1, which was copied from
                        ' strScale at the top of this case.
                        lblScale.Text = strScale1
                        lblI.Text = "C"
                        ' Dm is D-F-A, 3 then 4 semitones.
                        lblII.Text = "Dm"
                        ' Em is E-G-B.
                        lblIII.Text = "Em"
                        lblIV.Text = "F"
                        ' G is G-B-D, the V chord.
                        lblV.Text = "G"
                        lblVI.Text = "Am"
                        ' Bdim is B-D-F, 3 then 3 semitones.
                        lblVII.Text = "Bdim"
                        Call GetInfo()
                    ' Seventh case for C. The plain 7 falls on G and the m7b5 on B.
                    Case 1
                        strScale1 = strScale
                        strName = "Major 7-th I-ii-iii-IV-V-vi-vii"
                        strNotes = "C-D-E-F-G-A-B"
                        strInfo = "Major scale harmonized with seventh chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii"
                        lblScale.Text = strScale1
                        ' Cmaj7 is C-E-G-B, G7 is G-B-D-F, and Bm7b5 is B-D-F-A.
                        lblI.Text = "Cmaj7"
                        ' Dm7 is D-F-A-C.
                        lblII.Text = "Dm7"
                        lblIII.Text = "Em7"
                        ' Fmaj7 is F-A-C-E. E lies 11 semitones above F.
                        lblIV.Text = "Fmaj7"
                        lblV.Text = "G7"
                        lblVI.Text = "Am7"
                        lblVII.Text = "Bm7b5"
                        Call GetInfo()
                    ' Sixth case for C. The filled slots are on C, D, F and G.
                    Case 2
                        strScale1 = strScale
                        strName = "Major 6-th I-ii-IV-V"
                        strNotes = "C-D-E-F-G-A-B"
                        strInfo = "Major scale harmonized with sixth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "-"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        ' C6 is C-E-G-A, Dm6 is D-F-A-B, F6 is F-A-C-D, and G6 is G-B-D-E.
                        lblI.Text = "C6"
                        lblII.Text = "Dm6"
                        lblIII.Text = "-"
                        lblIV.Text = "F6"
                        lblV.Text = "G6"
                        lblVI.Text = "-"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Ninth case for C. The plain 9 falls on G, and the m9 chords fall on D and A.
                    Case 3
                        strScale1 = strScale
                        strName = "Major 9-th I-ii-IV-V-vi"
                        strNotes = "C-D-E-F-G-A-B"
                        strInfo = "Major scale harmonized with ninth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        ' Cmaj9 is C-E-G-B-D, Dm9 is D-F-A-C-E, G9 is G-B-D-F-A, and Am9 is
                        ' A-C-E-G-B.
                        lblI.Text = "Cmaj9"
                        lblII.Text = "Dm9"
                        lblIII.Text = "-"
                        ' Fmaj9 is F-A-C-E-G.
                        lblIV.Text = "Fmaj9"
                        lblV.Text = "G9"
                        lblVI.Text = "Am9"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Natural minor case for C. By the (r + 3) Mod 12 rule, index 3 maps to 6,
                    ' D#/Eb, so these notes match the D#/Eb major case.
                    Case 4
                        strScale1 = strScale
                        strName = "Natural minor triads i-ii*-III-iv-v-VI-VII"
                        ' C natural minor flattens E, A and B relative to C major. The chords are
                        ' Cm, Ddim, Eb, Fm, Gm, Ab and Bb.
                        strNotes = "C-D-D#/Eb-F-G-G#/Ab-A#/Bb"
                        strInfo = "Natural minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "v"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "VII"
                        lblScale.Text = strScale1
                        lblI.Text = "Cm"
                        ' Ddim is D-F-Ab, 3 then 3 semitones.
                        lblII.Text = "Ddim"
                        lblIII.Text = "D#/Eb"
                        lblIV.Text = "Fm"
                        ' Gm is G-Bb-D. It stays minor because Bb is not raised in this form.
                        lblV.Text = "Gm"
                        lblVI.Text = "G#/Ab"
                        lblVII.Text = "A#/Bb"
                        Call GetInfo()
                    ' Harmonic case for C. Compared with the natural minor case, lblIII goes from
                    ' D#/Eb to D#/Ebaug, lblV from Gm to G, and lblVII from A#/Bb to Bdim.
                    Case 5
                        strScale1 = strScale
                        strName = "Harmonic minor triad i-ii*-III-iv-V-VI-vii*"
                        ' The harmonic form restores B natural. D#/Ebaug is Eb-G-B (4+4), and Bdim
                        ' is B-D-F.
                        strNotes = "C-D-D#/Eb-F-G-G#/Ab-B"
                        strInfo = "Harmonic minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "Cm"
                        lblII.Text = "Ddim"
                        lblIII.Text = "D#/Ebaug"
                        lblIV.Text = "Fm"
                        ' G is G-B-D. B natural makes V major.
                        lblV.Text = "G"
                        lblVI.Text = "G#/Ab"
                        lblVII.Text = "Bdim"
                        Call GetInfo()
                    ' Melodic case for C. Compared with the harmonic case, lblII becomes Dm, lblIV
                    ' becomes F, and lblVI becomes Adim.
                    Case 6
                        strScale1 = strScale
                        strName = "Melodic minor triad i-ii-III-IV-V-vi*-vii*"
                        ' The melodic form also restores A natural, so vi* is Adim, A-C-Eb.
                        strNotes = "C-D-D#/Eb-F-G-A-B"
                        strInfo = "Melodic minor (ascending) scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi*"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "Cm"
                        ' Dm is D-F-A. A natural turns the natural minor's Ddim into a minor
                        ' chord.
                        lblII.Text = "Dm"
                        lblIII.Text = "D#/Ebaug"
                        ' F is F-A-C. A natural makes IV major.
                        lblIV.Text = "F"
                        lblV.Text = "G"
                        lblVI.Text = "Adim"
                        lblVII.Text = "Bdim"
                        Call GetInfo()
                End Select

            ' Root C#/Db. Db major is Db-Eb-F-Gb-Ab-Bb-C, and its vii* is Cdim, C-Eb-Gb.
            Case 4
                ' Under root C#/Db the scale cases keep the same order.
                Select Case lstScale.SelectedIndex
                    ' From index 4 the major offsets give 4, 6, 8, 9, 11, 1 and 3: C#/Db, D#/Eb,
                    ' F, F#/Gb, G#/Ab, A#/Bb and C.
                    Case 0
                        strScale1 = strScale
                        strName = "Major triads I-ii-iii-IV-V-vi-vii*"
                        strNotes = "C#/Db-D#/Eb-F-F#/Gb-G#/Ab-A#/Bb-C"
                        strInfo = "Major scale harmonized with triad chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "C#/Db"
                        ' D#/Ebm is Eb-Gb-Bb.
                        lblII.Text = "D#/Ebm"
                        ' Fm is F-Ab-C.
                        lblIII.Text = "Fm"
                        lblIV.Text = "F#/Gb"
                        lblV.Text = "G#/Ab"
                        lblVI.Text = "A#/Bbm"
                        lblVII.Text = "Cdim"
                        Call GetInfo()
                    ' Seventh case for C#/Db. The plain 7 falls on G#/Ab and the m7b5 on C.
                    Case 1
                        strScale1 = strScale
                        strName = "Major 7-th I-ii-iii-IV-V-vi-vii"
                        strNotes = "C#/Db-D#/Eb-F-F#/Gb-G#/Ab-A#/Bb-C"
                        strInfo = "Major scale harmonized with seventh chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii"
                        lblScale.Text = strScale1
                        lblI.Text = "C#/Dbmaj7"
                        lblII.Text = "D#/Ebm7"
                        lblIII.Text = "Fm7"
                        lblIV.Text = "F#/Gbmaj7"
                        ' G#/Ab7 is Ab-C-Eb-Gb, 4+3+3.
                        lblV.Text = "G#/Ab7"
                        lblVI.Text = "A#/Bbm7"
                        ' Cm7b5 is C-Eb-Gb-Bb (3+3+4).
                        lblVII.Text = "Cm7b5"
                        Call GetInfo()
                    ' Sixth case for C#/Db. The filled slots are on C#/Db, D#/Eb, F#/Gb and G#/Ab.
                    Case 2
                        strScale1 = strScale
                        strName = "Major 6-th I-ii-IV-V"
                        strNotes = "C#/Db-D#/Eb-F-F#/Gb-G#/Ab-A#/Bb-C"
                        strInfo = "Major scale harmonized with sixth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "-"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        ' C#/Db6 is Db-F-Ab-Bb.
                        lblI.Text = "C#/Db6"
                        lblII.Text = "D#/Ebm6"
                        lblIII.Text = "-"
                        lblIV.Text = "F#/Gb6"
                        lblV.Text = "G#/Ab6"
                        lblVI.Text = "-"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Ninth case for C#/Db. The plain 9 falls on G#/Ab.
                    Case 3
                        strScale1 = strScale
                        strName = "Major 9-th I-ii-IV-V-vi"
                        strNotes = "C#/Db-D#/Eb-F-F#/Gb-G#/Ab-A#/Bb-C"
                        strInfo = "Major scale harmonized with ninth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        ' C#/Dbmaj9 is Db-F-Ab-C-Eb.
                        lblI.Text = "C#/Dbmaj9"
                        lblII.Text = "D#/Ebm9"
                        lblIII.Text = "-"
                        lblIV.Text = "F#/Gbmaj9"
                        lblV.Text = "G#/Ab9"
                        lblVI.Text = "A#/Bbm9"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Natural minor case for C#/Db. From index 4 the offsets give 4, 6, 7, 9, 11,
                    ' 0, 2, which match the E major case at index 7 by the (r + 3) Mod 12 rule.
                    Case 4
                        strScale1 = strScale
                        strName = "Natural minor triads i-ii*-III-iv-v-VI-VII"
                        ' C#/Db natural minor is C#-D#-E-F#-G#-A-B, with major chords on E, A and
                        ' B.
                        strNotes = "C#/Db-D#/Eb-E-F#/Gb-G#/Ab-A-B"
                        strInfo = "Natural minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "v"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "VII"
                        lblScale.Text = strScale1
                        lblI.Text = "C#/Dbm"
                        ' D#/Ebdim is D#-F#-A, 3 then 3 semitones.
                        lblII.Text = "D#/Ebdim"
                        lblIII.Text = "E"
                        lblIV.Text = "F#/Gbm"
                        lblV.Text = "G#/Abm"
                        lblVI.Text = "A"
                        lblVII.Text = "B"
                        Call GetInfo()
                    ' Harmonic case for C#/Db. Compared with the natural minor case, lblIII goes
                    ' from E to Eaug, lblV from G#/Abm to G#/Ab, and lblVII from B to Cdim.
                    Case 5
                        strScale1 = strScale
                        strName = "Harmonic minor triad i-ii*-III-iv-V-VI-vii*"
                        ' The raised seventh of C#/Db harmonic minor is written C. A to C is the
                        ' 3-semitone step, and vii* reads Cdim (C-D#/Eb-F#/Gb).
                        strNotes = "C#/Db-D#/Eb-E-F#/Gb-G#/Ab-A-C"
                        strInfo = "Harmonic minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "C#/Dbm"
                        lblII.Text = "D#/Ebdim"
                        ' Eaug is E-G#-C, two 4-semitone thirds.
                        lblIII.Text = "Eaug"
                        lblIV.Text = "F#/Gbm"
                        ' G#/Ab is G#-C-D#. The raised seventh, written C, makes V major.
                        lblV.Text = "G#/Ab"
                        lblVI.Text = "A"
                        lblVII.Text = "Cdim"
                        Call GetInfo()
                    ' Melodic case for C#/Db. Compared with the harmonic case, lblII becomes
                    ' D#/Ebm, lblIV becomes F#/Gb, and lblVI becomes A#/Bbdim.
                    Case 6
                        strScale1 = strScale
                        strName = "Melodic minor triad i-ii-III-IV-V-vi*-vii*"
                        ' From index 4 the melodic offsets give 4, 6, 7, 9, 11, 1 and 3: C#/Db,
                        ' D#/Eb, E, F#/Gb, G#/Ab, A#/Bb and C.
                        strNotes = "C#/Db-D#/Eb-E-F#/Gb-G#/Ab-A#/Bb-C"
                        strInfo = "Melodic minor (ascending) scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi*"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "C#/Dbm"
                        lblII.Text = "D#/Ebm"
                        lblIII.Text = "Eaug"
                        lblIV.Text = "F#/Gb"
                        lblV.Text = "G#/Ab"
                        ' A#/Bbdim is A#-C#-E. The raised A#/Bb makes vi* diminished.
                        lblVI.Text = "A#/Bbdim"
                        lblVII.Text = "Cdim"
                        Call GetInfo()
                End Select

            ' Root D. D major is D-E-F#-G-A-B-C#, and its vii* is C#/Dbdim, C#-E-G.
            Case 5
                ' Under root D the scale cases keep the same order.
                Select Case lstScale.SelectedIndex
                    ' From index 5 the major offsets give 5, 7, 9, 10, 0, 2 and 4: D, E, F#/Gb, G,
                    ' A, B and C#/Db.
                    Case 0
                        strScale1 = strScale
                        strName = "Major triads I-ii-iii-IV-V-vi-vii*"
                        strNotes = "D-E-F#/Gb-G-A-B-C#/Db"
                        ' GetInfo copies strInfo verbatim, so the full stop at the end of this
                        ' text appears in lblTxtInfo for this selection.
                        strInfo = "Major scale harmonized with triad chords."
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "D"
                        ' Em is E-G-B.
                        lblII.Text = "Em"
                        ' F#/Gbm is F#-A-C#.
                        lblIII.Text = "F#/Gbm"
                        lblIV.Text = "G"
                        lblV.Text = "A"
                        lblVI.Text = "Bm"
                        lblVII.Text = "C#/Dbdim"
                        Call GetInfo()
                    ' Seventh case for D. The plain 7 falls on A, the fifth note, and the m7b5 on
                    ' C#/Db, the seventh.
                    Case 1
                        strScale1 = strScale
                        strName = "Major 7-th I-ii-iii-IV-V-vi-vii"
                        strNotes = "D-E-F#/Gb-G-A-B-C#/Db"
                        strInfo = "Major scale harmonized with seventh chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii"
                        lblScale.Text = strScale1
                        lblI.Text = "Dmaj7"
                        lblII.Text = "Em7"
                        lblIII.Text = "F#/Gbm7"
                        lblIV.Text = "Gmaj7"
                        ' A7 is A-C#-E-G, 4+3+3.
                        lblV.Text = "A7"
                        lblVI.Text = "Bm7"
                        ' C#/Dbm7b5 is C#-E-G-B, 3+3+4.
                        lblVII.Text = "C#/Dbm7b5"
                        Call GetInfo()
                    ' Sixth case for D. The filled slots are on D, E, G and A.
                    Case 2
                        strScale1 = strScale
                        strName = "Major 6-th I-ii-IV-V"
                        strNotes = "D-E-F#/Gb-G-A-B-C#/Db"
                        strInfo = "Major scale harmonized with sixth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "-"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        ' D6 is D-F#-A-B.
                        lblI.Text = "D6"
                        ' Em6 is E-G-B-C#. C# lies 9 semitones above E.
                        lblII.Text = "Em6"
                        lblIII.Text = "-"
                        lblIV.Text = "G6"
                        lblV.Text = "A6"
                        lblVI.Text = "-"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Ninth case for D. The plain 9 falls on A.
                    Case 3
                        strScale1 = strScale
                        strName = "Major 9-th I-ii-IV-V-vi"
                        strNotes = "D-E-F#/Gb-G-A-B-C#/Db"
                        strInfo = "Major scale harmonized with ninth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        lblI.Text = "Dmaj9"
                        lblII.Text = "Em9"
                        lblIII.Text = "-"
                        lblIV.Text = "Gmaj9"
                        ' A9 is A-C#-E-G-B.
                        lblV.Text = "A9"
                        lblVI.Text = "Bm9"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Natural minor case for D. By the (r + 3) Mod 12 rule, index 5 maps to 8, F,
                    ' so these notes match the F major case.
                    Case 4
                        strScale1 = strScale
                        strName = "Natural minor triads i-ii*-III-iv-v-VI-VII"
                        ' D natural minor has one flat note, A#/Bb, which is the root of the VI
                        ' chord.
                        strNotes = "D-E-F-G-A-A#/Bb-C"
                        strInfo = "Natural minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "v"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "VII"
                        lblScale.Text = strScale1
                        lblI.Text = "Dm"
                        ' Edim is E-G-Bb, 3 then 3 semitones.
                        lblII.Text = "Edim"
                        lblIII.Text = "F"
                        lblIV.Text = "Gm"
                        lblV.Text = "Am"
                        lblVI.Text = "A#/Bb"
                        lblVII.Text = "C"
                        Call GetInfo()
                    ' Harmonic case for D. Compared with the natural minor case, lblIII goes from
                    ' F to Faug, lblV from Am to A, and lblVII from C to C#/Dbdim. The other four
                    ' labels keep their text.
                    Case 5
                        strScale1 = strScale
                        strName = "Harmonic minor triad i-ii*-III-iv-V-VI-vii*"
                        ' The harmonic form raises C to C#/Db. Faug is F-A-C# (4+4), and A becomes
                        ' a major V.
                        strNotes = "D-E-F-G-A-A#/Bb-C#/Db"
                        ' This strInfo also ends with a full stop, which GetInfo shows as written.
                        strInfo = "Harmonic minor scale harmonized with triad chords."
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "Dm"
                        lblII.Text = "Edim"
                        lblIII.Text = "Faug"
                        lblIV.Text = "Gm"
                        lblV.Text = "A"
                        lblVI.Text = "A#/Bb"
                        ' C#/Dbdim is C#-E-G.
                        lblVII.Text = "C#/Dbdim"
                        Call GetInfo()
                    ' Melodic case for D. Compared with the harmonic case, lblII becomes Em, lblIV
                    ' becomes G, and lblVI becomes Bdim.
                    Case 6
                        strScale1 = strScale
                        strName = "Melodic minor triad i-ii-III-IV-V-vi*-vii*"
                        ' From index 5 the melodic offsets give 5, 7, 8, 10, 0, 2 and 4: D, E, F,
                        ' G, A, B and C#/Db.
                        strNotes = "D-E-F-G-A-B-C#/Db"
                        strInfo = "Melodic minor (ascending) scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi*"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "Dm"
                        ' Em is E-G-B. B natural makes ii minor.
                        lblII.Text = "Em"
                        lblIII.Text = "Faug"
                        lblIV.Text = "G"
                        lblV.Text = "A"
                        ' In D melodic minor, B natural makes vi* Bdim, B-D-F.
                        lblVI.Text = "Bdim"
                        lblVII.Text = "C#/Dbdim"
                        Call GetInfo()
                End Select

            ' Root D#/Eb. Eb major is Eb-F-G-Ab-Bb-C-D, and its vii* is Ddim, D-F-Ab.
            Case 6
                ' Under root D#/Eb the scale cases keep the same order.
                Select Case lstScale.SelectedIndex
                    ' From index 6 the major offsets give 6, 8, 10, 11, 1, 3 and 5: D#/Eb, F, G,
                    ' G#/Ab, A#/Bb, C and D.
                    Case 0
                        strScale1 = strScale
                        strName = "Major triads I-ii-iii-IV-V-vi-vii*"
                        strNotes = "D#/Eb-F-G-G#/Ab-A#/Bb-C-D"
                        strInfo = "Major scale harmonized with triad chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "D#/Eb"
                        ' Fm is F-Ab-C.
                        lblII.Text = "Fm"
                        lblIII.Text = "Gm"
                        ' G#/Ab is Ab-C-Eb, the IV chord.
                        lblIV.Text = "G#/Ab"
                        lblV.Text = "A#/Bb"
                        lblVI.Text = "Cm"
                        lblVII.Text = "Ddim"
                        Call GetInfo()
                    ' Seventh case for D#/Eb. The plain 7 falls on A#/Bb and the m7b5 on D.
                    Case 1
                        strScale1 = strScale
                        strName = "Major 7-th I-ii-iii-IV-V-vi-vii"
                        strNotes = "D#/Eb-F-G-G#/Ab-A#/Bb-C-D"
                        strInfo = "Major scale harmonized with seventh chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii"
                        lblScale.Text = strScale1
                        lblI.Text = "D#/Ebmaj7"
                        lblII.Text = "Fm7"
                        lblIII.Text = "Gm7"
                        lblIV.Text = "G#/Abmaj7"
                        ' A#/Bb7 is Bb-D-F-Ab, 4+3+3.
                        lblV.Text = "A#/Bb7"
                        lblVI.Text = "Cm7"
                        ' Dm7b5 is D-F-Ab-C.
                        lblVII.Text = "Dm7b5"
                        Call GetInfo()
                    ' Sixth case for D#/Eb. The filled slots are on D#/Eb, F, G#/Ab and A#/Bb.
                    Case 2
                        strScale1 = strScale
                        strName = "Major 6-th I-ii-IV-V"
                        strNotes = "D#/Eb-F-G-G#/Ab-A#/Bb-C-D"
                        strInfo = "Major scale harmonized with sixth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "-"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        lblI.Text = "D#/Eb6"
                        ' Fm6 is F-Ab-C-D. D lies 9 semitones above F.
                        lblII.Text = "Fm6"
                        lblIII.Text = "-"
                        lblIV.Text = "G#/Ab6"
                        lblV.Text = "A#/Bb6"
                        lblVI.Text = "-"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Ninth case for D#/Eb. The plain 9 falls on A#/Bb.
                    Case 3
                        strScale1 = strScale
                        strName = "Major 9-th I-ii-IV-V-vi"
                        strNotes = "D#/Eb-F-G-G#/Ab-A#/Bb-C-D"
                        strInfo = "Major scale harmonized with ninth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        lblI.Text = "D#/Ebmaj9"
                        lblII.Text = "Fm9"
                        lblIII.Text = "-"
                        lblIV.Text = "G#/Abmaj9"
                        lblV.Text = "A#/Bb9"
                        ' Cm9 is C-Eb-G-Bb-D.
                        lblVI.Text = "Cm9"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Natural minor case for D#/Eb. By the (r + 3) Mod 12 rule, index 6 maps to 9,
                    ' so these notes match the F#/Gb major case.
                    Case 4
                        strScale1 = strScale
                        strName = "Natural minor triads i-ii*-III-iv-v-VI-VII"
                        ' D#/Eb natural minor is D#-F-F#-G#-A#-B-C#, with major chords on F#/Gb, B
                        ' and C#/Db.
                        strNotes = "D#/Eb-F-F#/Gb-G#/Ab-A#/Bb-B-C#/Db"
                        strInfo = "Natural minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "v"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "VII"
                        lblScale.Text = strScale1
                        lblI.Text = "D#/Ebm"
                        ' Fdim is F-G#/Ab-B, 3 then 3 semitones.
                        lblII.Text = "Fdim"
                        lblIII.Text = "F#/Gb"
                        lblIV.Text = "G#/Abm"
                        lblV.Text = "A#/Bbm"
                        lblVI.Text = "B"
                        lblVII.Text = "C#/Db"
                        Call GetInfo()
                    ' Harmonic case for D#/Eb. Compared with the natural minor case, lblIII goes
                    ' from F#/Gb to F#/Gbaug, lblV from A#/Bbm to A#/Bb, and lblVII from C#/Db to
                    ' Ddim.
                    Case 5
                        strScale1 = strScale
                        strName = "Harmonic minor triad i-ii*-III-iv-V-VI-vii*"
                        ' The harmonic form raises C#/Db to D, so F#/Gbaug is Gb-Bb-D (4+4) and
                        ' vii* is Ddim.
                        strNotes = "D#/Eb-F-F#/Gb-G#/Ab-A#/Bb-B-D"
                        strInfo = "Harmonic minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "D#/Ebm"
                        lblII.Text = "Fdim"
                        lblIII.Text = "F#/Gbaug"
                        lblIV.Text = "G#/Abm"
                        ' A#/Bb is Bb-D-F. The raised seventh, D, makes V major.
                        lblV.Text = "A#/Bb"
                        lblVI.Text = "B"
                        lblVII.Text = "Ddim"
                        Call GetInfo()
                    ' Melodic case for D#/Eb. Compared with the harmonic case, lblII becomes Fm,
                    ' lblIV becomes G#/Ab, and lblVI becomes Cdim.
                    Case 6
                        strScale1 = strScale
                        strName = "Melodic minor triad i-ii-III-IV-V-vi*-vii*"
                        ' From index 6 the melodic offsets give 6, 8, 9, 11, 1, 3 and 5: D#/Eb, F,
                        ' F#/Gb, G#/Ab, A#/Bb, C and D.
                        strNotes = "D#/Eb-F-F#/Gb-G#/Ab-A#/Bb-C-D"
                        strInfo = "Melodic minor (ascending) scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi*"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "D#/Ebm"
                        lblII.Text = "Fm"
                        lblIII.Text = "F#/Gbaug"
                        lblIV.Text = "G#/Ab"
                        lblV.Text = "A#/Bb"
                        ' Cdim is C-Eb-Gb. The raised sixth, C, makes vi* diminished.
                        lblVI.Text = "Cdim"
                        lblVII.Text = "Ddim"
                        Call GetInfo()
                End Select

            ' Root E. E major is E-F#-G#-A-B-C#-D#, and its vii* is D#/Ebdim, D#-F#-A.
            Case 7
                ' Under root E the scale cases keep the same order.
                Select Case lstScale.SelectedIndex
                    ' From index 7 the major offsets give 7, 9, 11, 0, 2, 4 and 6: E, F#/Gb,
                    ' G#/Ab, A, B, C#/Db and D#/Eb.
                    Case 0
                        strScale1 = strScale
                        strName = "Major triads I-ii-iii-IV-V-vi-vii*"
                        strNotes = "E-F#/Gb-G#/Ab-A-B-C#/Db-D#/Eb"
                        strInfo = "Major scale harmonized with triad chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "E"
                        ' F#/Gbm is F#-A-C#.
                        lblII.Text = "F#/Gbm"
                        lblIII.Text = "G#/Abm"
                        lblIV.Text = "A"
                        ' B is B-D#-F#, the V chord.
                        lblV.Text = "B"
                        lblVI.Text = "C#/Dbm"
                        lblVII.Text = "D#/Ebdim"
                        Call GetInfo()
                    ' Seventh case for E. The plain 7 falls on B and the m7b5 on D#/Eb.
                    Case 1
                        strScale1 = strScale
                        strName = "Major 7-th I-ii-iii-IV-V-vi-vii"
                        strNotes = "E-F#/Gb-G#/Ab-A-B-C#/Db-D#/Eb"
                        strInfo = "Major scale harmonized with seventh chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii"
                        lblScale.Text = strScale1
                        lblI.Text = "Emaj7"
                        lblII.Text = "F#/Gbm7"
                        lblIII.Text = "G#/Abm7"
                        lblIV.Text = "Amaj7"
                        ' B7 is B-D#-F#-A, 4+3+3.
                        lblV.Text = "B7"
                        lblVI.Text = "C#/Dbm7"
                        ' D#/Ebm7b5 is D#-F#-A-C#.
                        lblVII.Text = "D#/Ebm7b5"
                        Call GetInfo()
                    ' Sixth case for E. The filled slots are on E, F#/Gb, A and B.
                    Case 2
                        strScale1 = strScale
                        strName = "Major 6-th I-ii-IV-V"
                        strNotes = "E-F#/Gb-G#/Ab-A-B-C#/Db-D#/Eb"
                        strInfo = "Major scale harmonized with sixth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "-"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        lblI.Text = "E6"
                        lblII.Text = "F#/Gbm6"
                        lblIII.Text = "-"
                        ' A6 is A-C#-E-F#.
                        lblIV.Text = "A6"
                        lblV.Text = "B6"
                        lblVI.Text = "-"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Ninth case for E. The plain 9 falls on B.
                    Case 3
                        strScale1 = strScale
                        strName = "Major 9-th I-ii-IV-V-vi"
                        strNotes = "E-F#/Gb-G#/Ab-A-B-C#/Db-D#/Eb"
                        strInfo = "Major scale harmonized with ninth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        lblI.Text = "Emaj9"
                        lblII.Text = "F#/Gbm9"
                        lblIII.Text = "-"
                        lblIV.Text = "Amaj9"
                        ' B9 is B-D#-F#-A-C#.
                        lblV.Text = "B9"
                        lblVI.Text = "C#/Dbm9"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Natural minor case for E. By the (r + 3) Mod 12 rule, index 7 maps to 10, so
                    ' these notes match the G major case.
                    Case 4
                        strScale1 = strScale
                        strName = "Natural minor triads i-ii*-III-iv-v-VI-VII"
                        ' E natural minor has one sharp note, F#, and gives major chords on G, C
                        ' and D.
                        strNotes = "E-F#/Gb-G-A-B-C-D"
                        strInfo = "Natural minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "v"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "VII"
                        lblScale.Text = strScale1
                        lblI.Text = "Em"
                        ' F#/Gbdim is F#-A-C, 3 then 3 semitones.
                        lblII.Text = "F#/Gbdim"
                        lblIII.Text = "G"
                        lblIV.Text = "Am"
                        lblV.Text = "Bm"
                        lblVI.Text = "C"
                        lblVII.Text = "D"
                        Call GetInfo()
                    ' Harmonic case for E. Compared with the natural minor case, lblIII goes from
                    ' G to Gaug, lblV from Bm to B, and lblVII from D to D#/Ebdim.
                    Case 5
                        strScale1 = strScale
                        strName = "Harmonic minor triad i-ii*-III-iv-V-VI-vii*"
                        ' The harmonic form raises D to D#/Eb. Gaug is G-B-D# (4+4), and B becomes
                        ' a major V.
                        strNotes = "E-F#/Gb-G-A-B-C-D#/Eb"
                        strInfo = "Harmonic minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "Em"
                        lblII.Text = "F#/Gbdim"
                        lblIII.Text = "Gaug"
                        lblIV.Text = "Am"
                        ' B is B-D#-F#. The raised D#/Eb makes V major.
                        lblV.Text = "B"
                        lblVI.Text = "C"
                        lblVII.Text = "D#/Ebdim"
                        Call GetInfo()
                    ' Melodic case for E. Compared with the harmonic case, lblII becomes F#/Gbm,
                    ' lblIV becomes A, and lblVI becomes C#/Dbdim.
                    Case 6
                        strScale1 = strScale
                        strName = "Melodic minor triad i-ii-III-IV-V-vi*-vii*"
                        ' From index 7 the melodic offsets give 7, 9, 10, 0, 2, 4 and 6: E, F#/Gb,
                        ' G, A, B, C#/Db and D#/Eb.
                        strNotes = "E-F#/Gb-G-A-B-C#/Db-D#/Eb"
                        strInfo = "Melodic minor (ascending) scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi*"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "Em"
                        lblII.Text = "F#/Gbm"
                        lblIII.Text = "Gaug"
                        ' A is A-C#-E. The raised C# makes IV major.
                        lblIV.Text = "A"
                        lblV.Text = "B"
                        ' In E melodic minor, C# makes vi* C#/Dbdim, C#-E-G.
                        lblVI.Text = "C#/Dbdim"
                        lblVII.Text = "D#/Ebdim"
                        Call GetInfo()
                End Select

            ' Root F, index 8. From 8 the major offsets give 8, 10, 12, 13, 15, 17 and 19, which
            ' Mod 12 are 8, 10, 0, 1, 3, 5 and 7: F, G, A, A#/Bb, C, D and E, as in the strNotes
            ' of the four major cases.
            Case 8
                ' Under root F the scale cases keep the same order.
                Select Case lstScale.SelectedIndex
                    Case 0
                        strScale1 = strScale
                        strName = "Major triads I-ii-iii-IV-V-vi-vii*"
                        strNotes = "F-G-A-A#/Bb-C-D-E"
                        strInfo = "Major scale harmonized with triad chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        ' Root F. F major has one flat note, Bb, written A#/Bb as the IV chord.
                        ' Its vii* is Edim, E-G-Bb.
                        lblI.Text = "F"
                        ' Gm is G-Bb-D.
                        lblII.Text = "Gm"
                        lblIII.Text = "Am"
                        lblIV.Text = "A#/Bb"
                        ' C is C-E-G, the V chord.
                        lblV.Text = "C"
                        lblVI.Text = "Dm"
                        lblVII.Text = "Edim"
                        Call GetInfo()
                    ' Seventh case for F. The plain 7 falls on C and the m7b5 on E.
                    Case 1
                        strScale1 = strScale
                        strName = "Major 7-th I-ii-iii-IV-V-vi-vii"
                        strNotes = "F-G-A-A#/Bb-C-D-E"
                        strInfo = "Major scale harmonized with seventh chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii"
                        lblScale.Text = strScale1
                        lblI.Text = "Fmaj7"
                        lblII.Text = "Gm7"
                        lblIII.Text = "Am7"
                        lblIV.Text = "A#/Bbmaj7"
                        ' C7 is C-E-G-Bb, 4+3+3.
                        lblV.Text = "C7"
                        lblVI.Text = "Dm7"
                        ' Em7b5 is E-G-Bb-D.
                        lblVII.Text = "Em7b5"
                        Call GetInfo()
                    ' Sixth case for F. The filled slots are on F, G, A#/Bb and C.
                    Case 2
                        strScale1 = strScale
                        strName = "Major 6-th I-ii-IV-V"
                        strNotes = "F-G-A-A#/Bb-C-D-E"
                        strInfo = "Major scale harmonized with sixth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "-"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        lblI.Text = "F6"
                        lblII.Text = "Gm6"
                        lblIII.Text = "-"
                        ' A#/Bb6 is Bb-D-F-G.
                        lblIV.Text = "A#/Bb6"
                        lblV.Text = "C6"
                        lblVI.Text = "-"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Ninth case for F. The plain 9 falls on C.
                    Case 3
                        strScale1 = strScale
                        strName = "Major 9-th I-ii-IV-V-vi"
                        strNotes = "F-G-A-A#/Bb-C-D-E"
                        strInfo = "Major scale harmonized with ninth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        lblI.Text = "Fmaj9"
                        lblII.Text = "Gm9"
                        lblIII.Text = "-"
                        ' A#/Bbmaj9 is Bb-D-F-A-C.
                        lblIV.Text = "A#/Bbmaj9"
                        lblV.Text = "C9"
                        lblVI.Text = "Dm9"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Natural minor case for F. By the (r + 3) Mod 12 rule, index 8 maps to 11, so
                    ' these notes match the G#/Ab major case.
                    Case 4
                        strScale1 = strScale
                        strName = "Natural minor triads i-ii*-III-iv-v-VI-VII"
                        ' F natural minor is F-G-Ab-Bb-C-Db-Eb, with major chords on G#/Ab, C#/Db
                        ' and D#/Eb.
                        strNotes = "F-G-G#/Ab-A#/Bb-C-C#/Db-D#/Eb"
                        strInfo = "Natural minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "v"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "VII"
                        lblScale.Text = strScale1
                        lblI.Text = "Fm"
                        ' Gdim is G-Bb-Db, 3 then 3 semitones.
                        lblII.Text = "Gdim"
                        lblIII.Text = "G#/Ab"
                        lblIV.Text = "A#/Bbm"
                        lblV.Text = "Cm"
                        lblVI.Text = "C#/Db"
                        lblVII.Text = "D#/Eb"
                        Call GetInfo()
                    ' Harmonic case for F. Compared with the natural minor case, lblIII goes from
                    ' G#/Ab to G#/Abaug, lblV from Cm to C, and lblVII from D#/Eb to Edim.
                    Case 5
                        strScale1 = strScale
                        strName = "Harmonic minor triad i-ii*-III-iv-V-VI-vii*"
                        ' The harmonic form raises D#/Eb to E. G#/Abaug is Ab-C-E (4+4), and Edim
                        ' is E-G-Bb.
                        strNotes = "F-G-G#/Ab-A#/Bb-C-C#/Db-E"
                        strInfo = "Harmonic minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "Fm"
                        lblII.Text = "Gdim"
                        lblIII.Text = "G#/Abaug"
                        lblIV.Text = "A#/Bbm"
                        ' C is C-E-G. The raised E makes V major.
                        lblV.Text = "C"
                        lblVI.Text = "C#/Db"
                        lblVII.Text = "Edim"
                        Call GetInfo()
                    ' Melodic case for F. Compared with the harmonic case, lblII becomes Gm, lblIV
                    ' becomes A#/Bb, and lblVI becomes Ddim.
                    Case 6
                        strScale1 = strScale
                        strName = "Melodic minor triad i-ii-III-IV-V-vi*-vii*"
                        ' From index 8 the melodic offsets give 8, 10, 11, 1, 3, 5 and 7: F, G,
                        ' G#/Ab, A#/Bb, C, D and E.
                        strNotes = "F-G-G#/Ab-A#/Bb-C-D-E"
                        strInfo = "Melodic minor (ascending) scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi*"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "Fm"
                        ' Gm is G-Bb-D. D natural makes ii minor.
                        lblII.Text = "Gm"
                        lblIII.Text = "G#/Abaug"
                        lblIV.Text = "A#/Bb"
                        lblV.Text = "C"
                        ' In F melodic minor, D natural makes vi* Ddim, D-F-Ab.
                        lblVI.Text = "Ddim"
                        lblVII.Text = "Edim"
                        Call GetInfo()
                End Select

            ' Root F#/Gb. The seventh note of F# major is written F here, so vii* reads Fdim
            ' (F-G#-B).
            Case 9
                ' Under root F#/Gb the scale cases keep the same order.
                Select Case lstScale.SelectedIndex
                    ' From index 9 the major offsets give 9, 11, 1, 2, 4, 6 and 8: F#/Gb, G#/Ab,
                    ' A#/Bb, B, C#/Db, D#/Eb and F.
                    Case 0
                        strScale1 = strScale
                        strName = "Major triads I-ii-iii-IV-V-vi-vii*"
                        strNotes = "F#/Gb-G#/Ab-A#/Bb-B-C#/Db-D#/Eb-F"
                        strInfo = "Major scale harmonized with triad chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "F#/Gb"
                        ' G#/Abm is G#-B-D#.
                        lblII.Text = "G#/Abm"
                        lblIII.Text = "A#/Bbm"
                        lblIV.Text = "B"
                        ' C#/Db is C#-F-G#, the V chord.
                        lblV.Text = "C#/Db"
                        lblVI.Text = "D#/Ebm"
                        lblVII.Text = "Fdim"
                        Call GetInfo()
                    ' Seventh case for F#/Gb. The plain 7 falls on C#/Db and the m7b5 on F.
                    Case 1
                        strScale1 = strScale
                        strName = "Major 7-th I-ii-iii-IV-V-vi-vii"
                        strNotes = "F#/Gb-G#/Ab-A#/Bb-B-C#/Db-D#/Eb-F"
                        strInfo = "Major scale harmonized with seventh chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii"
                        lblScale.Text = strScale1
                        lblI.Text = "F#/Gbmaj7"
                        lblII.Text = "G#/Abm7"
                        lblIII.Text = "A#/Bbm7"
                        lblIV.Text = "Bmaj7"
                        ' C#/Db7 is C#-F-G#-B, 4+3+3.
                        lblV.Text = "C#/Db7"
                        lblVI.Text = "D#/Ebm7"
                        ' Fm7b5 is F-G#-B-D#.
                        lblVII.Text = "Fm7b5"
                        Call GetInfo()
                    ' Sixth case for F#/Gb. The filled slots are on F#/Gb, G#/Ab, B and C#/Db.
                    Case 2
                        strScale1 = strScale
                        strName = "Major 6-th I-ii-IV-V"
                        strNotes = "F#/Gb-G#/Ab-A#/Bb-B-C#/Db-D#/Eb-F"
                        strInfo = "Major scale harmonized with sixth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "-"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        lblI.Text = "F#/Gb6"
                        lblII.Text = "G#/Abm6"
                        lblIII.Text = "-"
                        ' B6 is B-D#-F#-G#.
                        lblIV.Text = "B6"
                        lblV.Text = "C#/Db6"
                        lblVI.Text = "-"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Ninth case for F#/Gb. The plain 9 falls on C#/Db.
                    Case 3
                        strScale1 = strScale
                        strName = "Major 9-th I-ii-IV-V-vi"
                        strNotes = "F#/Gb-G#/Ab-A#/Bb-B-C#/Db-D#/Eb-F"
                        strInfo = "Major scale harmonized with ninth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        lblI.Text = "F#/Gbmaj9"
                        lblII.Text = "G#/Abm9"
                        lblIII.Text = "-"
                        lblIV.Text = "Bmaj9"
                        lblV.Text = "C#/Db9"
                        ' D#/Ebm9 is D#-F#-A#-C#-F, with the ninth written F.
                        lblVI.Text = "D#/Ebm9"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Natural minor case for F#/Gb. By the (r + 3) Mod 12 rule, index 9 maps to 12
                    ' Mod 12 = 0, so these notes match the A major case.
                    Case 4
                        strScale1 = strScale
                        strName = "Natural minor triads i-ii*-III-iv-v-VI-VII"
                        ' F#/Gb natural minor is F#-G#-A-B-C#-D-E, with major chords on A, D and
                        ' E.
                        strNotes = "F#/Gb-G#/Ab-A-B-C#/Db-D-E"
                        strInfo = "Natural minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "v"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "VII"
                        lblScale.Text = strScale1
                        lblI.Text = "F#/Gbm"
                        ' G#/Abdim is G#-B-D, 3 then 3 semitones.
                        lblII.Text = "G#/Abdim"
                        lblIII.Text = "A"
                        lblIV.Text = "Bm"
                        lblV.Text = "C#/Dbm"
                        lblVI.Text = "D"
                        lblVII.Text = "E"
                        Call GetInfo()
                    ' Harmonic case for F#/Gb. Compared with the natural minor case, lblIII goes
                    ' from A to Aaug, lblV from C#/Dbm to C#/Db, and lblVII from E to Fdim.
                    Case 5
                        strScale1 = strScale
                        strName = "Harmonic minor triad i-ii*-III-iv-V-VI-vii*"
                        ' The raised seventh of F#/Gb harmonic minor is written F. D to F is the
                        ' 3-semitone step, and Aaug is A-C#-F.
                        strNotes = "F#/Gb-G#/Ab-A-B-C#/Db-D-F"
                        strInfo = "Harmonic minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "F#/Gbm"
                        lblII.Text = "G#/Abdim"
                        lblIII.Text = "Aaug"
                        lblIV.Text = "Bm"
                        ' C#/Db is C#-F-G#. The raised seventh, F, makes V major.
                        lblV.Text = "C#/Db"
                        lblVI.Text = "D"
                        lblVII.Text = "Fdim"
                        Call GetInfo()
                    ' Melodic case for F#/Gb. Compared with the harmonic case, lblII becomes
                    ' G#/Abm, lblIV becomes B, and lblVI becomes D#/Ebdim.
                    Case 6
                        strScale1 = strScale
                        strName = "Melodic minor triad i-ii-III-IV-V-vi*-vii*"
                        ' From index 9 the melodic offsets give 9, 11, 0, 2, 4, 6 and 8: F#/Gb,
                        ' G#/Ab, A, B, C#/Db, D#/Eb and F.
                        strNotes = "F#/Gb-G#/Ab-A-B-C#/Db-D#/Eb-F"
                        strInfo = "Melodic minor (ascending) scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi*"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "F#/Gbm"
                        ' G#/Abm is G#-B-D#. The raised D# makes ii minor.
                        lblII.Text = "G#/Abm"
                        lblIII.Text = "Aaug"
                        ' B is B-D#-F#. The raised D# makes IV major.
                        lblIV.Text = "B"
                        lblV.Text = "C#/Db"
                        ' In F#/Gb melodic minor, D# makes vi* D#/Ebdim, D#-F#-A.
                        lblVI.Text = "D#/Ebdim"
                        lblVII.Text = "Fdim"
                        Call GetInfo()
                End Select

            ' Root G. G major has one sharp note, F#, and its vii* is F#/Gbdim, F#-A-C.
            Case 10
                ' Under root G the scale cases keep the same order.
                Select Case lstScale.SelectedIndex
                    ' From index 10 the major offsets give 10, 0, 2, 3, 5, 7 and 9: G, A, B, C, D,
                    ' E and F#/Gb.
                    Case 0
                        strScale1 = strScale
                        strName = "Major triads I-ii-iii-IV-V-vi-vii*"
                        strNotes = "G-A-B-C-D-E-F#/Gb"
                        strInfo = "Major scale harmonized with triad chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "G"
                        ' Am is A-C-E.
                        lblII.Text = "Am"
                        lblIII.Text = "Bm"
                        lblIV.Text = "C"
                        ' D is D-F#-A, the V chord.
                        lblV.Text = "D"
                        lblVI.Text = "Em"
                        lblVII.Text = "F#/Gbdim"
                        Call GetInfo()
                    ' Seventh case for G. The plain 7 falls on D and the m7b5 on F#/Gb.
                    Case 1
                        strScale1 = strScale
                        strName = "Major 7-th I-ii-iii-IV-V-vi-vii"
                        strNotes = "G-A-B-C-D-E-F#/Gb"
                        strInfo = "Major scale harmonized with seventh chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii"
                        lblScale.Text = strScale1
                        lblI.Text = "Gmaj7"
                        lblII.Text = "Am7"
                        lblIII.Text = "Bm7"
                        lblIV.Text = "Cmaj7"
                        ' D7 is D-F#-A-C, 4+3+3.
                        lblV.Text = "D7"
                        lblVI.Text = "Em7"
                        ' F#/Gbm7b5 is F#-A-C-E.
                        lblVII.Text = "F#/Gbm7b5"
                        Call GetInfo()
                    ' Sixth case for G. The filled slots are on G, A, C and D.
                    Case 2
                        strScale1 = strScale
                        strName = "Major 6-th I-ii-IV-V"
                        strNotes = "G-A-B-C-D-E-F#/Gb"
                        strInfo = "Major scale harmonized with sixth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "-"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        lblI.Text = "G6"
                        ' Am6 is A-C-E-F#. F# lies 9 semitones above A.
                        lblII.Text = "Am6"
                        lblIII.Text = "-"
                        lblIV.Text = "C6"
                        lblV.Text = "D6"
                        lblVI.Text = "-"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Ninth case for G. The plain 9 falls on D.
                    Case 3
                        strScale1 = strScale
                        strName = "Major 9-th I-ii-IV-V-vi"
                        strNotes = "G-A-B-C-D-E-F#/Gb"
                        strInfo = "Major scale harmonized with ninth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        lblI.Text = "Gmaj9"
                        lblII.Text = "Am9"
                        lblIII.Text = "-"
                        lblIV.Text = "Cmaj9"
                        ' D9 is D-F#-A-C-E.
                        lblV.Text = "D9"
                        lblVI.Text = "Em9"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Natural minor case for G. By the (r + 3) Mod 12 rule, index 10 maps to 13
                    ' Mod 12 = 1, so these notes match the A#/Bb major case.
                    Case 4
                        strScale1 = strScale
                        strName = "Natural minor triads i-ii*-III-iv-v-VI-VII"
                        ' G natural minor has two flat notes, Bb and Eb, written A#/Bb and D#/Eb,
                        ' and they are the roots of III and VI.
                        strNotes = "G-A-A#/Bb-C-D-D#/Eb-F"
                        strInfo = "Natural minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "v"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "VII"
                        lblScale.Text = strScale1
                        lblI.Text = "Gm"
                        ' Adim is A-C-Eb, 3 then 3 semitones.
                        lblII.Text = "Adim"
                        lblIII.Text = "A#/Bb"
                        lblIV.Text = "Cm"
                        lblV.Text = "Dm"
                        lblVI.Text = "D#/Eb"
                        lblVII.Text = "F"
                        Call GetInfo()
                    ' Harmonic case for G. Compared with the natural minor case, lblIII goes from
                    ' A#/Bb to A#/Bbaug, lblV from Dm to D, and lblVII from F to F#/Gbdim.
                    Case 5
                        strScale1 = strScale
                        strName = "Harmonic minor triad i-ii*-III-iv-V-VI-vii*"
                        ' The harmonic form raises F to F#/Gb. A#/Bbaug is Bb-D-F# (4+4), and D
                        ' becomes a major V.
                        strNotes = "G-A-A#/Bb-C-D-D#/Eb-F#/Gb"
                        strInfo = "Harmonic minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "Gm"
                        lblII.Text = "Adim"
                        lblIII.Text = "A#/Bbaug"
                        lblIV.Text = "Cm"
                        ' D is D-F#-A. The raised F#/Gb makes V major.
                        lblV.Text = "D"
                        lblVI.Text = "D#/Eb"
                        lblVII.Text = "F#/Gbdim"
                        Call GetInfo()
                    ' Melodic case for G. Compared with the harmonic case, lblII becomes Am, lblIV
                    ' becomes C, and lblVI becomes Edim.
                    Case 6
                        strScale1 = strScale
                        strName = "Melodic minor triad i-ii-III-IV-V-vi*-vii*"
                        ' From index 10 the melodic offsets give 10, 0, 1, 3, 5, 7 and 9: G, A,
                        ' A#/Bb, C, D, E and F#/Gb.
                        strNotes = "G-A-A#/Bb-C-D-E-F#/Gb"
                        strInfo = "Melodic minor (ascending) scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi*"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "Gm"
                        ' Am is A-C-E. E natural makes ii minor.
                        lblII.Text = "Am"
                        lblIII.Text = "A#/Bbaug"
                        ' C is C-E-G. E natural makes IV major.
                        lblIV.Text = "C"
                        lblV.Text = "D"
                        ' In G melodic minor, E natural makes vi* Edim, E-G-Bb.
                        lblVI.Text = "Edim"
                        lblVII.Text = "F#/Gbdim"
                        Call GetInfo()
                End Select

            ' Root G#/Ab. Ab major is Ab-Bb-C-Db-Eb-F-G, and its vii* is Gdim, G-Bb-Db.
            Case 11
                ' Root G#/Ab, index 11, is the highest root with a case, and every degree above
                ' the root wraps. The major offsets give 11, 13, 15, 16, 18, 20 and 22, which Mod
                ' 12 are 11, 1, 3, 4, 6, 8 and 10: G#/Ab, A#/Bb, C, C#/Db, D#/Eb, F and G.
                Select Case lstScale.SelectedIndex
                    ' Major triad case for G#/Ab. The order of qualities is the same as in every
                    ' other root's Case 0; only the note names differ.
                    Case 0
                        strScale1 = strScale
                        strName = "Major triads I-ii-iii-IV-V-vi-vii*"
                        strNotes = "G#/Ab-A#/Bb-C-C#/Db-D#/Eb-F-G"
                        strInfo = "Major scale harmonized with triad chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "G#/Ab"
                        ' A#/Bbm is Bb-Db-F.
                        lblII.Text = "A#/Bbm"
                        lblIII.Text = "Cm"
                        lblIV.Text = "C#/Db"
                        ' D#/Eb is Eb-G-Bb, the V chord.
                        lblV.Text = "D#/Eb"
                        lblVI.Text = "Fm"
                        lblVII.Text = "Gdim"
                        Call GetInfo()
                    ' Seventh case for G#/Ab. The plain 7 falls on D#/Eb and the m7b5 on G.
                    Case 1
                        strScale1 = strScale
                        strName = "Major 7-th I-ii-iii-IV-V-vi-vii"
                        strNotes = "G#/Ab-A#/Bb-C-C#/Db-D#/Eb-F-G"
                        strInfo = "Major scale harmonized with seventh chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "iii"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "vii"
                        lblScale.Text = strScale1
                        lblI.Text = "G#/Abmaj7"
                        lblII.Text = "A#/Bbm7"
                        lblIII.Text = "Cm7"
                        lblIV.Text = "C#/Dbmaj7"
                        ' D#/Eb7 is Eb-G-Bb-Db, 4+3+3.
                        lblV.Text = "D#/Eb7"
                        lblVI.Text = "Fm7"
                        ' Gm7b5 is G-Bb-Db-F.
                        lblVII.Text = "Gm7b5"
                        Call GetInfo()
                    ' Sixth case for G#/Ab. The filled slots are on G#/Ab, A#/Bb, C#/Db and D#/Eb.
                    Case 2
                        strScale1 = strScale
                        strName = "Major 6-th I-ii-IV-V"
                        strNotes = "G#/Ab-A#/Bb-C-C#/Db-D#/Eb-F-G"
                        strInfo = "Major scale harmonized with sixth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "-"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        ' G#/Ab6 is Ab-C-Eb-F. F lies 9 semitones above Ab.
                        lblI.Text = "G#/Ab6"
                        lblII.Text = "A#/Bbm6"
                        lblIII.Text = "-"
                        lblIV.Text = "C#/Db6"
                        lblV.Text = "D#/Eb6"
                        lblVI.Text = "-"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Ninth case for G#/Ab. The plain 9 falls on D#/Eb.
                    Case 3
                        strScale1 = strScale
                        strName = "Major 9-th I-ii-IV-V-vi"
                        strNotes = "G#/Ab-A#/Bb-C-C#/Db-D#/Eb-F-G"
                        strInfo = "Major scale harmonized with ninth chords"
                        lblIlbl.Text = "I"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "-"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi"
                        lblVIIlbl.Text = "-"
                        lblScale.Text = strScale1
                        lblI.Text = "G#/Abmaj9"
                        lblII.Text = "A#/Bbm9"
                        lblIII.Text = "-"
                        lblIV.Text = "C#/Dbmaj9"
                        lblV.Text = "D#/Eb9"
                        ' Fm9 is F-Ab-C-Eb-G.
                        lblVI.Text = "Fm9"
                        lblVII.Text = "-"
                        Call GetInfo()
                    ' Natural minor case for G#/Ab. By the (r + 3) Mod 12 rule, index 11 maps to
                    ' 14 Mod 12 = 2, so these notes match the B major case.
                    Case 4
                        strScale1 = strScale
                        strName = "Natural minor triads i-ii*-III-iv-v-VI-VII"
                        ' G#/Ab natural minor is G#-A#-B-C#-D#-E-F#, with major chords on B, E and
                        ' F#/Gb.
                        strNotes = "G#/Ab-A#/Bb-B-C#/Db-D#/Eb-E-F#/Gb"
                        strInfo = "Natural minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "v"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "VII"
                        lblScale.Text = strScale1
                        lblI.Text = "G#/Abm"
                        ' A#/Bbdim is A#-C#-E, 3 then 3 semitones.
                        lblII.Text = "A#/Bbdim"
                        lblIII.Text = "B"
                        lblIV.Text = "C#/Dbm"
                        lblV.Text = "D#/Ebm"
                        lblVI.Text = "E"
                        lblVII.Text = "F#/Gb"
                        Call GetInfo()
                    ' Harmonic case for G#/Ab. Compared with the natural minor case, lblIII goes
                    ' from B to Baug, lblV from D#/Ebm to D#/Eb, and lblVII from F#/Gb to Gdim.
                    Case 5
                        strScale1 = strScale
                        strName = "Harmonic minor triad i-ii*-III-iv-V-VI-vii*"
                        ' The raised seventh of G#/Ab harmonic minor is written G. E to G is the
                        ' 3-semitone step, and Baug is B-D#-G.
                        strNotes = "G#/Ab-A#/Bb-B-C#/Db-D#/Eb-E-G"
                        strInfo = "Harmonic minor scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii*"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "iv"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "VI"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "G#/Abm"
                        lblII.Text = "A#/Bbdim"
                        lblIII.Text = "Baug"
                        lblIV.Text = "C#/Dbm"
                        ' D#/Eb is D#-G-A#. The raised seventh, written G, makes V major.
                        lblV.Text = "D#/Eb"
                        lblVI.Text = "E"
                        lblVII.Text = "Gdim"
                        Call GetInfo()
                    ' Melodic case for G#/Ab. Compared with the harmonic case, lblII becomes
                    ' A#/Bbm, lblIV becomes C#/Db, and lblVI becomes Fdim.
                    Case 6
                        strScale1 = strScale
                        strName = "Melodic minor triad i-ii-III-IV-V-vi*-vii*"
                        ' From index 11 the melodic offsets give 11, 1, 2, 4, 6, 8 and 10: G#/Ab,
                        ' A#/Bb, B, C#/Db, D#/Eb, F and G.
                        strNotes = "G#/Ab-A#/Bb-B-C#/Db-D#/Eb-F-G"
                        strInfo = "Melodic minor (ascending) scale harmonized with triad chords"
                        lblIlbl.Text = "i"
                        lblIIlbl.Text = "ii"
                        lblIIIlbl.Text = "III"
                        lblIVlbl.Text = "IV"
                        lblVlbl.Text = "V"
                        lblVIlbl.Text = "vi*"
                        lblVIIlbl.Text = "vii*"
                        lblScale.Text = strScale1
                        lblI.Text = "G#/Abm"
                        ' A#/Bbm is A#-C#-F. The raised F makes ii minor.
                        lblII.Text = "A#/Bbm"
                        lblIII.Text = "Baug"
                        lblIV.Text = "C#/Db"
                        lblV.Text = "D#/Eb"
                        ' In G#/Ab melodic minor, F makes vi* Fdim, F-G#-B, alongside vii* Gdim,
                        ' G-A#-C#.
                        lblVI.Text = "Fdim"
                        lblVII.Text = "Gdim"
                        ' This is the last GetInfo call in the method; after it both Select blocks
                        ' end and SetInfo returns. The list and Show Progression handlers each
                        ' call SetInfo as their final statement, so the panel keeps this text
                        ' until the next selection or click.
                        Call GetInfo()
                End Select

        End Select
    End Sub


End Class
