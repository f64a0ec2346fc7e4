Public Class MainTests

    <Fact>
    Sub StartShowsTheEvaluationNoticeThenTheClock()
        Dim notice As String = Nothing
        ' ShowMain returns only after the notice has opened and been closed, with its title and
        ' text captured.
        Dim main = ShowMain(notice)
        Assert.Contains("Evaluation Expiration Notice!", notice)
        Assert.Contains("This Evaluation Ends February 28, 2007.", notice)
        Assert.True(main.Visible)
        ' The clock panel starts empty, so the loop waits for its first update. Only the length is
        ' compared, because the time can change between that update and this check.
        Pump(Function() main.statClockPanel.Text <> "", 3000)
        Assert.Equal(Date.Now.ToLongTimeString.Length, main.statClockPanel.Text.Length)
        main.Dispose()
    End Sub

    <Fact>
    Sub EachToolOpensFromItsMenuItemLabelAndPictureNamedInTheStatusBar()
        Dim notice As String = Nothing
        Dim main = ShowMain(notice)
        ' Each entry holds the status panel text, the window type, then the menu item, label and
        ' picture that must each open it.
        Dim tools = New Object()() {
            New Object() {"Chords", GetType(frmChords), main.mnuChords, main.lblChords, main.pbChords},
            New Object() {"Progressions", GetType(frmProgressions), main.mnuCrdProg, main.lblCrdProg, main.pbCrdProg},
            New Object() {"Scales", GetType(frmScales), main.mnuScales, main.lblScales, main.pbScales},
            New Object() {"Tuner", GetType(frmTuner), main.mnuTuner, main.lblTuner, main.pbTuner},
            New Object() {"Metronome", GetType(frmMetronome), main.mnuMetronome, main.lblMetronome, main.pbMetronome}}
        For Each tool In tools
            Dim opens As New List(Of Action) From {
                Sub() CType(tool(2), MenuItem).PerformClick(), Sub() ClickOn(CType(tool(3), Control)), Sub() ClickOn(CType(tool(4), Control))}
            For Each open In opens
                Dim seen As String = Nothing
                WithModal(open, Sub(window)
                                    ' The status panel is read while the tool is still open; once
                                    ' the tool closes, the panel must be empty again.
                                    seen = window.GetType.Name & " " & main.statOpenPanel0.Text
                                    window.Close()
                                End Sub)
                Assert.Equal(CType(tool(1), Type).Name & " " & tool(0), seen)
                Assert.Equal("", main.statOpenPanel0.Text)
            Next
        Next
        main.Dispose()
    End Sub

    <Fact>
    Sub AboutOpensModallyFromTheMainWindowTunerAndProgressions()
        Dim notice As String = Nothing
        Dim main = ShowMain(notice)
        Dim tuner As New frmTuner
        tuner.Show()
        Dim progressions As New frmProgressions
        progressions.Show()
        ' Each of the three menus must open the same About window modally.
        For Each item In {main.mnuAbout, tuner.mnuAbout, progressions.mnuAbout}
            Dim seen As String = Nothing
            WithModal(Sub() item.PerformClick(), Sub(window)
                                                     Dim about = CType(window, frmAbout)
                                                     seen = about.Modal & " " & about.lblName.Text & " / " & about.lblVersion.Text
                                                     ' Closing through AcceptButton requires that button
                                                     ' to dismiss the window, and the OpenForms check
                                                     ' below fails if any About window stays open.
                                                     CType(about.AcceptButton, Button).PerformClick()
                                                 End Sub)
            Assert.Equal("True Guitar Instructor v1 / Version 1 Beta Evaluation", seen)
        Next
        Assert.Empty(Application.OpenForms.OfType(Of frmAbout))
        tuner.Dispose()
        progressions.Dispose()
        main.Dispose()
    End Sub

End Class
