''' <summary>
''' Covers the progressions window, the scale builder opened from the main menu, and the fade on
''' closing every window. The builder test clicks the fretboard picture at set points, then checks
''' the text built row by row and the clipboard copy. The closing test requires each window to stay
''' undisposed right after its close command, then to drop below full opacity, then to be disposed.
''' </summary>
Public Class ToolTests

    <Fact>
    Sub ProgressionFillsFromRootAndScaleAndAgainFromButtonAndMenu()
        Dim progressions As New frmProgressions
        progressions.Show()
        ' The scale list stays disabled until a root is picked.
        Assert.False(progressions.lstScale.Enabled)
        progressions.lstRoot.SelectedIndex = 3
        Assert.True(progressions.lstScale.Enabled)
        progressions.lstScale.SelectedIndex = 1
        Dim shown As Func(Of String) = Function() String.Join("|",
            {progressions.lblIlbl, progressions.lblIIlbl, progressions.lblIIIlbl, progressions.lblIVlbl, progressions.lblVlbl, progressions.lblVIlbl, progressions.lblVIIlbl,
             progressions.lblI, progressions.lblII, progressions.lblIII, progressions.lblIV, progressions.lblV, progressions.lblVI, progressions.lblVII,
             progressions.lblScale, progressions.lblTxtScale, progressions.lblTxtName, progressions.lblTxtNotes, progressions.lblTxtInfo}.Select(Function(label) label.Text))
        ' Root 3 with scale 1 gives the C major scale harmonized in seventh chords, so degree vii
        ' is the half-diminished Bm7b5.
        Dim expected = "I|ii|iii|IV|V|vi|vii|Cmaj7|Dm7|Em7|Fmaj7|G7|Am7|Bm7b5|C|C|Major 7-th I-ii-iii-IV-V-vi-vii|C-D-E-F-G-A-B|Major scale harmonized with seventh chords"
        Assert.Equal(expected, shown())
        For Each show As Action In {Sub() ClickOn(progressions.btnShowProg), Sub() progressions.mnuShowProg.PerformClick()}
            ' Blanking two labels shows that the button and the menu item each refill them.
            progressions.lblI.Text = ""
            progressions.lblTxtName.Text = ""
            show()
            Assert.Equal(expected, shown())
        Next
        ' With no root picked, the menu item must leave the shown progression unchanged.
        progressions.lstRoot.SelectedIndex = -1
        progressions.mnuShowProg.PerformClick()
        Assert.Equal(expected, shown())
        progressions.Dispose()
    End Sub

    <Fact>
    Sub MakeScaleTurnsClickedFretsOnAndOffAndWritesThemOut()
        Dim notice As String = Nothing
        Dim main = ShowMain(notice)
        main.mnuMkScale.PerformClick()
        Dim board = Application.OpenForms.OfType(Of mkScale).Single
        ' The cursor is moved onto the point before Click is raised, because the event itself
        ' carries no position.
        Dim clickAt = Sub(x As Integer, y As Integer)
                          Cursor.Position = board.PictureBox1.PointToScreen(New Point(x, y))
                          ClickOn(board.PictureBox1)
                      End Sub
        ' Going by the expected text, these clicks turn on fret 5 of the LE row, fret 3 of the G
        ' row and fret 15 of the HE row. The same point clicked twice turns its marker on and then
        ' off again.
        clickAt(150, 45)
        clickAt(238, 100)
        clickAt(652, 10)
        clickAt(60, 30)
        clickAt(60, 30)
        ' Clicking the A row's open marker hides it, so SecondString has no fret marked.
        ClickOn(board.pbA0)
        board.btnBuildScale.PerformClick()
        Dim frets = Function(marked As Integer()) String.Join(",", Enumerable.Range(0, 16).Select(Function(fret) marked.Contains(fret).ToString))
        ' Line names follow OutputStr: FirstString is the LE row and SixthString is the HE row,
        ' each with 16 True/False flags.
        Dim expected = "FirstString(" & frets({0, 5}) & ")" & vbCrLf & "SecondString(" & frets({}) & ")" & vbCrLf &
            "ThirdString(" & frets({0}) & ")" & vbCrLf & "FourthString(" & frets({0, 3}) & ")" & vbCrLf &
            "FifthString(" & frets({0}) & ")" & vbCrLf & "SixthString(" & frets({0, 15}) & ")" & vbCrLf
        Assert.Equal(expected, board.txtScale.Text)
        Clipboard.Clear()
        board.btnSelectAndCopy.PerformClick()
        Assert.Equal(expected, Clipboard.GetText)
        ' Reset empties the text and leaves only the board picture, pb0 and each row's open marker
        ' visible.
        board.btnReset.PerformClick()
        Assert.Equal("", board.txtScale.Text)
        Assert.Equal({"PictureBox1", "pb0", "pbA0", "pbB0", "pbD0", "pbG0", "pbHE0", "pbLE0"},
                     board.Controls.OfType(Of PictureBox).Where(Function(marker) marker.Visible).Select(Function(marker) marker.Name).OrderBy(Function(name) name, StringComparer.Ordinal))
        board.Dispose()
        main.Dispose()
    End Sub

    ''' <summary>
    ''' Every close of a tool window, and Exit in the main window's menu and context menu, first
    ''' starts the fade and closes the window only when it ends.
    ''' </summary>
    <Fact>
    Sub ClosingFadesEveryWindowOutFirst()
        Dim notice As String = Nothing
        Dim chords As New frmChords, progressions As New frmProgressions, progressions2 As New frmProgressions, scales As New frmScales
        Dim tuner As New frmTuner, tuner2 As New frmTuner, metronome As New frmMetronome
        ' A second main window and second copies of two tools let each close command be checked on
        ' its own fresh window.
        Dim main = ShowMain(notice), main2 = ShowMain(notice)
        Dim closes As New List(Of Tuple(Of Form, Action)) From {
            Tuple.Create(Of Form, Action)(chords, Sub() chords.btnClose.PerformClick()),
            Tuple.Create(Of Form, Action)(progressions, Sub() progressions.btnClose.PerformClick()),
            Tuple.Create(Of Form, Action)(progressions2, Sub() progressions2.mnuClose.PerformClick()),
            Tuple.Create(Of Form, Action)(scales, Sub() scales.btnClose.PerformClick()),
            Tuple.Create(Of Form, Action)(tuner, Sub() tuner.btnClose.PerformClick()),
            Tuple.Create(Of Form, Action)(tuner2, Sub() tuner2.mnuClose.PerformClick()),
            Tuple.Create(Of Form, Action)(metronome, Sub() metronome.btnClose.PerformClick()),
            Tuple.Create(Of Form, Action)(main, Sub() main.mnuExit.PerformClick()),
            Tuple.Create(Of Form, Action)(main2, Sub() main2.cmnuExit.PerformClick())}
        For Each pair In closes
            Dim window = pair.Item1
            window.Show()
            pair.Item2.Invoke()
            ' DoEvents lets any immediate close run, so a window disposed here skipped its fade.
            ' The pumps then wait for the opacity to drop and for the end of the fade to dispose
            ' the window.
            Application.DoEvents()
            Assert.False(window.IsDisposed, window.Name & " closed before its fade")
            Pump(Function() window.Opacity < 1, 2000)
            Pump(Function() window.IsDisposed, 3000)
        Next
    End Sub

End Class
