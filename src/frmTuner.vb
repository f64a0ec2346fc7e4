''' <summary>
''' Acts as a guitar tuner window: each string's label or menu item passes a matching wave file name
''' to mySound.PlayWavFile. Closing is two-phase: the first close request is cancelled and starts a
''' timer that fades the window out, and the timer closes it for real once a flag is set. On load it
''' collects the names of the assembly's manifest resources into gAStrFile.
''' </summary>
Public Class frmTuner

    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Stays False until the fade finishes, so frmTuner_Closing cancels every close request made
    ''' before then.
    ''' </summary>
    Private mblnOKtoClose As Boolean = False

    Public Declare Function KernelBeep Lib "kernel32" Alias "Beep" _
    (ByVal dwFreq As Long, ByVal dwDuration As Long) As Long

    ''' <summary>
    ''' Each label forwards to its menu item's click, so a label and its menu item play the same
    ''' file through one handler.
    ''' </summary>
    Private Sub lblLowE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLowE.Click
        mnuLowE.PerformClick()
    End Sub

    Private Sub lblA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblA.Click

        mnuA.PerformClick()
    End Sub

    Private Sub lblD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblD.Click

        mnuD.PerformClick()
    End Sub

    Private Sub lblG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblG.Click

        mnuG.PerformClick()
    End Sub

    Private Sub lblB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblB.Click

        mnuB.PerformClick()
    End Sub

    Private Sub lblHighE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHighE.Click

        mnuHighE.PerformClick()
    End Sub

    Public Const SND_ASYNC = &H1
    Public Const SND_MEMORY = &H4

    Private Sub mnuLowE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLowE.Click

        mySound.PlayWavFile("E6String.wav")

    End Sub
    Private Enviro As System.Environment


    Private Sub mnuA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuA.Click

        mySound.PlayWavFile("AString.wav")

    End Sub

    Private Sub mnuD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuD.Click

        mySound.PlayWavFile("DString.wav")

    End Sub

    Private Sub mnuG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuG.Click

        mySound.PlayWavFile("GString.wav")

    End Sub

    Private Sub mnuB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuB.Click

        mySound.PlayWavFile("BString.wav")

    End Sub

    Private Sub mnuHighE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHighE.Click

        mySound.PlayWavFile("E1String.wav")

    End Sub

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Me.Close()   'Close Current form

    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        ' when click on help/about frmAbout will show as dialog
        Dim frmAboutTemp As New frmAbout
        ' ShowDialog blocks until the about box closes, and a modal form is not disposed on close,
        ' so it is disposed here.
        frmAboutTemp.ShowDialog()
        frmAboutTemp.Dispose()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        'Close the current window
        Me.Close()
    End Sub

    Private Sub tCloseTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tCloseTime.Tick
        ' Starting from full opacity, each tick takes away 0.1, so the form fades over about ten
        ' ticks before the real close.
        Me.Opacity = Me.Opacity - 0.1
        If Me.Opacity = 0 Then
            'close it!
            mblnOKtoClose = True
            Me.Close()
        End If
    End Sub

    Private Sub frmTuner_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Menu, button and window-frame closes all end up here, so each one turns into the fade
        ' instead of closing at once.
        If mblnOKtoClose = False Then
            e.Cancel = True
            Me.tCloseTime.Enabled = True
        End If
    End Sub

    Private gAStrFile() As String

    Private Sub frmTuner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sFiles As String
        Dim mySelf As System.Reflection.Assembly
        Dim s As String

        mySelf = Me.GetType.Assembly  'Obtain current Assembly 
        ' For example, resources "a.wav" and "b.wav" give "a.wav;b.wav;", then the trailing
        ' semicolon is cut and the split gives two entries.
        For Each sFiles In mySelf.GetManifestResourceNames() 'Get Resources File Names
            s = s & sFiles & ";"
        Next
        s = s.Substring(0, s.Length - 1)
        gAStrFile = s.Split(Chr(59))
    End Sub
End Class
