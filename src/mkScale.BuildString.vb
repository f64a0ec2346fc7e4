Partial Public Class mkScale
    Inherits System.Windows.Forms.Form

#Region "Build String"

    ''' <summary>
    ''' Returns the 16 Visible flags of the G row as "True" or "False" joined by commas, fret 0
    ''' first, with no trailing comma. If only fret 3 is marked, this gives "False,False,False,True"
    ''' followed by twelve more "False" entries.
    ''' </summary>
    Private Function GStr() As String
        Dim Z1, Z2, Z3, Z4, Z5, Z6, Z7, Z8, Z9, Z10, Z11, Z12, Z13, Z14, Z15, Z16 As String
        Z1 = pbG0.Visible.ToString
        Z2 = pbG1.Visible.ToString
        Z3 = pbG2.Visible.ToString
        Z4 = pbG3.Visible.ToString
        Z5 = pbG4.Visible.ToString
        Z6 = pbG5.Visible.ToString
        Z7 = pbG6.Visible.ToString
        Z8 = pbG7.Visible.ToString
        Z9 = pbG8.Visible.ToString
        Z10 = pbG9.Visible.ToString
        Z11 = pbG10.Visible.ToString
        Z12 = pbG11.Visible.ToString
        Z13 = pbG12.Visible.ToString
        Z14 = pbG13.Visible.ToString
        Z15 = pbG14.Visible.ToString
        Z16 = pbG15.Visible.ToString
        Dim strOut As String
        ' The position of each Z value is its fret number when the text is read back, so
        ' reordering them shifts every marked note.
        strOut = "" + Z1 + "," + Z2 + "," + Z3 + "," + Z4 + "," + Z5 + "," + Z6 + "," + Z7 + "," + Z8 + "," + Z9 + "," + Z10 + "," + Z11 + "," + Z12 + "," + Z13 + "," + Z14 + "," + Z15 + "," + Z16 + ""
        Return strOut
    End Function

    ''' <summary>
    ''' Same 16-field layout as GStr, read from the D row, fret 0 to fret 15.
    ''' </summary>
    Private Function DStr() As String
        Dim Z1, Z2, Z3, Z4, Z5, Z6, Z7, Z8, Z9, Z10, Z11, Z12, Z13, Z14, Z15, Z16 As String
        Z1 = pbD0.Visible.ToString
        Z2 = pbD1.Visible.ToString
        Z3 = pbD2.Visible.ToString
        Z4 = pbD3.Visible.ToString
        Z5 = pbD4.Visible.ToString
        Z6 = pbD5.Visible.ToString
        Z7 = pbD6.Visible.ToString
        Z8 = pbD7.Visible.ToString
        Z9 = pbD8.Visible.ToString
        Z10 = pbD9.Visible.ToString
        Z11 = pbD10.Visible.ToString
        Z12 = pbD11.Visible.ToString
        Z13 = pbD12.Visible.ToString
        Z14 = pbD13.Visible.ToString
        Z15 = pbD14.Visible.ToString
        Z16 = pbD15.Visible.ToString
        Dim strOut As String
        strOut = "" + Z1 + "," + Z2 + "," + Z3 + "," + Z4 + "," + Z5 + "," + Z6 + "," + Z7 + "," + Z8 + "," + Z9 + "," + Z10 + "," + Z11 + "," + Z12 + "," + Z13 + "," + Z14 + "," + Z15 + "," + Z16 + ""
        Return strOut
    End Function

    ''' <summary>
    ''' Same 16-field layout as GStr, read from the A row, fret 0 to fret 15.
    ''' </summary>
    Private Function AStr() As String
        Dim Z1, Z2, Z3, Z4, Z5, Z6, Z7, Z8, Z9, Z10, Z11, Z12, Z13, Z14, Z15, Z16 As String
        Z1 = pbA0.Visible.ToString
        Z2 = pbA1.Visible.ToString
        Z3 = pbA2.Visible.ToString
        Z4 = pbA3.Visible.ToString
        Z5 = pbA4.Visible.ToString
        Z6 = pbA5.Visible.ToString
        Z7 = pbA6.Visible.ToString
        Z8 = pbA7.Visible.ToString
        Z9 = pbA8.Visible.ToString
        Z10 = pbA9.Visible.ToString
        Z11 = pbA10.Visible.ToString
        Z12 = pbA11.Visible.ToString
        Z13 = pbA12.Visible.ToString
        Z14 = pbA13.Visible.ToString
        Z15 = pbA14.Visible.ToString
        Z16 = pbA15.Visible.ToString
        Dim strOut As String
        strOut = "" + Z1 + "," + Z2 + "," + Z3 + "," + Z4 + "," + Z5 + "," + Z6 + "," + Z7 + "," + Z8 + "," + Z9 + "," + Z10 + "," + Z11 + "," + Z12 + "," + Z13 + "," + Z14 + "," + Z15 + "," + Z16 + ""
        Return strOut
    End Function

    ''' <summary>
    ''' Same 16-field layout as GStr, read from the LE row, fret 0 to fret 15.
    ''' </summary>
    Private Function LEStr() As String
        Dim Z1, Z2, Z3, Z4, Z5, Z6, Z7, Z8, Z9, Z10, Z11, Z12, Z13, Z14, Z15, Z16 As String
        Z1 = pbLE0.Visible.ToString
        Z2 = pbLE1.Visible.ToString
        Z3 = pbLE2.Visible.ToString
        Z4 = pbLE3.Visible.ToString
        Z5 = pbLE4.Visible.ToString
        Z6 = pbLE5.Visible.ToString
        Z7 = pbLE6.Visible.ToString
        Z8 = pbLE7.Visible.ToString
        Z9 = pbLE8.Visible.ToString
        Z10 = pbLE9.Visible.ToString
        Z11 = pbLE10.Visible.ToString
        Z12 = pbLE11.Visible.ToString
        Z13 = pbLE12.Visible.ToString
        Z14 = pbLE13.Visible.ToString
        Z15 = pbLE14.Visible.ToString
        Z16 = pbLE15.Visible.ToString
        Dim strOut As String
        strOut = "" + Z1 + "," + Z2 + "," + Z3 + "," + Z4 + "," + Z5 + "," + Z6 + "," + Z7 + "," + Z8 + "," + Z9 + "," + Z10 + "," + Z11 + "," + Z12 + "," + Z13 + "," + Z14 + "," + Z15 + "," + Z16 + ""
        Return strOut
    End Function

    ''' <summary>
    ''' Builds six lines, each of the form NameString(16 flags). The local names do not match what
    ''' they hold: SecStr holds FifthString, FstStr holds SixthString and Z2 holds SecondString.
    ''' </summary>
    Private Function OutputStr() As String
        Dim Z2 As String
        Dim FstStr, SecStr, ThiStr, FouStr, FstFret As String
        FstStr = "SixthString(" + HEStr() + ")"
        SecStr = "FifthString(" + BStr() + ")"
        FouStr = "FourthString(" + GStr() + ")"
        ThiStr = "ThirdString(" + DStr() + ")"
        Z2 = "SecondString(" + AStr() + ")"
        FstFret = "FirstString(" + LEStr() + ")"
        Dim strOut As String
        ' Lines are written from FirstString (the LE row) down to SixthString, not in the order
        ' they were built. Every line ends with vbCrLf, so the text always ends with a line break.
        strOut = "" + FstFret + "" + vbCrLf + "" + Z2 + "" + vbCrLf + "" + ThiStr + "" + vbCrLf + "" + FouStr + "" + vbCrLf + "" + SecStr + "" + vbCrLf + "" + FstStr + "" + vbCrLf + ""
        Return strOut
    End Function

#End Region

#Region "Button Events"
    'Build the scale text from the visible notes on each string
    Private Sub btnBuildScale_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuildScale.Click
        ' This replaces the whole box, including any edits the user typed.
        txtScale.Text = OutputStr()
    End Sub

    'Select and copy the textbox to the clipboard
    Private Sub btnSelectAndCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAndCopy.Click
        ' Copy takes only the current selection, so without SelectAll only the selected part, or
        ' nothing, reaches the clipboard.
        txtScale.SelectAll()
        txtScale.Copy()
    End Sub
#End Region

End Class
