''' <summary>
''' Exercises the scales window: choosing a root and a scale, resetting, and the More Info message
''' box. Marked finds each fret marker by name (row prefix plus fret number) and reports which of
''' frets 0 to 15 show, so every board assertion is a list of marked frets for one string.
''' </summary>
Public Class ScalesTests

    Private Shared Function ShowScales() As frmScales
        Dim scales As New frmScales
        scales.Show()
        Return scales
    End Function

    ''' <summary>
    ''' The frets 0 to 15 marked on one string's row of markers: pbLE, pbA, pbD, pbG, pbB or pbHE.
    ''' </summary>
    Private Shared Function Marked(ByVal scales As frmScales, ByVal row As String) As Integer()
        ' Single fails if a marker name is missing or found twice.
        Return Enumerable.Range(0, 16).Where(Function(fret) scales.Controls.Find(row & fret, True).Single.Visible).ToArray
    End Function

    <Fact>
    Sub RootAndScaleMarkTheirNotesOnEveryStringAndMoreInfoTellsThem()
        Dim scales = ShowScales()
        ' Root index 3 is C and scale index 7 is Pentatonic Minor, as the message below confirms.
        ' On the A row, fret 3 is C, fret 6 is Eb and fret 15 is C again.
        scales.lstChord.SelectedIndex = 3
        scales.lstScale.SelectedIndex = 7
        Assert.Equal({1, 3, 6, 8, 11, 13, 15}, Marked(scales, "pbLE"))
        Assert.Equal({1, 3, 6, 8, 10, 13, 15}, Marked(scales, "pbA"))
        Assert.Equal({1, 3, 5, 8, 10, 13, 15}, Marked(scales, "pbD"))
        Assert.Equal({0, 3, 5, 8, 10, 12, 15}, Marked(scales, "pbG"))
        ' The B row has no fret 0 because B is not in this scale.
        Assert.Equal({1, 4, 6, 8, 11, 13}, Marked(scales, "pbB"))
        Assert.Equal({1, 3, 6, 8, 11, 13, 15}, Marked(scales, "pbHE"))
        Dim message As String = Nothing
        WithModal(Sub() scales.btnMoreInfo.PerformClick(), Sub(box)
                                                               message = MessageText(box)
                                                               box.Close()
                                                           End Sub)
        Assert.Contains("Scale Root Note: C" & vbCrLf & "Scale Name: Pentatonic Minor" & vbCrLf & "Scale Steps: 1,b3,4,5,b7", message)
        scales.Dispose()
    End Sub

    <Fact>
    Sub ResetLeavesOnlyTheOpenStringsAndClearsTheLists()
        Dim scales = ShowScales()
        scales.lstChord.SelectedIndex = 0
        scales.lstScale.SelectedIndex = 0
        ' Reset shows only fret 0 on every string and turns both More Info and Reset off.
        scales.btnReset.PerformClick()
        For Each row In {"pbLE", "pbA", "pbD", "pbG", "pbB", "pbHE"}
            Assert.Equal({0}, Marked(scales, row))
        Next
        Assert.Equal(-1, scales.lstChord.SelectedIndex)
        Assert.Equal(-1, scales.lstScale.SelectedIndex)
        Assert.False(scales.btnMoreInfo.Enabled)
        Assert.False(scales.btnReset.Enabled)
        scales.Dispose()
    End Sub

    ''' <summary>
    ''' The A string from root A: a flat or sharp moves a degree a semitone, and the twelve-note
    ''' Chromatic scale marks every fret.
    ''' </summary>
    <Fact>
    Sub DegreesWithFlatsAndSharpsLandOnTheirSemitones()
        Dim scales = ShowScales()
        ' Root 0 puts the root on the open A string, so each marked fret on that row equals its
        ' semitone distance above the root, plus 12 for frets 12 to 15.
        scales.lstChord.SelectedIndex = 0
        For Each pair In {Tuple.Create(21, {0, 1, 3, 5, 6, 8, 10, 12, 13, 15}),
                          Tuple.Create(26, {0, 3, 4, 6, 8, 11, 12, 15}),
                          Tuple.Create(28, {0, 2, 4, 6, 8, 10, 12, 14}),
                          Tuple.Create(4, Enumerable.Range(0, 16).ToArray)}
            scales.lstScale.SelectedIndex = pair.Item1
            Assert.Equal(pair.Item2, Marked(scales, "pbA"))
        Next
        scales.Dispose()
    End Sub

End Class
