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
                ShowCrd(-1, 4, 2, 2, 2, 0)

            Case 1 'Cmaj_pos1_1
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
                ShowCrd(0, 7, 7, 6, 5, 5)

            Case 2 'Cmaj_Pos1_2
                myCrdtype = "Major Chord"
                myCrdSym = "M, Maj"
                myCrdSteps = "1-3-5"
                myRecScales = "Major, Lydian, Pentatonic Major"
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
    ''' Clearing the type makes the user pick a type again for the new root.
    ''' </summary>
    Private Sub lstRoot_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRoot.SelectedIndexChanged
        lstType.Enabled = True
        ' Setting the index to -1 raises lstType's SelectedIndexChanged when a type was selected.
        lstType.SelectedIndex = -1
    End Sub


    Private Sub lstType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstType.SelectedIndexChanged
        ' Runs before More Info is enabled so the fields it passes are filled for this selection.
        PickRegChord()
        btnMoreInfo.Enabled = True
    End Sub

    ''' <summary>
    ''' Every close path, including btnClose and the title bar, ends up here. The first request is
    ''' cancelled and starts the fade. The timer's own Close call comes back through here with the
    ''' flag set and is allowed.
    ''' </summary>
    Private Sub frmChords_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If mblnOKtoClose = False Then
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
        Me.Opacity = Me.Opacity - 0.1
        ' Repeated subtraction of 0.1 leaves a tiny remainder, for example 1.0 minus ten steps
        ' gives about 2E-16, not 0. The exact zero is reached on the next tick, when the Opacity
        ' setter clamps the negative result to 0, so the fade takes eleven ticks.
        If Me.Opacity = 0 Then
            ' This must be set before Close, or the Closing handler would cancel the close again.
            mblnOKtoClose = True
            Me.Close()
        End If
    End Sub


    ''' <summary>
    ''' This shows whatever PickSpecChord or PickRegChord last stored.
    ''' </summary>
    Private Sub btnMoreInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoreInfo.Click
        myChords.MoreInfo(myCrdName, myCrdtype, myCrdSym, myCrdSteps, myRecScales)
    End Sub


    Private Sub btnReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReset.Click
        RefreshMe()
    End Sub


    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub


    ''' <summary>
    ''' The two radio buttons are kept exclusive by hand here. The handler does not test Checked, so
    ''' it also runs when the button is unchecked.
    ''' </summary>
    Private Sub rbSpecChord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSpecChords.CheckedChanged
        rbRegChords.Checked = False
        lstRoot.Enabled = False
        lstType.Enabled = False
        lstSpecChords.Enabled = True
        ' Clearing these selections can raise the list handlers, which enable btnMoreInfo. The
        ' disable below has to come after them to win.
        lstRoot.SelectedIndex = -1
        lstType.SelectedIndex = -1
        ' This must follow the selection resets above, or a list handler would leave the button
        ' enabled with nothing chosen.
        btnMoreInfo.Enabled = False
        ' This goes through the same reset as the Reset button.
        btnReset.PerformClick()


    End Sub

    Private Sub rbRegChord_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbRegChords.CheckedChanged
        rbSpecChords.Checked = False
        lstRoot.Enabled = True
        lstType.Enabled = False
        lstSpecChords.Enabled = False
        ' Setting this to -1 raises lstSpecChords' handler. That handler calls PickSpecChord,
        ' which matches no case, and then enables More Info.
        lstSpecChords.SelectedIndex = -1
        ' This must come after the line above so More Info ends up disabled.
        btnMoreInfo.Enabled = False
        btnReset.PerformClick()
    End Sub

    ''' <summary>
    ''' Clicking forces the checked state, which drives the CheckedChanged handler that swaps the
    ''' enabled lists.
    ''' </summary>
    Private Sub rbRegChord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbRegChords.Click
        rbRegChords.Checked = True
    End Sub

    ''' <summary>
    ''' This mirrors rbRegChord_Click for the list of set chords.
    ''' </summary>
    Private Sub rbSpecChord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSpecChords.Click
        rbSpecChords.Checked = True
    End Sub


    ''' <summary>
    ''' PickSpecChord runs first so the fields are set before More Info can be used.
    ''' </summary>
    Private Sub lstSpecChords_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstSpecChords.SelectedIndexChanged
        PickSpecChord()
        btnMoreInfo.Enabled = True
    End Sub


End Class
