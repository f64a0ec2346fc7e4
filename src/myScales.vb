''' <summary>
''' FirstString copies fret0 into the visibility of pbLE0 on the form held in frmScales, which must
''' be set before the call or the access throws.
''' </summary>
Public Class myScales
    Dim frmScales As frmScales

    Private Sub FirstString(ByVal fret0 As Boolean, ByVal fret1 As Boolean, ByVal fret2 As Boolean, ByVal fret3 As Boolean, ByVal fret4 As Boolean, ByVal fret5 As Boolean, ByVal fret6 As Boolean, ByVal fret7 As Boolean, ByVal fret8 As Boolean, ByVal fret9 As Boolean, ByVal fret10 As Boolean, ByVal fret11 As Boolean, ByVal fret12 As Boolean, ByVal fret13 As Boolean, ByVal fret14 As Boolean, ByVal fret15 As Boolean)
        frmScales.pbLE0.Visible = fret0
    End Sub

End Class
