' Turns the visibility of sixteen note markers per string into text. GStr, DStr, AStr and LEStr
' each read one row of markers and join the rows' Visible values as True or False, separated by
' commas. OutputStr then wraps each row in a labelled line. btnBuildScale_Click writes that text
' into txtScale, and btnSelectAndCopy_Click copies the box to the clipboard, so the build button
' must be clicked first for the copy to match the current markers.
Partial Public Class mkScale
    Inherits System.Windows.Forms.Form

#Region "Build String"

    ''' <summary>
    ''' Returns sixteen comma-separated Boolean.ToString values with no trailing comma; for example,
    ''' if only markers 0 and 2 are shown, the result is True,False,True followed by thirteen ,False
    ''' entries.
    ''' </summary>
    Private Function GStr() As String
        Dim ch0, ch1, ch2, ch3, ch4, ch5, ch6, ch7, ch8, ch9, ch10, ch11, ch12, ch13, ch14, ch15 As String
        ' Control.Visible reports False whenever a parent container is hidden, so a marker only
        ' counts as True while the form and its containers are shown.
        ch0 = pbG0.Visible.ToString
        ch1 = pbG1.Visible.ToString
        ch2 = pbG2.Visible.ToString
        ch3 = pbG3.Visible.ToString
        ch4 = pbG4.Visible.ToString
        ch5 = pbG5.Visible.ToString
        ch6 = pbG6.Visible.ToString
        ch7 = pbG7.Visible.ToString
        ch8 = pbG8.Visible.ToString
        ch9 = pbG9.Visible.ToString
        ch10 = pbG10.Visible.ToString
        ch11 = pbG11.Visible.ToString
        ch12 = pbG12.Visible.ToString
        ch13 = pbG13.Visible.ToString
        ch14 = pbG14.Visible.ToString
        ch15 = pbG15.Visible.ToString
        Dim strOut As String
        ' The position of each ch value is its fret number when the text is read back, so
        ' reordering them shifts every marked note.
        strOut = "" + ch0 + "," + ch1 + "," + ch2 + "," + ch3 + "," + ch4 + "," + ch5 + "," + ch6 + "," + ch7 + "," + ch8 + "," + ch9 + "," + ch10 + "," + ch11 + "," + ch12 + "," + ch13 + "," + ch14 + "," + ch15 + ""
        Return strOut
    End Function

    ''' <summary>
    ''' Same layout as GStr, read from the pbD row; all builders must keep sixteen entries in the
    ''' same order so the output lines match up fret for fret.
    ''' </summary>
    Private Function DStr() As String
        Dim ch0, ch1, ch2, ch3, ch4, ch5, ch6, ch7, ch8, ch9, ch10, ch11, ch12, ch13, ch14, ch15 As String
        ch0 = pbD0.Visible.ToString
        ch1 = pbD1.Visible.ToString
        ch2 = pbD2.Visible.ToString
        ch3 = pbD3.Visible.ToString
        ch4 = pbD4.Visible.ToString
        ch5 = pbD5.Visible.ToString
        ch6 = pbD6.Visible.ToString
        ch7 = pbD7.Visible.ToString
        ch8 = pbD8.Visible.ToString
        ch9 = pbD9.Visible.ToString
        ch10 = pbD10.Visible.ToString
        ch11 = pbD11.Visible.ToString
        ch12 = pbD12.Visible.ToString
        ch13 = pbD13.Visible.ToString
        ch14 = pbD14.Visible.ToString
        ch15 = pbD15.Visible.ToString
        Dim strOut As String
        strOut = "" + ch0 + "," + ch1 + "," + ch2 + "," + ch3 + "," + ch4 + "," + ch5 + "," + ch6 + "," + ch7 + "," + ch8 + "," + ch9 + "," + ch10 + "," + ch11 + "," + ch12 + "," + ch13 + "," + ch14 + "," + ch15 + ""
        Return strOut
    End Function

    ''' <summary>
    ''' Same layout as GStr, read from the pbA row, whose result OutputStr labels SecondString.
    ''' </summary>
    Private Function AStr() As String
        Dim ch0, ch1, ch2, ch3, ch4, ch5, ch6, ch7, ch8, ch9, ch10, ch11, ch12, ch13, ch14, ch15 As String
        ch0 = pbA0.Visible.ToString
        ch1 = pbA1.Visible.ToString
        ch2 = pbA2.Visible.ToString
        ch3 = pbA3.Visible.ToString
        ch4 = pbA4.Visible.ToString
        ch5 = pbA5.Visible.ToString
        ch6 = pbA6.Visible.ToString
        ch7 = pbA7.Visible.ToString
        ch8 = pbA8.Visible.ToString
        ch9 = pbA9.Visible.ToString
        ch10 = pbA10.Visible.ToString
        ch11 = pbA11.Visible.ToString
        ch12 = pbA12.Visible.ToString
        ch13 = pbA13.Visible.ToString
        ch14 = pbA14.Visible.ToString
        ch15 = pbA15.Visible.ToString
        Dim strOut As String
        strOut = "" + ch0 + "," + ch1 + "," + ch2 + "," + ch3 + "," + ch4 + "," + ch5 + "," + ch6 + "," + ch7 + "," + ch8 + "," + ch9 + "," + ch10 + "," + ch11 + "," + ch12 + "," + ch13 + "," + ch14 + "," + ch15 + ""
        Return strOut
    End Function

    ''' <summary>
    ''' Same layout as GStr, read from the pbLE row, which OutputStr places first, labelled
    ''' FirstString.
    ''' </summary>
    Private Function LEStr() As String
        Dim ch0, ch1, ch2, ch3, ch4, ch5, ch6, ch7, ch8, ch9, ch10, ch11, ch12, ch13, ch14, ch15 As String
        ch0 = pbLE0.Visible.ToString
        ch1 = pbLE1.Visible.ToString
        ch2 = pbLE2.Visible.ToString
        ch3 = pbLE3.Visible.ToString
        ch4 = pbLE4.Visible.ToString
        ch5 = pbLE5.Visible.ToString
        ch6 = pbLE6.Visible.ToString
        ch7 = pbLE7.Visible.ToString
        ch8 = pbLE8.Visible.ToString
        ch9 = pbLE9.Visible.ToString
        ch10 = pbLE10.Visible.ToString
        ch11 = pbLE11.Visible.ToString
        ch12 = pbLE12.Visible.ToString
        ch13 = pbLE13.Visible.ToString
        ch14 = pbLE14.Visible.ToString
        ch15 = pbLE15.Visible.ToString
        Dim strOut As String
        strOut = "" + ch0 + "," + ch1 + "," + ch2 + "," + ch3 + "," + ch4 + "," + ch5 + "," + ch6 + "," + ch7 + "," + ch8 + "," + ch9 + "," + ch10 + "," + ch11 + "," + ch12 + "," + ch13 + "," + ch14 + "," + ch15 + ""
        Return strOut
    End Function

    ''' <summary>
    ''' Builds six lines, each of the form NameString(16 flags). The local names do not match what
    ''' they hold: SecStr holds FifthString, FstStr holds SixthString and ch1 holds SecondString.
    ''' </summary>
    Private Function OutputStr() As String
        Dim SecStr As String
        Dim SixStr, FifStr, ThiStr, FouStr, FstStr As String
        ' Each builder runs once in this order, but the order of lines in the result is set by the
        ' concatenation below, not by these calls.
        SixStr = "SixthString(" + HEStr() + ")"
        FifStr = "FifthString(" + BStr() + ")"
        FouStr = "FourthString(" + GStr() + ")"
        ThiStr = "ThirdString(" + DStr() + ")"
        SecStr = "SecondString(" + AStr() + ")"
        FstStr = "FirstString(" + LEStr() + ")"
        Dim strOut As String
        ' Lines run from FirstString down to SixthString, and each ends in CRLF, including the
        ' last, so the text is six lines followed by a trailing line break.
        strOut = "" + FstStr + "" + vbCrLf + "" + SecStr + "" + vbCrLf + "" + ThiStr + "" + vbCrLf + "" + FouStr + "" + vbCrLf + "" + FifStr + "" + vbCrLf + "" + SixStr + "" + vbCrLf + ""
        Return strOut
    End Function

#End Region

#Region "Button Events"
    'Build the scale text from the visible notes on each string
    Private Sub btnBuildScale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuildScale.Click
        ' Replaces the whole contents of the textbox, so any edits typed into txtScale are lost on
        ' each build.
        txtScale.Text = OutputStr()
    End Sub

    'Select and copy the textbox to the clipboard
    Private Sub btnSelectAndCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAndCopy.Click
        ' Copy acts only on the current selection, so SelectAll must come first for the whole
        ' scale text to reach the clipboard.
        txtScale.SelectAll()
        txtScale.Copy()
    End Sub
#End Region

End Class
