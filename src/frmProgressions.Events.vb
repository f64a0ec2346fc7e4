' Handles the form's events. Choosing an entry in lstRoot sets the shared strScale and intRoot
' fields, and once both lstRoot and lstScale have a selection, a change in either list calls
' SetInfo; the button and the menu item call SetInfo directly. GetInfo copies the shared string
' fields into the display labels. Closing is deferred: while mblnOKtoClose is false, the close is
' cancelled and tCloseTime fades the form before closing it again.
Partial Public Class frmProgressions
    Inherits System.Windows.Forms.Form

    Private Sub lstRoot_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstRoot.SelectedIndexChanged
        ' Indexes map one-to-one onto intRoot, rising by semitone from A as 0, so picking C gives
        ' 3. Any other index, including -1 when the selection clears, leaves both fields
        ' unchanged.
        Select Case lstRoot.SelectedIndex
            Case 0 : strScale = "A" : intRoot = 0
            Case 1 : strScale = "A# - Bb" : intRoot = 1
            Case 2 : strScale = "B" : intRoot = 2
            Case 3 : strScale = "C" : intRoot = 3
            Case 4 : strScale = "C# - Db" : intRoot = 4
            Case 5 : strScale = "D" : intRoot = 5
            Case 6 : strScale = "D# - Eb" : intRoot = 6
            Case 7 : strScale = "E" : intRoot = 7
            Case 8 : strScale = "F" : intRoot = 8
            Case 9 : strScale = "F# - Gb" : intRoot = 9
            Case 10 : strScale = "G" : intRoot = 10
            Case 11 : strScale = "G# - Ab" : intRoot = 11
        End Select
        lstScale.Enabled = True
        ' SetInfo runs only if a scale is already chosen, so picking a root first just enables
        ' lstScale.
        If lstScale.SelectedIndex > -1 Then SetInfo()
    End Sub

    Private Sub lstScale_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstScale.SelectedIndexChanged
        If lstRoot.SelectedIndex > -1 Then SetInfo()
    End Sub

    Private Sub btnShowProg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowProg.Click
        SetInfo()
    End Sub

    Private Sub GetInfo()
        lblTxtScale.Text = strScale
        lblTxtName.Text = strName
        lblTxtNotes.Text = strNotes
        lblTxtInfo.Text = strInfo
    End Sub

#Region "Menu"
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub mnuShowProg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShowProg.Click
        ' The Show Progression button is hidden, so the menu item runs SetInfo itself.
        SetInfo()
    End Sub
    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Me.Close()
    End Sub
    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Dim frmAboutTemp As New frmAbout
        frmAboutTemp.ShowDialog()
        ' The dialog is disposed explicitly, because closing a form shown with ShowDialog does not
        ' dispose it.
        frmAboutTemp.Dispose()
    End Sub
#End Region

    Private Sub frmProgressions_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Every close passes through here. The first is cancelled and starts the fade; the timer's
        ' later Close is let through once the flag is set.
        If mblnOKtoClose = False Then
            e.Cancel = True
            tCloseTime.Enabled = True
        End If
    End Sub

    Private Sub tCloseTime_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tCloseTime.Tick
        ' Opacity drops by 0.1 on each tick until it reaches zero.
        Me.Opacity = Me.Opacity - 0.1
        If Me.Opacity = 0 Then
            mblnOKtoClose = True
            Me.Close()
        End If
    End Sub

End Class
