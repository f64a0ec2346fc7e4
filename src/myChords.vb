''' <summary>
''' Exposes sixteen shared Integer values, one per fret from the unfretted position to the
''' fifteenth, which rise steadily, and MoreInfo, which fills a frmCrdInfo dialog with five chord
''' descriptions and shows it modally.
''' </summary>
Public Class myChords

    ''' <summary>
    ''' These are shared and not constant, so any code can change them for every caller; the gaps
    ''' vary, for example 68 - 36 = 32 but 113 - 68 = 45.
    ''' </summary>
    Public Shared intNoFret As Integer = 36
    Public Shared intFrstFret As Integer = 68
    Public Shared intSecFret As Integer = 113
    Public Shared intThiFret As Integer = 155
    Public Shared intFourFret As Integer = 197
    Public Shared intFiveFret As Integer = 239
    Public Shared intSixFret As Integer = 279
    Public Shared intSevFret As Integer = 321
    Public Shared intEightFret As Integer = 363
    Public Shared intNineFret As Integer = 405
    Public Shared intTenFret As Integer = 446
    Public Shared intElevFret As Integer = 487
    Public Shared intTwelFret As Integer = 529
    Public Shared intThirtFret As Integer = 571
    Public Shared intFourtFret As Integer = 612
    Public Shared intFiftFret As Integer = 655

    ''' <summary>
    ''' Declared as Function with no As clause or Return, so it returns Nothing; prefixing each
    ''' argument with an empty string turns a Nothing argument into empty label text.
    ''' </summary>
    Public Shared Function MoreInfo(ByVal CrdName As String, ByVal CrdType As String, ByVal CrdSym As String, ByVal CrdSteps As String, ByVal RecScales As String)
        Dim frmCrdInfo As New frmCrdInfo
        frmCrdInfo.lblCrdName.Text = "" + CrdName
        frmCrdInfo.lblCrdtype.Text = "" + CrdType
        frmCrdInfo.lblCrdSymbols.Text = "" + CrdSym
        frmCrdInfo.lblSteps.Text = "" + CrdSteps
        frmCrdInfo.lblRecScales.Text = "" + RecScales
        frmCrdInfo.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is freed here once
        ' the blocking call returns.
        frmCrdInfo.Dispose()
    End Function

End Class
