' Lays out a chord shape on the form from six fret values, one per string, by showing, hiding and
' sliding picture boxes. ShowCrd runs six independent Select Case blocks, and each block touches
' only its own three controls: an x marker, an open marker and a fretted marker. For each value
' from -1 to 15, exactly one of the three ends up visible. The x marker is shown for -1 and the
' open marker for 0. For 1 to 15 the fretted marker is moved sideways to a column read from
' myChords. All six strings read the same myChords column fields, while each marker keeps its own
' Y position.
Imports System.Drawing.Color

Partial Public Class frmChords
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes the fret values in order from the first string to the sixth and always returns
    ''' Nothing, because the function declares no return type and its work is the effect on the
    ''' controls. The values it recognises run from -1 to 15. A value outside that range matches no
    ''' Case, and there is no Case Else. That string's three controls then keep the visibility and
    ''' position the previous call left them with.
    ''' </summary>
    Public Function ShowCrd(ByVal intFrstStr As Integer, ByVal intSecStr As Integer, ByVal intThiStr As Integer, ByVal intFourStr As Integer, ByVal intFiveStr As Integer, ByVal intSixStr As Integer)

        'This section will set the frets for their respective strings.
        '----First String----
        Select Case intFrstStr
            ' -1 on the first string shows only pbLEx. Both pbLE0 and pbLE1 are hidden, so the row
            ' shows a single marker in the open-marker slot, never an x next to an open or fretted
            ' marker.
            Case -1
                pbLEx.Visible = True
                ' pbLEx is moved onto pbLE0's position in every case, not only here. The x marker
                ' and the open marker therefore always share one slot, and moving pbLE0 elsewhere
                ' carries pbLEx with it on the next call.
                pbLEx.Location = pbLE0.Location
                pbLE0.Visible = False
                pbLE1.Visible = False
                ' The hidden fretted marker is still parked at the myChords.intNoFret column with
                ' its Y unchanged. It never holds a stale column from an earlier chord, and it
                ' sits at that column if something shows it without moving it first.
                pbLE1.Location = New Point(myChords.intNoFret, pbLE1.Location.Y)
            ' 0 on the first string shows only pbLE0. pbLE1 is hidden and parked at intNoFret
            ' exactly as for -1, so -1 and 0 differ only in which of pbLEx and pbLE0 is visible.
            Case 0
                pbLEx.Visible = False
                pbLEx.Location = pbLE0.Location
                pbLE0.Visible = True
                pbLE1.Visible = False
                pbLE1.Location = New Point(myChords.intNoFret, pbLE1.Location.Y)
            ' From 1 upward only pbLE1 is visible, and the cases differ only in which myChords
            ' field supplies its X. The Y is read back from pbLE1 itself, so the marker stays on
            ' the first string's row and only slides sideways.
            Case 1
                pbLEx.Visible = False
                pbLEx.Location = pbLE0.Location
                pbLE0.Visible = False
                pbLE1.Visible = True
                ' Worked example: a first argument of 1 hides pbLEx and pbLE0, shows pbLE1 and
                ' sets its X to myChords.intFrstFret with its Y kept. If an earlier call with 3
                ' had left the marker at the intThiFret column, it jumps straight to the first
                ' column.
                pbLE1.Location = New Point(myChords.intFrstFret, pbLE1.Location.Y)
            Case 2
                pbLEx.Visible = False
                pbLEx.Location = pbLE0.Location
                pbLE0.Visible = False
                pbLE1.Visible = True
                pbLE1.Location = New Point(myChords.intSecFret, pbLE1.Location.Y)
            Case 3
                pbLEx.Visible = False
                pbLEx.Location = pbLE0.Location
                pbLE0.Visible = False
                pbLE1.Visible = True
                pbLE1.Location = New Point(myChords.intThiFret, pbLE1.Location.Y)
            Case 4
                pbLEx.Visible = False
                pbLEx.Location = pbLE0.Location
                pbLE0.Visible = False
                pbLE1.Visible = True
                pbLE1.Location = New Point(myChords.intFourFret, pbLE1.Location.Y)
            Case 5
                pbLEx.Visible = False
                pbLEx.Location = pbLE0.Location
                pbLE0.Visible = False
                pbLE1.Visible = True
                pbLE1.Location = New Point(myChords.intFiveFret, pbLE1.Location.Y)
            Case 6
                pbLEx.Visible = False
                pbLEx.Location = pbLE0.Location
                pbLE0.Visible = False
                pbLE1.Visible = True
                pbLE1.Location = New Point(myChords.intSixFret, pbLE1.Location.Y)
            ' Fret n reads the myChords field named for n. Every string block reads these same
            ' fields, so changing one column value in myChords moves the marker for that fret on
            ' all six strings at once.
            Case 7
                pbLEx.Visible = False
                pbLEx.Location = pbLE0.Location
                pbLE0.Visible = False
                pbLE1.Visible = True
                pbLE1.Location = New Point(myChords.intSevFret, pbLE1.Location.Y)
            Case 8
                pbLEx.Visible = False
                pbLEx.Location = pbLE0.Location
                pbLE0.Visible = False
                pbLE1.Visible = True
                pbLE1.Location = New Point(myChords.intEightFret, pbLE1.Location.Y)
            Case 9
                pbLEx.Visible = False
                pbLEx.Location = pbLE0.Location
                pbLE0.Visible = False
                pbLE1.Visible = True
                pbLE1.Location = New Point(myChords.intNineFret, pbLE1.Location.Y)
            Case 10
                pbLEx.Visible = False
                pbLEx.Location = pbLE0.Location
                pbLE0.Visible = False
                pbLE1.Visible = True
                pbLE1.Location = New Point(myChords.intTenFret, pbLE1.Location.Y)
            Case 11
                pbLEx.Visible = False
                pbLEx.Location = pbLE0.Location
                pbLE0.Visible = False
                pbLE1.Visible = True
                pbLE1.Location = New Point(myChords.intElevFret, pbLE1.Location.Y)
            Case 12
                pbLEx.Visible = False
                pbLEx.Location = pbLE0.Location
                pbLE0.Visible = False
                pbLE1.Visible = True
                pbLE1.Location = New Point(myChords.intTwelFret, pbLE1.Location.Y)
            ' Frets 13, 14 and 15 read intThirtFret, intFourtFret and intFiftFret. Cases match by
            ' exact value and no arithmetic links the fret number to the column, so the columns
            ' need not be evenly spaced.
            Case 13
                pbLEx.Visible = False
                pbLEx.Location = pbLE0.Location
                pbLE0.Visible = False
                pbLE1.Visible = True
                pbLE1.Location = New Point(myChords.intThirtFret, pbLE1.Location.Y)
            Case 14
                pbLEx.Visible = False
                pbLEx.Location = pbLE0.Location
                pbLE0.Visible = False
                pbLE1.Visible = True
                pbLE1.Location = New Point(myChords.intFourtFret, pbLE1.Location.Y)
            Case 15
                pbLEx.Visible = False
                pbLEx.Location = pbLE0.Location
                pbLE0.Visible = False
                pbLE1.Visible = True
                ' 15 is the highest fret handled. A first argument of 16 or more falls through
                ' this Select Case and leaves pbLEx, pbLE0 and pbLE1 exactly as they were.
                pbLE1.Location = New Point(myChords.intFiftFret, pbLE1.Location.Y)
        End Select
        '----Second String----
        Select Case intSecStr
            ' The second string repeats the first string's pattern with pbAx, pbA0 and pbA1 and
            ' reads the same myChords columns. Only the Y each control already has separates this
            ' row from the others.
            Case -1
                pbAx.Visible = True
                pbAx.Location = pbA0.Location
                pbA0.Visible = False
                pbA1.Visible = False
                pbA1.Location = New Point(myChords.intNoFret, pbA1.Location.Y)
            ' Case 0 on the second string shows pbA0 alone. pbAx is hidden but is still moved onto
            ' pbA0's slot, so a later -1 needs no separate positioning.
            Case 0
                pbAx.Visible = False
                pbAx.Location = pbA0.Location
                pbA0.Visible = True
                pbA1.Visible = False
                pbA1.Location = New Point(myChords.intNoFret, pbA1.Location.Y)
            Case 1
                pbAx.Visible = False
                pbAx.Location = pbA0.Location
                pbA0.Visible = False
                pbA1.Visible = True
                pbA1.Location = New Point(myChords.intFrstFret, pbA1.Location.Y)
            Case 2
                pbAx.Visible = False
                pbAx.Location = pbA0.Location
                pbA0.Visible = False
                pbA1.Visible = True
                pbA1.Location = New Point(myChords.intSecFret, pbA1.Location.Y)
            ' Worked example: intSecStr = 3 hides pbAx and pbA0, shows pbA1 and moves it to X =
            ' myChords.intThiFret while its Y stays at pbA1.Location.Y. A 3 on the first string
            ' would put pbLE1 at the same X, one row apart.
            Case 3
                pbAx.Visible = False
                pbAx.Location = pbA0.Location
                pbA0.Visible = False
                pbA1.Visible = True
                pbA1.Location = New Point(myChords.intThiFret, pbA1.Location.Y)
            Case 4
                pbAx.Visible = False
                pbAx.Location = pbA0.Location
                pbA0.Visible = False
                pbA1.Visible = True
                pbA1.Location = New Point(myChords.intFourFret, pbA1.Location.Y)
            Case 5
                pbAx.Visible = False
                pbAx.Location = pbA0.Location
                pbA0.Visible = False
                pbA1.Visible = True
                pbA1.Location = New Point(myChords.intFiveFret, pbA1.Location.Y)
            Case 6
                pbAx.Visible = False
                pbAx.Location = pbA0.Location
                pbA0.Visible = False
                pbA1.Visible = True
                pbA1.Location = New Point(myChords.intSixFret, pbA1.Location.Y)
            Case 7
                pbAx.Visible = False
                pbAx.Location = pbA0.Location
                pbA0.Visible = False
                pbA1.Visible = True
                pbA1.Location = New Point(myChords.intSevFret, pbA1.Location.Y)
            Case 8
                pbAx.Visible = False
                pbAx.Location = pbA0.Location
                pbA0.Visible = False
                pbA1.Visible = True
                pbA1.Location = New Point(myChords.intEightFret, pbA1.Location.Y)
            Case 9
                pbAx.Visible = False
                pbAx.Location = pbA0.Location
                pbA0.Visible = False
                pbA1.Visible = True
                pbA1.Location = New Point(myChords.intNineFret, pbA1.Location.Y)
            Case 10
                pbAx.Visible = False
                pbAx.Location = pbA0.Location
                pbA0.Visible = False
                pbA1.Visible = True
                pbA1.Location = New Point(myChords.intTenFret, pbA1.Location.Y)
            Case 11
                pbAx.Visible = False
                pbAx.Location = pbA0.Location
                pbA0.Visible = False
                pbA1.Visible = True
                pbA1.Location = New Point(myChords.intElevFret, pbA1.Location.Y)
            Case 12
                pbAx.Visible = False
                pbAx.Location = pbA0.Location
                pbA0.Visible = False
                pbA1.Visible = True
                pbA1.Location = New Point(myChords.intTwelFret, pbA1.Location.Y)
            Case 13
                pbAx.Visible = False
                pbAx.Location = pbA0.Location
                pbA0.Visible = False
                pbA1.Visible = True
                pbA1.Location = New Point(myChords.intThirtFret, pbA1.Location.Y)
            Case 14
                pbAx.Visible = False
                pbAx.Location = pbA0.Location
                pbA0.Visible = False
                pbA1.Visible = True
                pbA1.Location = New Point(myChords.intFourtFret, pbA1.Location.Y)
            Case 15
                pbAx.Visible = False
                pbAx.Location = pbA0.Location
                pbA0.Visible = False
                pbA1.Visible = True
                pbA1.Location = New Point(myChords.intFiftFret, pbA1.Location.Y)
        End Select
        '----Third String----
        Select Case intThiStr
            ' Third string, driven by intThiStr with pbDx, pbD0 and pbD1. A value of -1 leaves
            ' pbDx alone on the row at pbD0's slot, with both other markers hidden.
            Case -1
                pbDx.Visible = True
                pbDx.Location = pbD0.Location
                pbD0.Visible = False
                pbD1.Visible = False
                ' Parking pbD1 at intNoFret here and in Case 0 means that switching from a fretted
                ' value to -1 or 0 clears the old column as well as the visibility.
                pbD1.Location = New Point(myChords.intNoFret, pbD1.Location.Y)
            Case 0
                pbDx.Visible = False
                pbDx.Location = pbD0.Location
                pbD0.Visible = True
                pbD1.Visible = False
                pbD1.Location = New Point(myChords.intNoFret, pbD1.Location.Y)
            Case 1
                pbDx.Visible = False
                pbDx.Location = pbD0.Location
                pbD0.Visible = False
                pbD1.Visible = True
                pbD1.Location = New Point(myChords.intFrstFret, pbD1.Location.Y)
            Case 2
                pbDx.Visible = False
                pbDx.Location = pbD0.Location
                pbD0.Visible = False
                pbD1.Visible = True
                pbD1.Location = New Point(myChords.intSecFret, pbD1.Location.Y)
            Case 3
                pbDx.Visible = False
                pbDx.Location = pbD0.Location
                pbD0.Visible = False
                pbD1.Visible = True
                pbD1.Location = New Point(myChords.intThiFret, pbD1.Location.Y)
            Case 4
                pbDx.Visible = False
                pbDx.Location = pbD0.Location
                pbD0.Visible = False
                pbD1.Visible = True
                pbD1.Location = New Point(myChords.intFourFret, pbD1.Location.Y)
            Case 5
                pbDx.Visible = False
                pbDx.Location = pbD0.Location
                pbD0.Visible = False
                pbD1.Visible = True
                pbD1.Location = New Point(myChords.intFiveFret, pbD1.Location.Y)
            Case 6
                pbDx.Visible = False
                pbDx.Location = pbD0.Location
                pbD0.Visible = False
                pbD1.Visible = True
                pbD1.Location = New Point(myChords.intSixFret, pbD1.Location.Y)
            Case 7
                pbDx.Visible = False
                pbDx.Location = pbD0.Location
                pbD0.Visible = False
                pbD1.Visible = True
                pbD1.Location = New Point(myChords.intSevFret, pbD1.Location.Y)
            Case 8
                pbDx.Visible = False
                pbDx.Location = pbD0.Location
                pbD0.Visible = False
                pbD1.Visible = True
                pbD1.Location = New Point(myChords.intEightFret, pbD1.Location.Y)
            Case 9
                pbDx.Visible = False
                pbDx.Location = pbD0.Location
                pbD0.Visible = False
                pbD1.Visible = True
                pbD1.Location = New Point(myChords.intNineFret, pbD1.Location.Y)
            Case 10
                pbDx.Visible = False
                pbDx.Location = pbD0.Location
                pbD0.Visible = False
                pbD1.Visible = True
                pbD1.Location = New Point(myChords.intTenFret, pbD1.Location.Y)
            Case 11
                pbDx.Visible = False
                pbDx.Location = pbD0.Location
                pbD0.Visible = False
                pbD1.Visible = True
                pbD1.Location = New Point(myChords.intElevFret, pbD1.Location.Y)
            ' Worked example: ShowCrd(0, 0, 12, 0, 0, 0) reaches this case for the third string
            ' and puts pbD1 at myChords.intTwelFret. The other five rows each show only their open
            ' marker.
            Case 12
                pbDx.Visible = False
                pbDx.Location = pbD0.Location
                pbD0.Visible = False
                pbD1.Visible = True
                pbD1.Location = New Point(myChords.intTwelFret, pbD1.Location.Y)
            Case 13
                pbDx.Visible = False
                pbDx.Location = pbD0.Location
                pbD0.Visible = False
                pbD1.Visible = True
                pbD1.Location = New Point(myChords.intThirtFret, pbD1.Location.Y)
            Case 14
                pbDx.Visible = False
                pbDx.Location = pbD0.Location
                pbD0.Visible = False
                pbD1.Visible = True
                pbD1.Location = New Point(myChords.intFourtFret, pbD1.Location.Y)
            Case 15
                pbDx.Visible = False
                pbDx.Location = pbD0.Location
                pbD0.Visible = False
                pbD1.Visible = True
                pbD1.Location = New Point(myChords.intFiftFret, pbD1.Location.Y)
        End Select
        '----Fourth String----
        Select Case intFourStr
            ' Fourth string, driven by intFourStr with pbGx, pbG0 and pbG1 in the same way. This
            ' block reads no state written by the blocks above it, so the strings can be set in
            ' any order or changed separately.
            Case -1
                pbGx.Visible = True
                pbGx.Location = pbG0.Location
                pbG0.Visible = False
                pbG1.Visible = False
                pbG1.Location = New Point(myChords.intNoFret, pbG1.Location.Y)
            Case 0
                pbGx.Visible = False
                pbGx.Location = pbG0.Location
                pbG0.Visible = True
                pbG1.Visible = False
                pbG1.Location = New Point(myChords.intNoFret, pbG1.Location.Y)
            ' In cases 1 to 15 on the fourth string, pbGx is hidden but is still kept on pbG0's
            ' slot. A later call with -1 therefore shows it in the right place at once.
            Case 1
                pbGx.Visible = False
                pbGx.Location = pbG0.Location
                pbG0.Visible = False
                pbG1.Visible = True
                pbG1.Location = New Point(myChords.intFrstFret, pbG1.Location.Y)
            Case 2
                pbGx.Visible = False
                pbGx.Location = pbG0.Location
                pbG0.Visible = False
                pbG1.Visible = True
                pbG1.Location = New Point(myChords.intSecFret, pbG1.Location.Y)
            Case 3
                pbGx.Visible = False
                pbGx.Location = pbG0.Location
                pbG0.Visible = False
                pbG1.Visible = True
                pbG1.Location = New Point(myChords.intThiFret, pbG1.Location.Y)
            Case 4
                pbGx.Visible = False
                pbGx.Location = pbG0.Location
                pbG0.Visible = False
                pbG1.Visible = True
                pbG1.Location = New Point(myChords.intFourFret, pbG1.Location.Y)
            Case 5
                pbGx.Visible = False
                pbGx.Location = pbG0.Location
                pbG0.Visible = False
                pbG1.Visible = True
                pbG1.Location = New Point(myChords.intFiveFret, pbG1.Location.Y)
            Case 6
                pbGx.Visible = False
                pbGx.Location = pbG0.Location
                pbG0.Visible = False
                pbG1.Visible = True
                pbG1.Location = New Point(myChords.intSixFret, pbG1.Location.Y)
            Case 7
                pbGx.Visible = False
                pbGx.Location = pbG0.Location
                pbG0.Visible = False
                pbG1.Visible = True
                pbG1.Location = New Point(myChords.intSevFret, pbG1.Location.Y)
            Case 8
                pbGx.Visible = False
                pbGx.Location = pbG0.Location
                pbG0.Visible = False
                pbG1.Visible = True
                pbG1.Location = New Point(myChords.intEightFret, pbG1.Location.Y)
            Case 9
                pbGx.Visible = False
                pbGx.Location = pbG0.Location
                pbG0.Visible = False
                pbG1.Visible = True
                pbG1.Location = New Point(myChords.intNineFret, pbG1.Location.Y)
            Case 10
                pbGx.Visible = False
                pbGx.Location = pbG0.Location
                pbG0.Visible = False
                pbG1.Visible = True
                pbG1.Location = New Point(myChords.intTenFret, pbG1.Location.Y)
            Case 11
                pbGx.Visible = False
                pbGx.Location = pbG0.Location
                pbG0.Visible = False
                pbG1.Visible = True
                pbG1.Location = New Point(myChords.intElevFret, pbG1.Location.Y)
            Case 12
                pbGx.Visible = False
                pbGx.Location = pbG0.Location
                pbG0.Visible = False
                pbG1.Visible = True
                pbG1.Location = New Point(myChords.intTwelFret, pbG1.Location.Y)
            Case 13
                pbGx.Visible = False
                pbGx.Location = pbG0.Location
                pbG0.Visible = False
                pbG1.Visible = True
                pbG1.Location = New Point(myChords.intThirtFret, pbG1.Location.Y)
            Case 14
                pbGx.Visible = False
                pbGx.Location = pbG0.Location
                pbG0.Visible = False
                pbG1.Visible = True
                pbG1.Location = New Point(myChords.intFourtFret, pbG1.Location.Y)
            ' A value such as 20 skips this last case. Because the earlier blocks have already
            ' run, the first three strings show the new chord while this string keeps showing the
            ' old one.
            Case 15
                pbGx.Visible = False
                pbGx.Location = pbG0.Location
                pbG0.Visible = False
                pbG1.Visible = True
                pbG1.Location = New Point(myChords.intFiftFret, pbG1.Location.Y)
        End Select
        '----Fifth String----
        Select Case intFiveStr
            ' Fifth string, driven by intFiveStr with pbBx, pbB0 and pbB1. For example, a -1 here
            ' together with a 2 on the first string shows pbBx at pbB0's slot and pbLE1 at the
            ' intSecFret column, each on its own row.
            Case -1
                pbBx.Visible = True
                pbBx.Location = pbB0.Location
                pbB0.Visible = False
                pbB1.Visible = False
                pbB1.Location = New Point(myChords.intNoFret, pbB1.Location.Y)
            Case 0
                pbBx.Visible = False
                pbBx.Location = pbB0.Location
                pbB0.Visible = True
                pbB1.Visible = False
                pbB1.Location = New Point(myChords.intNoFret, pbB1.Location.Y)
            Case 1
                pbBx.Visible = False
                pbBx.Location = pbB0.Location
                pbB0.Visible = False
                pbB1.Visible = True
                pbB1.Location = New Point(myChords.intFrstFret, pbB1.Location.Y)
            Case 2
                pbBx.Visible = False
                pbBx.Location = pbB0.Location
                pbB0.Visible = False
                pbB1.Visible = True
                pbB1.Location = New Point(myChords.intSecFret, pbB1.Location.Y)
            Case 3
                pbBx.Visible = False
                pbBx.Location = pbB0.Location
                pbB0.Visible = False
                pbB1.Visible = True
                pbB1.Location = New Point(myChords.intThiFret, pbB1.Location.Y)
            Case 4
                pbBx.Visible = False
                pbBx.Location = pbB0.Location
                pbB0.Visible = False
                pbB1.Visible = True
                pbB1.Location = New Point(myChords.intFourFret, pbB1.Location.Y)
            Case 5
                pbBx.Visible = False
                pbBx.Location = pbB0.Location
                pbB0.Visible = False
                pbB1.Visible = True
                pbB1.Location = New Point(myChords.intFiveFret, pbB1.Location.Y)
            Case 6
                pbBx.Visible = False
                pbBx.Location = pbB0.Location
                pbB0.Visible = False
                pbB1.Visible = True
                ' Worked example: intFiveStr = 6 shows only pbB1 and sets its X to
                ' myChords.intSixFret. A later call with 0 hides pbB1, moves it back to intNoFret
                ' and shows pbB0.
                pbB1.Location = New Point(myChords.intSixFret, pbB1.Location.Y)
            Case 7
                pbBx.Visible = False
                pbBx.Location = pbB0.Location
                pbB0.Visible = False
                pbB1.Visible = True
                pbB1.Location = New Point(myChords.intSevFret, pbB1.Location.Y)
            Case 8
                pbBx.Visible = False
                pbBx.Location = pbB0.Location
                pbB0.Visible = False
                pbB1.Visible = True
                pbB1.Location = New Point(myChords.intEightFret, pbB1.Location.Y)
            Case 9
                pbBx.Visible = False
                pbBx.Location = pbB0.Location
                pbB0.Visible = False
                pbB1.Visible = True
                pbB1.Location = New Point(myChords.intNineFret, pbB1.Location.Y)
            Case 10
                pbBx.Visible = False
                pbBx.Location = pbB0.Location
                pbB0.Visible = False
                pbB1.Visible = True
                pbB1.Location = New Point(myChords.intTenFret, pbB1.Location.Y)
            Case 11
                pbBx.Visible = False
                pbBx.Location = pbB0.Location
                pbB0.Visible = False
                pbB1.Visible = True
                pbB1.Location = New Point(myChords.intElevFret, pbB1.Location.Y)
            Case 12
                pbBx.Visible = False
                pbBx.Location = pbB0.Location
                pbB0.Visible = False
                pbB1.Visible = True
                pbB1.Location = New Point(myChords.intTwelFret, pbB1.Location.Y)
            Case 13
                pbBx.Visible = False
                pbBx.Location = pbB0.Location
                pbB0.Visible = False
                pbB1.Visible = True
                pbB1.Location = New Point(myChords.intThirtFret, pbB1.Location.Y)
            Case 14
                pbBx.Visible = False
                pbBx.Location = pbB0.Location
                pbB0.Visible = False
                pbB1.Visible = True
                pbB1.Location = New Point(myChords.intFourtFret, pbB1.Location.Y)
            Case 15
                pbBx.Visible = False
                pbBx.Location = pbB0.Location
                pbB0.Visible = False
                pbB1.Visible = True
                pbB1.Location = New Point(myChords.intFiftFret, pbB1.Location.Y)
        End Select
        '----Sixth String----
        Select Case intSixStr
            ' Sixth string, driven by intSixStr with pbHEx, pbHE0 and pbHE1; this is the last of
            ' the six independent blocks.
            Case -1
                pbHEx.Visible = True
                pbHEx.Location = pbHE0.Location
                pbHE0.Visible = False
                pbHE1.Visible = False
                pbHE1.Location = New Point(myChords.intNoFret, pbHE1.Location.Y)
            ' Case 0 on the sixth string shows only pbHE0. Each case sets Visible on all three
            ' controls, so exactly one of pbHEx, pbHE0 and pbHE1 is visible afterwards for any
            ' value from -1 to 15.
            Case 0
                pbHEx.Visible = False
                pbHEx.Location = pbHE0.Location
                pbHE0.Visible = True
                pbHE1.Visible = False
                pbHE1.Location = New Point(myChords.intNoFret, pbHE1.Location.Y)
            Case 1
                pbHEx.Visible = False
                pbHEx.Location = pbHE0.Location
                pbHE0.Visible = False
                pbHE1.Visible = True
                pbHE1.Location = New Point(myChords.intFrstFret, pbHE1.Location.Y)
            Case 2
                pbHEx.Visible = False
                pbHEx.Location = pbHE0.Location
                pbHE0.Visible = False
                pbHE1.Visible = True
                pbHE1.Location = New Point(myChords.intSecFret, pbHE1.Location.Y)
            Case 3
                pbHEx.Visible = False
                pbHEx.Location = pbHE0.Location
                pbHE0.Visible = False
                pbHE1.Visible = True
                pbHE1.Location = New Point(myChords.intThiFret, pbHE1.Location.Y)
            Case 4
                pbHEx.Visible = False
                pbHEx.Location = pbHE0.Location
                pbHE0.Visible = False
                pbHE1.Visible = True
                pbHE1.Location = New Point(myChords.intFourFret, pbHE1.Location.Y)
            Case 5
                pbHEx.Visible = False
                pbHEx.Location = pbHE0.Location
                pbHE0.Visible = False
                pbHE1.Visible = True
                pbHE1.Location = New Point(myChords.intFiveFret, pbHE1.Location.Y)
            Case 6
                pbHEx.Visible = False
                pbHEx.Location = pbHE0.Location
                pbHE0.Visible = False
                pbHE1.Visible = True
                pbHE1.Location = New Point(myChords.intSixFret, pbHE1.Location.Y)
            Case 7
                pbHEx.Visible = False
                pbHEx.Location = pbHE0.Location
                pbHE0.Visible = False
                pbHE1.Visible = True
                pbHE1.Location = New Point(myChords.intSevFret, pbHE1.Location.Y)
            Case 8
                pbHEx.Visible = False
                pbHEx.Location = pbHE0.Location
                pbHE0.Visible = False
                pbHE1.Visible = True
                pbHE1.Location = New Point(myChords.intEightFret, pbHE1.Location.Y)
            Case 9
                pbHEx.Visible = False
                pbHEx.Location = pbHE0.Location
                pbHE0.Visible = False
                pbHE1.Visible = True
                pbHE1.Location = New Point(myChords.intNineFret, pbHE1.Location.Y)
            Case 10
                pbHEx.Visible = False
                pbHEx.Location = pbHE0.Location
                pbHE0.Visible = False
                pbHE1.Visible = True
                pbHE1.Location = New Point(myChords.intTenFret, pbHE1.Location.Y)
            Case 11
                pbHEx.Visible = False
                pbHEx.Location = pbHE0.Location
                pbHE0.Visible = False
                pbHE1.Visible = True
                pbHE1.Location = New Point(myChords.intElevFret, pbHE1.Location.Y)
            Case 12
                pbHEx.Visible = False
                pbHEx.Location = pbHE0.Location
                pbHE0.Visible = False
                pbHE1.Visible = True
                pbHE1.Location = New Point(myChords.intTwelFret, pbHE1.Location.Y)
            Case 13
                pbHEx.Visible = False
                pbHEx.Location = pbHE0.Location
                pbHE0.Visible = False
                pbHE1.Visible = True
                pbHE1.Location = New Point(myChords.intThirtFret, pbHE1.Location.Y)
            Case 14
                pbHEx.Visible = False
                pbHEx.Location = pbHE0.Location
                pbHE0.Visible = False
                pbHE1.Visible = True
                pbHE1.Location = New Point(myChords.intFourtFret, pbHE1.Location.Y)
            ' As on every string, 15 is the top value. Anything above it, or below -1, leaves the
            ' sixth string's markers as they were.
            Case 15
                pbHEx.Visible = False
                pbHEx.Location = pbHE0.Location
                pbHE0.Visible = False
                pbHE1.Visible = True
                pbHE1.Location = New Point(myChords.intFiftFret, pbHE1.Location.Y)
        End Select
        ' Nothing is returned on every path, including when none of the six values matched a case.
        ' A caller therefore gets no indication of which strings were updated.
        Return Nothing
    End Function

End Class
