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
