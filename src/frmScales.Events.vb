Partial Public Class frmScales
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        ResetAll()
        Me.lstChord.SelectedIndex = -1
        Me.lstScale.SelectedIndex = -1
        ' Clearing the chord list's selection raises its SelectedIndexChanged, which re-enables
        ' Reset, so both buttons are disabled only after the lists are cleared.
        Me.btnMoreInfo.Enabled = False
        Me.btnReset.Enabled = False
    End Sub

    Private Sub btnMoreInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoreInfo.Click
        ShowMsg(strScaleRoot, strScaleName, strScaleSteps)
    End Sub

    ''' <summary>
    ''' Marks on each string every fret from 0 to 15 whose note is in the chosen scale, counted
    ''' from the root in lstChord. With either list cleared, as Reset clears them, nothing changes.
    ''' </summary>
    Private Sub lstScale_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstScale.SelectedIndexChanged
        If Me.lstChord.SelectedIndex = -1 Or Me.lstScale.SelectedIndex = -1 Then Exit Sub
        ScaleInfo(Me.lstScale.SelectedIndex)
        strScaleRoot = Me.lstChord.Text
        ' Each string's open note in semitones above A: low E, A, D, G, B, then high E.
        Dim f() As Boolean = ScaleFrets(7)
        Me.FirstString(f(0), f(1), f(2), f(3), f(4), f(5), f(6), f(7), f(8), f(9), f(10), f(11), f(12), f(13), f(14), f(15))
        f = ScaleFrets(0)
        Me.SecondString(f(0), f(1), f(2), f(3), f(4), f(5), f(6), f(7), f(8), f(9), f(10), f(11), f(12), f(13), f(14), f(15))
        f = ScaleFrets(5)
        Me.ThirdString(f(0), f(1), f(2), f(3), f(4), f(5), f(6), f(7), f(8), f(9), f(10), f(11), f(12), f(13), f(14), f(15))
        f = ScaleFrets(10)
        Me.FourthString(f(0), f(1), f(2), f(3), f(4), f(5), f(6), f(7), f(8), f(9), f(10), f(11), f(12), f(13), f(14), f(15))
        f = ScaleFrets(2)
        Me.FifthString(f(0), f(1), f(2), f(3), f(4), f(5), f(6), f(7), f(8), f(9), f(10), f(11), f(12), f(13), f(14), f(15))
        f = ScaleFrets(7)
        Me.SixthString(f(0), f(1), f(2), f(3), f(4), f(5), f(6), f(7), f(8), f(9), f(10), f(11), f(12), f(13), f(14), f(15))
        Me.btnMoreInfo.Enabled = True
    End Sub

    ''' <summary>
    ''' For a string whose open note lies intOpen semitones above A, flags the frets 0 to 15 whose
    ''' note is in strScaleSteps. The root is lstChord's index, A = 0, a semitone a step.
    ''' </summary>
    Private Function ScaleFrets(ByVal intOpen As Integer) As Boolean()
        Dim blnFrets(15) As Boolean
        For Each strStep As String In strScaleSteps.Split(","c)
            Dim intNote As Integer = (Me.lstChord.SelectedIndex + StepSemitones(strStep)) Mod 12
            For intFret As Integer = 0 To 15
                If (intOpen + intFret) Mod 12 = intNote Then blnFrets(intFret) = True
            Next
        Next
        Return blnFrets
    End Function

    ''' <summary>
    ''' A degree from 1 to 7 with b or # before it, as semitones above the root: "b3" is 3, "#4" is 6.
    ''' </summary>
    Private Function StepSemitones(ByVal strStep As String) As Integer
        Dim intNatural() As Integer = {0, 2, 4, 5, 7, 9, 11}
        Dim intSemitones As Integer = intNatural(CInt(strStep.TrimStart("b"c, "#"c)) - 1)
        For Each chrSign As Char In strStep
            If chrSign = "b"c Then intSemitones -= 1
            If chrSign = "#"c Then intSemitones += 1
        Next
        Return intSemitones
    End Function

    Private Sub lstChord_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstChord.SelectedIndexChanged
        Me.btnMoreInfo.Enabled = False
        Me.btnReset.Enabled = True
    End Sub

    Private Sub tCloseTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tCloseTime.Tick
        ' From full opacity, this takes about ten ticks to reach zero.
        Me.Opacity -= 0.1
        If Me.Opacity = 0 Then
            ' Set before calling Close so the Closing handler lets this close through rather than
            ' restarting the fade.
            mblnOKtoClose = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' The first close request is cancelled and starts the fade timer instead. The form only really
    ''' closes once the timer has set the flag.
    ''' </summary>
    Private Sub frmScales_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If mblnOKtoClose = False Then
            e.Cancel = True
            Me.tCloseTime.Enabled = True
        End If
    End Sub
End Class
