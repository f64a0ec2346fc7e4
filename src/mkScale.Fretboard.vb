' Drives a guitar-style fretboard picture on a Windows Forms dialog. Six rows of sixteen
' PictureBox markers, one row per string and one column per fret from 0 to 15, are shown or hidden
' to mark notes. Markers change in three ways. The six row setters write all sixteen Visible flags
' of a row at once, and ResetAll calls them together. Each marker's own Click handler toggles it
' through ShowHidePb. A click on PictureBox1 is resolved to a row and column by GetPicBox and
' toggled by ShowPicBox. The Visible flags are the only state kept, and HEStr and BStr read two
' rows of them back as comma-separated text.
Partial Public Class mkScale
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the Visible flag of each pbLE marker from the argument with the same fret number, so
    ''' one call fixes the whole row. No parameter is optional, so every caller must pass all
    ''' sixteen flags in fret order. In GetPicBox's grid this row is row 5.
    ''' </summary>
    Private Sub FirstString(ByVal fret0 As Boolean, ByVal fret1 As Boolean, ByVal fret2 As Boolean _
                            , ByVal fret3 As Boolean, ByVal fret4 As Boolean, ByVal fret5 As Boolean _
                            , ByVal fret6 As Boolean, ByVal fret7 As Boolean, ByVal fret8 As Boolean _
                            , ByVal fret9 As Boolean, ByVal fret10 As Boolean, ByVal fret11 As Boolean _
                            , ByVal fret12 As Boolean, ByVal fret13 As Boolean, ByVal fret14 As Boolean _
                            , ByVal fret15 As Boolean)
        ' Each flag is written unconditionally, so a False argument hides a marker even if the
        ' user had just shown it by clicking.
        Me.pbLE0.Visible = fret0
        Me.pbLE1.Visible = fret1
        Me.pbLE2.Visible = fret2
        Me.pbLE3.Visible = fret3
        Me.pbLE4.Visible = fret4
        Me.pbLE5.Visible = fret5
        Me.pbLE6.Visible = fret6
        Me.pbLE7.Visible = fret7
        Me.pbLE8.Visible = fret8
        Me.pbLE9.Visible = fret9
        Me.pbLE10.Visible = fret10
        Me.pbLE11.Visible = fret11
        Me.pbLE12.Visible = fret12
        Me.pbLE13.Visible = fret13
        Me.pbLE14.Visible = fret14
        Me.pbLE15.Visible = fret15
    End Sub

    ''' <summary>
    ''' Same pattern as FirstString for the pbA markers, which GetPicBox places in grid row 4.
    ''' Swapping two arguments would light the wrong fret without any error.
    ''' </summary>
    Private Sub SecondString(ByVal fret0 As Boolean, ByVal fret1 As Boolean, ByVal fret2 As Boolean _
                          , ByVal fret3 As Boolean, ByVal fret4 As Boolean, ByVal fret5 As Boolean _
                          , ByVal fret6 As Boolean, ByVal fret7 As Boolean, ByVal fret8 As Boolean _
                          , ByVal fret9 As Boolean, ByVal fret10 As Boolean, ByVal fret11 As Boolean _
                          , ByVal fret12 As Boolean, ByVal fret13 As Boolean, ByVal fret14 As Boolean _
                          , ByVal fret15 As Boolean)
        Me.pbA0.Visible = fret0
        Me.pbA1.Visible = fret1
        Me.pbA2.Visible = fret2
        Me.pbA3.Visible = fret3
        Me.pbA4.Visible = fret4
        Me.pbA5.Visible = fret5
        Me.pbA6.Visible = fret6
        Me.pbA7.Visible = fret7
        Me.pbA8.Visible = fret8
        Me.pbA9.Visible = fret9
        Me.pbA10.Visible = fret10
        Me.pbA11.Visible = fret11
        Me.pbA12.Visible = fret12
        Me.pbA13.Visible = fret13
        Me.pbA14.Visible = fret14
        Me.pbA15.Visible = fret15
    End Sub

    ''' <summary>
    ''' Same pattern for the pbD markers, which GetPicBox places in grid row 3.
    ''' </summary>
    Private Sub ThirdString(ByVal fret0 As Boolean, ByVal fret1 As Boolean, ByVal fret2 As Boolean _
          , ByVal fret3 As Boolean, ByVal fret4 As Boolean, ByVal fret5 As Boolean _
          , ByVal fret6 As Boolean, ByVal fret7 As Boolean, ByVal fret8 As Boolean _
          , ByVal fret9 As Boolean, ByVal fret10 As Boolean, ByVal fret11 As Boolean _
          , ByVal fret12 As Boolean, ByVal fret13 As Boolean, ByVal fret14 As Boolean _
          , ByVal fret15 As Boolean)
        Me.pbD0.Visible = fret0
        Me.pbD1.Visible = fret1
        Me.pbD2.Visible = fret2
        Me.pbD3.Visible = fret3
        Me.pbD4.Visible = fret4
        Me.pbD5.Visible = fret5
        Me.pbD6.Visible = fret6
        Me.pbD7.Visible = fret7
        Me.pbD8.Visible = fret8
        Me.pbD9.Visible = fret9
        Me.pbD10.Visible = fret10
        Me.pbD11.Visible = fret11
        Me.pbD12.Visible = fret12
        Me.pbD13.Visible = fret13
        Me.pbD14.Visible = fret14
        Me.pbD15.Visible = fret15
    End Sub

    ''' <summary>
    ''' Same pattern for the pbG markers, which GetPicBox places in grid row 2.
    ''' </summary>
    Private Sub FourthString(ByVal fret0 As Boolean, ByVal fret1 As Boolean, ByVal fret2 As Boolean _
          , ByVal fret3 As Boolean, ByVal fret4 As Boolean, ByVal fret5 As Boolean _
          , ByVal fret6 As Boolean, ByVal fret7 As Boolean, ByVal fret8 As Boolean _
          , ByVal fret9 As Boolean, ByVal fret10 As Boolean, ByVal fret11 As Boolean _
          , ByVal fret12 As Boolean, ByVal fret13 As Boolean, ByVal fret14 As Boolean _
          , ByVal fret15 As Boolean)
        Me.pbG0.Visible = fret0
        Me.pbG1.Visible = fret1
        Me.pbG2.Visible = fret2
        Me.pbG3.Visible = fret3
        Me.pbG4.Visible = fret4
        Me.pbG5.Visible = fret5
        Me.pbG6.Visible = fret6
        Me.pbG7.Visible = fret7
        Me.pbG8.Visible = fret8
        Me.pbG9.Visible = fret9
        Me.pbG10.Visible = fret10
        Me.pbG11.Visible = fret11
        Me.pbG12.Visible = fret12
        Me.pbG13.Visible = fret13
        Me.pbG14.Visible = fret14
        Me.pbG15.Visible = fret15
    End Sub

    ''' <summary>
    ''' Same pattern for the pbB markers, which GetPicBox places in grid row 1 and BStr reads back
    ''' as text.
    ''' </summary>
    Private Sub FifthString(ByVal fret0 As Boolean, ByVal fret1 As Boolean, ByVal fret2 As Boolean _
          , ByVal fret3 As Boolean, ByVal fret4 As Boolean, ByVal fret5 As Boolean _
          , ByVal fret6 As Boolean, ByVal fret7 As Boolean, ByVal fret8 As Boolean _
          , ByVal fret9 As Boolean, ByVal fret10 As Boolean, ByVal fret11 As Boolean _
          , ByVal fret12 As Boolean, ByVal fret13 As Boolean, ByVal fret14 As Boolean _
          , ByVal fret15 As Boolean)
        Me.pbB0.Visible = fret0
        Me.pbB1.Visible = fret1
        Me.pbB2.Visible = fret2
        Me.pbB3.Visible = fret3
        Me.pbB4.Visible = fret4
        Me.pbB5.Visible = fret5
        Me.pbB6.Visible = fret6
        Me.pbB7.Visible = fret7
        Me.pbB8.Visible = fret8
        Me.pbB9.Visible = fret9
        Me.pbB10.Visible = fret10
        Me.pbB11.Visible = fret11
        Me.pbB12.Visible = fret12
        Me.pbB13.Visible = fret13
        Me.pbB14.Visible = fret14
        Me.pbB15.Visible = fret15
    End Sub

    ''' <summary>
    ''' Same pattern for the pbHE markers, which GetPicBox places in grid row 0 and HEStr reads back
    ''' as text. Grid row order is therefore the reverse of the First-to-Sixth setter order.
    ''' </summary>
    Private Sub SixthString(ByVal fret0 As Boolean, ByVal fret1 As Boolean, ByVal fret2 As Boolean _
          , ByVal fret3 As Boolean, ByVal fret4 As Boolean, ByVal fret5 As Boolean _
          , ByVal fret6 As Boolean, ByVal fret7 As Boolean, ByVal fret8 As Boolean _
          , ByVal fret9 As Boolean, ByVal fret10 As Boolean, ByVal fret11 As Boolean _
          , ByVal fret12 As Boolean, ByVal fret13 As Boolean, ByVal fret14 As Boolean _
          , ByVal fret15 As Boolean)
        Me.pbHE0.Visible = fret0
        Me.pbHE1.Visible = fret1
        Me.pbHE2.Visible = fret2
        Me.pbHE3.Visible = fret3
        Me.pbHE4.Visible = fret4
        Me.pbHE5.Visible = fret5
        Me.pbHE6.Visible = fret6
        Me.pbHE7.Visible = fret7
        Me.pbHE8.Visible = fret8
        Me.pbHE9.Visible = fret9
        Me.pbHE10.Visible = fret10
        Me.pbHE11.Visible = fret11
        Me.pbHE12.Visible = fret12
        Me.pbHE13.Visible = fret13
        Me.pbHE14.Visible = fret14
        Me.pbHE15.Visible = fret15
    End Sub

    ''' <summary>
    ''' Returns the board to its starting look. In every row only the fret-0 marker stays visible
    ''' and frets 1 to 15 are hidden; then the scale text box is emptied. It is Public, so code
    ''' outside this form can clear it, and the Reset button uses the same call.
    ''' </summary>
    Public Sub ResetAll()
        ' Only the first argument is True in each of these six calls. Afterwards HEStr returns
        ' True followed by fifteen False values.
        FirstString(True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False)
        SecondString(True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False)
        ThirdString(True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False)
        FourthString(True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False)
        FifthString(True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False)
        SixthString(True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False)
        ' Cleared after the markers so the text box and the board are both back to the empty state
        ' when the method returns.
        Me.txtScale.Text = ""
    End Sub
    
    ''' <summary>
    ''' Delegates to ResetAll so the button and any external caller get identical behaviour.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ResetAll()
    End Sub
    
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' EventArgs carries no mouse position, so the cursor is read when the handler runs. It is
    ''' converted from screen coordinates to PictureBox1 client coordinates because GetPicBox's
    ''' pixel bands are measured from PictureBox1's top-left corner.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim pnt As Point = Me.PictureBox1.PointToClient(Cursor.Position)
        ShowPicBox(pnt)
    End Sub

    ''' <summary>
    ''' Toggles whichever marker lies under a point given in PictureBox1 coordinates. Points outside
    ''' every marker cell resolve to pb0, so a click in a gap toggles pb0 rather than a fret marker.
    ''' </summary>
    Private Sub ShowPicBox(ByVal pnt As Point)
        Dim picPt As Point = pnt
        Dim pb As PictureBox = GetPicBox(pnt)
        Dim pbWidth, pbHeight As Integer
        Dim location, pbLoc As Point
        Dim imgX, imgY, pbX, pbY As Integer

        pbLoc = pb.Location
        location = New Point(pb.Location.X, pbLoc.Y)
        pbX = pbLoc.X
        pbY = pbLoc.Y
        imgX = picPt.X
        imgY = picPt.Y
        pbWidth = pb.Width
        pbHeight = pb.Height

        ' Same flip as ShowHidePb: a hidden marker becomes visible and a visible one becomes
        ' hidden. A second click at the same spot therefore undoes the first.
        If Not pb.Visible Then
            pb.Visible = True
        Else
            pb.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Hit-tests a point against fixed pixel bands. X chooses the fret column and Y chooses the
    ''' string row, and the pair indexes a grid of markers that is rebuilt on every call.
    ''' </summary>
    Private Function GetPicBox(ByVal pt As Point) As PictureBox
        ' The bounds 6 and 16 are upper indices, so the grid is 7 by 17. Rows 0-5 and columns 0-15
        ' hold the markers. The extra row 6 and column 16 hold pb0, so any miss still indexes a
        ' valid cell.
        Dim ary(6, 16) As PictureBox
        ' Row 0 is the pbHE row and row 5 is the pbLE row. Since Y band 4 To 18 selects row 0, the
        ' pbHE markers are the ones found nearest the top of PictureBox1.
        ary(0, 0) = pbHE0
        ary(0, 1) = pbHE1
        ary(0, 2) = pbHE2
        ary(0, 3) = pbHE3
        ary(0, 4) = pbHE4
        ary(0, 5) = pbHE5
        ary(0, 6) = pbHE6
        ary(0, 7) = pbHE7
        ary(0, 8) = pbHE8
        ary(0, 9) = pbHE9
        ary(0, 10) = pbHE10
        ary(0, 11) = pbHE11
        ary(0, 12) = pbHE12
        ary(0, 13) = pbHE13
        ary(0, 14) = pbHE14
        ary(0, 15) = pbHE15
        ' Column 16 of each string row receives the X values that fall between or beyond the fret
        ' bands.
        ary(0, 16) = pb0
        ary(1, 0) = pbB0
        ary(1, 1) = pbB1
        ary(1, 2) = pbB2
        ary(1, 3) = pbB3
        ary(1, 4) = pbB4
        ary(1, 5) = pbB5
        ary(1, 6) = pbB6
        ary(1, 7) = pbB7
        ary(1, 8) = pbB8
        ary(1, 9) = pbB9
        ary(1, 10) = pbB10
        ary(1, 11) = pbB11
        ary(1, 12) = pbB12
        ary(1, 13) = pbB13
        ary(1, 14) = pbB14
        ary(1, 15) = pbB15
        ary(1, 16) = pb0
        ary(2, 0) = pbG0
        ary(2, 1) = pbG1
        ary(2, 2) = pbG2
        ary(2, 3) = pbG3
        ary(2, 4) = pbG4
        ary(2, 5) = pbG5
        ary(2, 6) = pbG6
        ary(2, 7) = pbG7
        ary(2, 8) = pbG8
        ary(2, 9) = pbG9
        ary(2, 10) = pbG10
        ary(2, 11) = pbG11
        ary(2, 12) = pbG12
        ary(2, 13) = pbG13
        ary(2, 14) = pbG14
        ary(2, 15) = pbG15
        ary(2, 16) = pb0
        ary(3, 0) = pbD0
        ary(3, 1) = pbD1
        ary(3, 2) = pbD2
        ary(3, 3) = pbD3
        ary(3, 4) = pbD4
        ary(3, 5) = pbD5
        ary(3, 6) = pbD6
        ary(3, 7) = pbD7
        ary(3, 8) = pbD8
        ary(3, 9) = pbD9
        ary(3, 10) = pbD10
        ary(3, 11) = pbD11
        ary(3, 12) = pbD12
        ary(3, 13) = pbD13
        ary(3, 14) = pbD14
        ary(3, 15) = pbD15
        ary(3, 16) = pb0
        ary(4, 0) = pbA0
        ary(4, 1) = pbA1
        ary(4, 2) = pbA2
        ary(4, 3) = pbA3
        ary(4, 4) = pbA4
        ary(4, 5) = pbA5
        ary(4, 6) = pbA6
        ary(4, 7) = pbA7
        ary(4, 8) = pbA8
        ary(4, 9) = pbA9
        ary(4, 10) = pbA10
        ary(4, 11) = pbA11
        ary(4, 12) = pbA12
        ary(4, 13) = pbA13
        ary(4, 14) = pbA14
        ary(4, 15) = pbA15
        ary(4, 16) = pb0
        ary(5, 0) = pbLE0
        ary(5, 1) = pbLE1
        ary(5, 2) = pbLE2
        ary(5, 3) = pbLE3
        ary(5, 4) = pbLE4
        ary(5, 5) = pbLE5
        ary(5, 6) = pbLE6
        ary(5, 7) = pbLE7
        ary(5, 8) = pbLE8
        ary(5, 9) = pbLE9
        ary(5, 10) = pbLE10
        ary(5, 11) = pbLE11
        ary(5, 12) = pbLE12
        ary(5, 13) = pbLE13
        ary(5, 14) = pbLE14
        ary(5, 15) = pbLE15
        ary(5, 16) = pb0
        ' Row 6 receives every Y miss, whatever column X picked, so a point between strings never
        ' reaches a marker.
        ary(6, 0) = pb0
        ary(6, 1) = pb0
        ary(6, 2) = pb0
        ary(6, 3) = pb0
        ary(6, 4) = pb0
        ary(6, 5) = pb0
        ary(6, 6) = pb0
        ary(6, 7) = pb0
        ary(6, 8) = pb0
        ary(6, 9) = pb0
        ary(6, 10) = pb0
        ary(6, 11) = pb0
        ary(6, 12) = pb0
        ary(6, 13) = pb0
        ary(6, 14) = pb0
        ary(6, 15) = pb0
        ary(6, 16) = pb0

        Dim iFret As Integer
        ' Each fret band is 15 pixels wide, both ends inclusive, for example 29 To 43. The band
        ' starts are unevenly spaced: 31 pixels after the first, then 40 to 48 pixels apart. Any
        ' change to the picture's layout therefore means editing these numbers by hand. For
        ' example, X = 110 falls in 104 To 118, giving fret 2.
        Select Case pt.X
            Case 29 To 43
                iFret = 0
            Case 60 To 74
                iFret = 1
            Case 104 To 118
                iFret = 2
            Case 144 To 158
                iFret = 3
            Case 184 To 198
                iFret = 4
            Case 232 To 246
                iFret = 5
            Case 272 To 286
                iFret = 6
            Case 312 To 326
                iFret = 7
            Case 354 To 368
                iFret = 8
            Case 396 To 410
                iFret = 9
            Case 438 To 452
                iFret = 10
            Case 478 To 492
                iFret = 11
            Case 522 To 536
                iFret = 12
            Case 562 To 576
                iFret = 13
            Case 604 To 618
                iFret = 14
            Case 646 To 660
                iFret = 15
            ' Gaps between bands, such as X = 50, and anything below 29 or past 660 land here and
            ' select column 16.
            Case Else
                iFret = 16
        End Select
        Dim iString As Integer
        ' String bands are also 15 pixels tall, mostly 18 pixels apart, but 17 apart from 58 to 75
        ' and 19 apart from 75 to 94. So Y = 73 or 74, and 90 to 93, match no band.
        Select Case pt.Y
            Case 4 To 18
                iString = 0
            Case 22 To 36
                iString = 1
            Case 40 To 54
                iString = 2
            Case 58 To 72
                iString = 3
            Case 75 To 89
                iString = 4
            Case 94 To 108
                iString = 5
            ' For example, Y = 45 gives row 2, so with X = 110 the result is ary(2, 2), which is
            ' pbG2. Y = 100 gives row 5, so the same X returns pbLE2.
            Case Else
                iString = 6
        End Select
        ' A miss on either axis alone is enough to return pb0, since column 16 and row 6 both hold
        ' it.
        Return ary(iString, iFret)
    End Function

    ''' <summary>
    ''' Flips one marker's visibility. All 96 per-marker Click handlers below route through it, one
    ''' per string and fret, so repeated clicks alternate hide and show.
    ''' </summary>
    Public Sub ShowHidePb(ByVal pb As PictureBox)
        If pb.Visible Then
            pb.Visible = False
        Else
            pb.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' A hidden control receives no clicks, so these handlers fire only for visible markers, which
    ''' they then hide. Each handler passes its own box by name rather than using sender, which ties
    ''' it to exactly one marker.
    ''' </summary>
    Private Sub pbLE0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLE0.Click
        ShowHidePb(pbLE0)
    End Sub

    Private Sub pbLE1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLE1.Click
        ShowHidePb(pbLE1)
    End Sub

    Private Sub pbLE2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLE2.Click
        ShowHidePb(pbLE2)
    End Sub

    Private Sub pbLE3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLE3.Click
        ShowHidePb(pbLE3)
    End Sub

    Private Sub pbLE4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLE4.Click
        ShowHidePb(pbLE4)
    End Sub

    Private Sub pbLE5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLE5.Click
        ShowHidePb(pbLE5)
    End Sub

    Private Sub pbLE6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLE6.Click
        ShowHidePb(pbLE6)
    End Sub

    Private Sub pbLE7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLE7.Click
        ShowHidePb(pbLE7)
    End Sub

    Private Sub pbLE8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLE8.Click
        ShowHidePb(pbLE8)
    End Sub

    Private Sub pbLE9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLE9.Click
        ShowHidePb(pbLE9)
    End Sub

    Private Sub pbLE10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLE10.Click
        ShowHidePb(pbLE10)
    End Sub

    Private Sub pbLE11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLE11.Click
        ShowHidePb(pbLE11)
    End Sub

    Private Sub pbLE12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLE12.Click
        ShowHidePb(pbLE12)
    End Sub

    Private Sub pbLE13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLE13.Click
        ShowHidePb(pbLE13)
    End Sub

    Private Sub pbLE14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLE14.Click
        ShowHidePb(pbLE14)
    End Sub

    Private Sub pbLE15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbLE15.Click
        ShowHidePb(pbLE15)
    End Sub

    ''' <summary>
    ''' Handlers for the pbA row, which SecondString sets as a whole and GetPicBox finds at grid row
    ''' 4.
    ''' </summary>
    Private Sub pbA0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbA0.Click
        ShowHidePb(pbA0)
    End Sub

    Private Sub pbA1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbA1.Click
        ShowHidePb(pbA1)
    End Sub

    Private Sub pbA2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbA2.Click
        ShowHidePb(pbA2)
    End Sub

    Private Sub pbA3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbA3.Click
        ShowHidePb(pbA3)
    End Sub

    Private Sub pbA4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbA4.Click
        ShowHidePb(pbA4)
    End Sub

    Private Sub pbA5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbA5.Click
        ShowHidePb(pbA5)
    End Sub

    Private Sub pbA6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbA6.Click
        ShowHidePb(pbA6)
    End Sub

    Private Sub pbA7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbA7.Click
        ShowHidePb(pbA7)
    End Sub

    Private Sub pbA8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbA8.Click
        ShowHidePb(pbA8)
    End Sub

    Private Sub pbA9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbA9.Click
        ShowHidePb(pbA9)
    End Sub

    Private Sub pbA10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbA10.Click
        ShowHidePb(pbA10)
    End Sub

    Private Sub pbA11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbA11.Click
        ShowHidePb(pbA11)
    End Sub

    Private Sub pbA12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbA12.Click
        ShowHidePb(pbA12)
    End Sub

    Private Sub pbA13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbA13.Click
        ShowHidePb(pbA13)
    End Sub

    Private Sub pbA14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbA14.Click
        ShowHidePb(pbA14)
    End Sub

    Private Sub pbA15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbA15.Click
        ShowHidePb(pbA15)
    End Sub

    ''' <summary>
    ''' Handlers for the pbD row, which ThirdString sets as a whole and GetPicBox finds at grid row
    ''' 3.
    ''' </summary>
    Private Sub pbD0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbD0.Click
        ShowHidePb(pbD0)
    End Sub

    Private Sub pbD1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbD1.Click
        ShowHidePb(pbD1)
    End Sub

    Private Sub pbD2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbD2.Click
        ShowHidePb(pbD2)
    End Sub

    Private Sub pbD3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbD3.Click
        ShowHidePb(pbD3)
    End Sub

    Private Sub pbD4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbD4.Click
        ShowHidePb(pbD4)
    End Sub

    Private Sub pbD5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbD5.Click
        ShowHidePb(pbD5)
    End Sub

    Private Sub pbD6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbD6.Click
        ShowHidePb(pbD6)
    End Sub

    Private Sub pbD7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbD7.Click
        ShowHidePb(pbD7)
    End Sub

    Private Sub pbD8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbD8.Click
        ShowHidePb(pbD8)
    End Sub

    Private Sub pbD9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbD9.Click
        ShowHidePb(pbD9)
    End Sub

    Private Sub pbD10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbD10.Click
        ShowHidePb(pbD10)
    End Sub

    Private Sub pbD11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbD11.Click
        ShowHidePb(pbD11)
    End Sub

    Private Sub pbD12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbD12.Click
        ShowHidePb(pbD12)
    End Sub

    Private Sub pbD13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbD13.Click
        ShowHidePb(pbD13)
    End Sub

    Private Sub pbD14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbD14.Click
        ShowHidePb(pbD14)
    End Sub

    Private Sub pbD15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbD15.Click
        ShowHidePb(pbD15)
    End Sub

    ''' <summary>
    ''' Handlers for the pbG row, which FourthString sets as a whole and GetPicBox finds at grid row
    ''' 2.
    ''' </summary>
    Private Sub pbG0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbG0.Click
        ShowHidePb(pbG0)
    End Sub

    Private Sub pbG1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbG1.Click
        ShowHidePb(pbG1)
    End Sub

    Private Sub pbG2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbG2.Click
        ShowHidePb(pbG2)
    End Sub

    Private Sub pbG3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbG3.Click
        ShowHidePb(pbG3)
    End Sub

    Private Sub pbG4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbG4.Click
        ShowHidePb(pbG4)
    End Sub

    Private Sub pbG5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbG5.Click
        ShowHidePb(pbG5)
    End Sub

    Private Sub pbG6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbG6.Click
        ShowHidePb(pbG6)
    End Sub

    Private Sub pbG7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbG7.Click
        ShowHidePb(pbG7)
    End Sub

    Private Sub pbG8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbG8.Click
        ShowHidePb(pbG8)
    End Sub

    Private Sub pbG9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbG9.Click
        ShowHidePb(pbG9)
    End Sub

    Private Sub pbG10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbG10.Click
        ShowHidePb(pbG10)
    End Sub

    Private Sub pbG11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbG11.Click
        ShowHidePb(pbG11)
    End Sub

    Private Sub pbG12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbG12.Click
        ShowHidePb(pbG12)
    End Sub

    Private Sub pbG13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbG13.Click
        ShowHidePb(pbG13)
    End Sub

    Private Sub pbG14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbG14.Click
        ShowHidePb(pbG14)
    End Sub

    Private Sub pbG15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbG15.Click
        ShowHidePb(pbG15)
    End Sub

    ''' <summary>
    ''' Handlers for the pbB row, which FifthString sets as a whole, GetPicBox finds at grid row 1
    ''' and BStr reads back.
    ''' </summary>
    Private Sub pbB0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbB0.Click
        ShowHidePb(pbB0)
    End Sub

    Private Sub pbB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbB1.Click
        ShowHidePb(pbB1)
    End Sub

    Private Sub pbB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbB2.Click
        ShowHidePb(pbB2)
    End Sub

    Private Sub pbB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbB3.Click
        ShowHidePb(pbB3)
    End Sub

    Private Sub pbB4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbB4.Click
        ShowHidePb(pbB4)
    End Sub

    Private Sub pbB5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbB5.Click
        ShowHidePb(pbB5)
    End Sub

    Private Sub pbB6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbB6.Click
        ShowHidePb(pbB6)
    End Sub

    Private Sub pbB7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbB7.Click
        ShowHidePb(pbB7)
    End Sub

    Private Sub pbB8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbB8.Click
        ShowHidePb(pbB8)
    End Sub

    Private Sub pbB9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbB9.Click
        ShowHidePb(pbB9)
    End Sub

    Private Sub pbB10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbB10.Click
        ShowHidePb(pbB10)
    End Sub

    Private Sub pbB11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbB11.Click
        ShowHidePb(pbB11)
    End Sub

    Private Sub pbB12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbB12.Click
        ShowHidePb(pbB12)
    End Sub

    Private Sub pbB13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbB13.Click
        ShowHidePb(pbB13)
    End Sub

    Private Sub pbB14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbB14.Click
        ShowHidePb(pbB14)
    End Sub

    Private Sub pbB15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbB15.Click
        ShowHidePb(pbB15)
    End Sub

    ''' <summary>
    ''' Handlers for the pbHE row, which SixthString sets as a whole, GetPicBox finds at grid row 0
    ''' and HEStr reads back.
    ''' </summary>
    Private Sub pbHE0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHE0.Click
        ShowHidePb(pbHE0)
    End Sub

    Private Sub pbHE1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHE1.Click
        ShowHidePb(pbHE1)
    End Sub

    Private Sub pbHE2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHE2.Click
        ShowHidePb(pbHE2)
    End Sub

    Private Sub pbHE3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHE3.Click
        ShowHidePb(pbHE3)
    End Sub

    Private Sub pbHE4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHE4.Click
        ShowHidePb(pbHE4)
    End Sub

    Private Sub pbHE5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHE5.Click
        ShowHidePb(pbHE5)
    End Sub

    Private Sub pbHE6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHE6.Click
        ShowHidePb(pbHE6)
    End Sub

    Private Sub pbHE7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHE7.Click
        ShowHidePb(pbHE7)
    End Sub

    Private Sub pbHE8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHE8.Click
        ShowHidePb(pbHE8)
    End Sub

    Private Sub pbHE9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHE9.Click
        ShowHidePb(pbHE9)
    End Sub

    Private Sub pbHE10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHE10.Click
        ShowHidePb(pbHE10)
    End Sub

    Private Sub pbHE11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHE11.Click
        ShowHidePb(pbHE11)
    End Sub

    Private Sub pbHE12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHE12.Click
        ShowHidePb(pbHE12)
    End Sub

    Private Sub pbHE13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHE13.Click
        ShowHidePb(pbHE13)
    End Sub

    Private Sub pbHE14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHE14.Click
        ShowHidePb(pbHE14)
    End Sub

    Private Sub pbHE15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbHE15.Click
        ShowHidePb(pbHE15)
    End Sub

    ''' <summary>
    ''' Turns the pbHE row's visibility into one line of text, fret 0 first. Boolean.ToString yields
    ''' the words True and False, capitalised, with no spaces added.
    ''' </summary>
    Private Function HEStr() As String
        Dim ch0 As String = pbHE0.Visible.ToString
        Dim ch1 As String = pbHE1.Visible.ToString
        Dim ch2 As String = pbHE2.Visible.ToString
        Dim ch3 As String = pbHE3.Visible.ToString
        Dim ch4 As String = pbHE4.Visible.ToString
        Dim ch5 As String = pbHE5.Visible.ToString
        Dim ch6 As String = pbHE6.Visible.ToString
        Dim ch7 As String = pbHE7.Visible.ToString
        Dim ch8 As String = pbHE8.Visible.ToString
        Dim ch9 As String = pbHE9.Visible.ToString
        Dim ch10 As String = pbHE10.Visible.ToString
        Dim ch11 As String = pbHE11.Visible.ToString
        Dim ch12 As String = pbHE12.Visible.ToString
        Dim ch13 As String = pbHE13.Visible.ToString
        Dim ch14 As String = pbHE14.Visible.ToString
        Dim ch15 As String = pbHE15.Visible.ToString

        Dim heText As String = ""
        ' Joins the sixteen words with a comma between each pair and none at either end, giving 15
        ' commas. Right after ResetAll the result is True,False,False and so on, with fifteen
        ' False entries in total.
        heText = heText & ch0 & "," & ch1 & "," & ch2 & "," & ch3 & "," & ch4 & _
        "," & ch5 & "," & ch6 & "," & ch7 & "," & ch8 & "," & ch9 & _
        "," & ch10 & "," & ch11 & "," & ch12 & "," & ch13 & "," & ch14 & _
        "," & ch15 & ""
        Return heText
    End Function

    ''' <summary>
    ''' Builds the same format and fret order as HEStr, but for the pbB row. The text reflects the
    ''' current on-screen state, including any clicks made since the last reset.
    ''' </summary>
    Private Function BStr() As String
        Dim ch0 As String = pbB0.Visible.ToString
        Dim ch1 As String = pbB1.Visible.ToString
        Dim ch2 As String = pbB2.Visible.ToString
        Dim ch3 As String = pbB3.Visible.ToString
        Dim ch4 As String = pbB4.Visible.ToString
        Dim ch5 As String = pbB5.Visible.ToString
        Dim ch6 As String = pbB6.Visible.ToString
        Dim ch7 As String = pbB7.Visible.ToString
        Dim ch8 As String = pbB8.Visible.ToString
        Dim ch9 As String = pbB9.Visible.ToString
        Dim ch10 As String = pbB10.Visible.ToString
        Dim ch11 As String = pbB11.Visible.ToString
        Dim ch12 As String = pbB12.Visible.ToString
        Dim ch13 As String = pbB13.Visible.ToString
        Dim ch14 As String = pbB14.Visible.ToString
        Dim ch15 As String = pbB15.Visible.ToString

        Dim bText As String = ""
        ' For example, if only frets 0 and 5 are visible, the text starts
        ' True,False,False,False,False,True and ends with ten more False values, sixteen entries
        ' in all.
        bText = bText & ch0 & "," & ch1 & "," & ch2 & "," & ch3 & "," & ch4 & _
        "," & ch5 & "," & ch6 & "," & ch7 & "," & ch8 & "," & ch9 & _
        "," & ch10 & "," & ch11 & "," & ch12 & "," & ch13 & "," & ch14 & _
        "," & ch15 & ""
        Return bText
    End Function


End Class
