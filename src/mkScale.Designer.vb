Partial Class mkScale
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents pbA4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB13 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txtScale As System.Windows.Forms.TextBox
    Friend WithEvents pbLE2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB11 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB14 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB10 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB15 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE10 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE11 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE12 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE13 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE3 As System.Windows.Forms.PictureBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents pbLE14 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE15 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD3 As System.Windows.Forms.PictureBox
    Friend WithEvents btnBuildScale As System.Windows.Forms.Button
    Friend WithEvents pbB3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA15 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD15 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG15 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA14 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA0 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE10 As System.Windows.Forms.PictureBox
    Friend WithEvents btnSelectAndCopy As System.Windows.Forms.Button
    Friend WithEvents pbD14 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD0 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE11 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG14 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG0 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA13 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE12 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB0 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE13 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD13 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE14 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE15 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG13 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA12 As System.Windows.Forms.PictureBox
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents pbD12 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG12 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA11 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD11 As System.Windows.Forms.PictureBox
    Friend WithEvents pb0 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG11 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA10 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD10 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG10 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE0 As System.Windows.Forms.PictureBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
