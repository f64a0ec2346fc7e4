' Declares the state of a Windows Forms window: a large grid of picture boxes, three buttons, two
' list boxes and a timer, each held as a WithEvents field so handler methods elsewhere in the
' partial class can attach to them through Handles clauses. Construction runs InitializeComponent,
' which has to assign these fields before any of them is used. Dispose releases the component
' container and then lets the base form release its own resources. A close flag and three string
' fields hold form-level state that any member of the class can read or set.
Partial Public Class frmScales
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The pb boxes form six groups, pbLE, pbA, pbD, pbG, pbB and pbHE, each numbered 0 to 15,
    ''' which gives 96 cells. PictureBox1 and pb0 stand outside these groups. Because each cell is a
    ''' separate field and not an array element, code that walks a group has to name every field or
    ''' gather them into a collection itself.
    ''' </summary>
    Friend WithEvents pbHE1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE0 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB0 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG0 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD0 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA0 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Unlike its siblings, pbLE0 is Public and not Friend, so code outside this assembly can reach
    ''' it too. Narrowing it to Friend would break any such caller.
    ''' </summary>
    Public WithEvents pbLE0 As System.Windows.Forms.PictureBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnMoreInfo As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents lstScale As System.Windows.Forms.ListBox
    Friend WithEvents lstChord As System.Windows.Forms.ListBox
    Friend WithEvents pbLE2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE10 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE11 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE12 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE13 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE14 As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE15 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb0 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE10 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE11 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE12 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE13 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE14 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE15 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB10 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB11 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB12 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB13 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB14 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB15 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA10 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA11 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA12 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA13 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA14 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA15 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD10 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD11 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD12 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD13 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD14 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD15 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG10 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG11 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG12 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG13 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG14 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG15 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can touch these controls
    ''' without marshalling. It raises nothing until Enabled is set or Start is called.
    ''' </summary>
    Friend WithEvents tCloseTime As System.Windows.Forms.Timer

    ''' <summary>
    ''' Starts False on every new instance. Being Private, only members of this class, across all of
    ''' its partial parts, can change it.
    ''' </summary>
    Private mblnOKtoClose As Boolean = False
    ''' <summary>
    ''' Dim at class level declares Private instance fields. These three strings start as Nothing,
    ''' not as empty strings, until something assigns them, so code that reads them before
    ''' assignment must allow for Nothing.
    ''' </summary>
    Dim strScaleName As String
    Dim strScaleSteps As String
    Dim strScaleRoot As String

    ''' <summary>
    ''' Until InitializeComponent assigns the WithEvents fields they are Nothing, and no
    ''' Handles-bound handler is attached. Any code added to this constructor that touches a control
    ''' must therefore come after the call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' disposing is True when Dispose is called explicitly or when the form is closed, and False
    ''' when the finalizer runs. Managed objects are released only in the True case, because during
    ''' finalization they may already have been collected.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing when no component on the form needed a container, so the check
        ' avoids a NullReferenceException in that case.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container also disposes every component registered in it, such as a
            ' timer created with the container, before the form itself goes away.
            components.Dispose()
        End If
        ' This runs on both paths, whatever the value of disposing, so the base Form always gets
        ' to free its window handle and child controls. It comes last so that the container is
        ' released before the form it belongs to.
        MyBase.Dispose(disposing)
    End Sub
End Class
