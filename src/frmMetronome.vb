Public Class frmMetronome
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private mblnOKtoClose As Boolean = False
    ''' <summary>
    ''' The beat of the 4/4 bar last sounded, 1 to 4, or 0 before the first tick.
    ''' </summary>
    Private mintBeat As Integer = 0

    ''' <summary>
    ''' A minute has 60000 ms and the timer ticks once a beat. A running timer takes the new
    ''' interval at once.
    ''' </summary>
    Private Sub nudTempo_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudTempo.ValueChanged
        tBeat.Interval = CInt(60000 / nudTempo.Value)
    End Sub

    ''' <summary>
    ''' Each start counts the bar from its first beat again.
    ''' </summary>
    Private Sub btnStartStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStartStop.Click
        If tBeat.Enabled Then
            tBeat.Enabled = False
            btnStartStop.Text = "Start"
        Else
            mintBeat = 0
            tBeat.Enabled = True
            btnStartStop.Text = "Stop"
        End If
    End Sub

    Private Sub tBeat_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tBeat.Tick
        mintBeat = mintBeat Mod 4 + 1
        lblBeat.Text = mintBeat.ToString
        mySound.PlayWavFile("Click.wav")
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' At 50 ms per tick and 0.1 per step, the fade from full opacity takes about ten ticks, or
    ''' half a second.
    ''' </summary>
    Private Sub tCloseTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tCloseTime.Tick
        Me.Opacity = Me.Opacity - 0.1
        If Me.Opacity = 0 Then
            mblnOKtoClose = True
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Every close path lands here. The first attempt stops the clicks, is cancelled and starts
    ''' the fade, so the form only closes once the fade has set the flag.
    ''' </summary>
    Private Sub frmMetronome_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If mblnOKtoClose = False Then
            e.Cancel = True
            Me.tBeat.Enabled = False
            Me.tCloseTime.Enabled = True
        End If
    End Sub
End Class
