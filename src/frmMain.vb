''' <summary>
''' Main window and program entry point: each music tool opens from a menu item as a modal dialog,
''' and the matching label and picture box forward their clicks to that menu item, so every tool has
''' a single open path. While a tool is open, the first status bar panel shows its name raised, and
''' a timer keeps the clock panel and its date tooltip current. On load the form shows an expiry
''' notice. Any close request is first cancelled, and a second timer fades the window out before
''' closing it for real.
''' </summary>
Public Class frmMain

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Read by frmMain_Closing and set true only by tCloseTime_Tick once opacity reaches 0, so the
    ''' first close request is always cancelled and turned into a fade.
    ''' </summary>
    Private mblnOKtoClose As Boolean = False

#Region " Call the Main Form "

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread; Application.Run pumps
    ''' messages until this form finally closes.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New frmMain)
    End Sub

#End Region

#Region " Menu Items and Other Control Clicks "

    Private Sub mnuChords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuChords.Click
        ' ShowDialog blocks until the tool closes, so the raised panel marks the open tool for as
        ' long as it is open and is cleared only afterwards.
        statOpenPanel0.Text = "Chords"
        statOpenPanel0.BorderStyle = StatusBarPanelBorderStyle.Raised
        Dim frmChords As New frmChords
        frmChords.ShowDialog()
        ' A modal form is hidden, not disposed, when it closes, so it is disposed here.
        frmChords.Dispose()
        statOpenPanel0.Text = ""
        statOpenPanel0.BorderStyle = StatusBarPanelBorderStyle.None
    End Sub

    Private Sub lblChords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblChords.Click

        ' PerformClick runs mnuChords_Click, keeping the status bar and dialog handling in one
        ' place for all three controls.
        mnuChords.PerformClick()

    End Sub

    Private Sub pbChords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbChords.Click

        mnuChords.PerformClick()

    End Sub

    Private Sub mnuCrdProg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCrdProg.Click
        statOpenPanel0.Text = "Progressions"
        statOpenPanel0.BorderStyle = StatusBarPanelBorderStyle.Raised
        Dim frmProgressions As New frmProgressions
        frmProgressions.ShowDialog()
        frmProgressions.Dispose()
        statOpenPanel0.Text = ""
        statOpenPanel0.BorderStyle = StatusBarPanelBorderStyle.None
    End Sub

    Private Sub lblCrdProg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCrdProg.Click

        mnuCrdProg.PerformClick()

    End Sub

    Private Sub pbCrdProg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbCrdProg.Click

        mnuCrdProg.PerformClick()

    End Sub

    Private Sub mnuScales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuScales.Click
        statOpenPanel0.Text = "Scales"
        statOpenPanel0.BorderStyle = StatusBarPanelBorderStyle.Raised
        Dim frmScales As New frmScales
        frmScales.ShowDialog()
        frmScales.Dispose()
        statOpenPanel0.Text = ""
        statOpenPanel0.BorderStyle = StatusBarPanelBorderStyle.None
    End Sub

    Private Sub lblScales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblScales.Click

        mnuScales.PerformClick()

    End Sub

    Private Sub pbScales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbScales.Click

        mnuScales.PerformClick()

    End Sub

    Private Sub mnuTuner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTuner.Click
        statOpenPanel0.Text = "Tuner"
        statOpenPanel0.BorderStyle = StatusBarPanelBorderStyle.Raised
        Dim frmTuner As New frmTuner
        frmTuner.ShowDialog()
        frmTuner.Dispose()
        statOpenPanel0.Text = ""
        statOpenPanel0.BorderStyle = StatusBarPanelBorderStyle.None
    End Sub

    Private Sub lblTuner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblTuner.Click

        mnuTuner.PerformClick()

    End Sub

    Private Sub pbTuner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbTuner.Click

        mnuTuner.PerformClick()

    End Sub

    Private Sub mnuMetronome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMetronome.Click
        statOpenPanel0.Text = "Metronome"
        statOpenPanel0.BorderStyle = StatusBarPanelBorderStyle.Raised
        Dim frmMetronome As New frmMetronome
        frmMetronome.ShowDialog()
        frmMetronome.Dispose()
        statOpenPanel0.Text = ""
        statOpenPanel0.BorderStyle = StatusBarPanelBorderStyle.None
    End Sub

    Private Sub lblMetronome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMetronome.Click

        mnuMetronome.PerformClick()

    End Sub

    Private Sub pbMetronome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbMetronome.Click

        mnuMetronome.PerformClick()

    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        ' Close raises frmMain_Closing, so exiting from the menu fades out rather than closing at
        ' once.
        Me.Close()
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Dim frmAboutTemp As New frmAbout
        frmAboutTemp.ShowDialog()
        frmAboutTemp.Dispose()
    End Sub

    Private Sub cmnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuExit.Click
        Me.Close()
    End Sub

#End Region

#Region " Datetime Timer "

    ''' <summary>
    ''' Updates the clock panel on each tick of tDateTime; its interval sets how often the seconds
    ''' change.
    ''' </summary>
    Private Sub tDateTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tDateTime.Tick

        Dim strTip, strMonth As String
        Dim strTheDay = System.DateTime.Now.DayOfWeek.ToString
        Dim strDateDay = System.DateTime.Now.Day.ToString
        Dim intDateMo = System.DateTime.Now.Month

        ' DateTime.Month is always 1 to 12, so strMonth is always set; for example 3 gives
        ' "March".
        Select Case intDateMo
            Case 1
                strMonth = "January"
            Case 2
                strMonth = "February"
            Case 3
                strMonth = "March"
            Case 4
                strMonth = "April"
            Case 5
                strMonth = "May"
            Case 6
                strMonth = "June"
            Case 7
                strMonth = "July"
            Case 8
                strMonth = "August"
            Case 9
                strMonth = "September"
            Case 10
                strMonth = "October"
            Case 11
                strMonth = "November"
            Case 12
                strMonth = "December"
        End Select

        Dim strDateYr = System.DateTime.Now.Year.ToString
        Dim strDateTime = System.DateTime.Now.ToLongTimeString

        ' Builds the weekday name, month name, day number, a comma, the year, two spaces and then
        ' the long time string.
        strTip = strTheDay & " " & strMonth & " " & strDateDay & ", " & strDateYr & "  " & strDateTime

        ' The panel shows only the time; the full date is visible in the tooltip on hover.
        statClockPanel.Text = System.DateTime.Now.ToLongTimeString
        statClockPanel.ToolTipText = strTip

    End Sub

#End Region

#Region " Form Closing "

    ''' <summary>
    ''' While the flag is false, cancelling keeps the form open and the fade timer takes over; the
    ''' later Close from the timer passes because the flag is then true.
    ''' </summary>
    Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If mblnOKtoClose = False Then
            e.Cancel = True
            tCloseTime.Enabled = True
        End If

    End Sub

    Private Sub tCloseTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tCloseTime.Tick

        ' Each tick lowers opacity by 0.1, so starting from full opacity the fade takes about ten
        ' ticks of tCloseTime.
        Me.Opacity = Me.Opacity - 0.1
        If Me.Opacity = 0 Then
            mblnOKtoClose = True
            Me.Close()
        End If

    End Sub

#End Region

#Region " Check Expire Date "

    ''' <summary>
    ''' Formats today's date as full month name, day with no leading zero, a comma and the year. It
    ''' then compares the result as text with the fixed expiry string, so both must use exactly that
    ''' format.
    ''' </summary>
    Public Sub CheckExpDate()

        Dim strExpireDate As String

        Dim strMonth As String
        Dim strTheDay = System.DateTime.Now.DayOfWeek.ToString
        Dim strDateDay = System.DateTime.Now.Day.ToString
        Dim intDateMo = System.DateTime.Now.Month

        Select Case intDateMo
            Case 1
                strMonth = "January"
            Case 2
                strMonth = "February"
            Case 3
                strMonth = "March"
            Case 4
                strMonth = "April"
            Case 5
                strMonth = "May"
            Case 6
                strMonth = "June"
            Case 7
                strMonth = "July"
            Case 8
                strMonth = "August"
            Case 9
                strMonth = "September"
            Case 10
                strMonth = "October"
            Case 11
                strMonth = "November"
            Case 12
                strMonth = "December"
        End Select

        Dim strDateYr = System.DateTime.Now.Year.ToString

        Dim strDate = strMonth & " " & strDateDay & ", " & strDateYr

        strExpireDate = "February 28, 2007"

        ' On a match the form is closed from inside Load. That request also goes through
        ' frmMain_Closing, so the window still fades out.
        If strDate = strExpireDate Then
            MessageBox.Show("Your Time limit has Expired on this Evaluation! You must now uninstall the application!", "Evaluation Expired!")
            Me.Close()
        Else
            MessageBox.Show("This Evaluation Ends " & strExpireDate & ". Thank You for Trying the Evaluation of Guitar Instructor Version 1 Beta Evaluation. " & _
            "We hope you enjoy it and if you wish to purchase then please email sales@guitarlessons.example" & _
            " for more information.", "Evaluation Expiration Notice!")
        End If

    End Sub

#End Region

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs before the form is first shown, so the notice box appears before the main
        ' window does.
        CheckExpDate()
    End Sub

    Private Sub mnuMkScale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMkScale.Click
        Dim frmMake As New mkScale
        ' Show is modeless, so this returns at once, leaves the main form usable, and does not
        ' touch the status bar panel.
        frmMake.Show()
    End Sub

End Class
