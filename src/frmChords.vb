' Defines the fields and controls of a chord form and builds and tears it down. The constructor
' runs the base Form constructor and then InitializeComponent, and Dispose releases the shared
' components container before passing disposal to the base form. The chord string fields and the
' close flag are private state for the rest of the class.
Partial Public Class frmChords
    Inherits System.Windows.Forms.Form

#Region "Form Variables"

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Starts as False each time a new form instance is created.
    ''' </summary>
    Private mblnOKtoClose As Boolean = False
    ''' <summary>
    ''' These string fields start as Nothing, not as empty strings, until something assigns them.
    ''' </summary>
    Private myCrdName As String
    Private myCrdtype As String
    Private myCrdSym As String
    Private myCrdSteps As String
    Private myRecScales As String

#End Region ' Form Variables

#Region "Controls"

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA0 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD0 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG0 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB0 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE0 As System.Windows.Forms.PictureBox
    Friend WithEvents pbA1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbD1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbG1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbB1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHE1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents gbSpecChords As System.Windows.Forms.GroupBox
    Friend WithEvents rbSpecChords As System.Windows.Forms.RadioButton
    Friend WithEvents btnShowChord As System.Windows.Forms.Button
    Friend WithEvents btnPlayChord As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lstType As System.Windows.Forms.ListBox
    Friend WithEvents pbLEx As System.Windows.Forms.PictureBox
    Friend WithEvents pbLE1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' lstRoot and pbLE0 are Public rather than Friend, so code outside this assembly can also
    ''' reach them.
    ''' </summary>
    Public WithEvents lstRoot As System.Windows.Forms.ListBox
    Public WithEvents pbLE0 As System.Windows.Forms.PictureBox
    Friend WithEvents rbRegChords As System.Windows.Forms.RadioButton
    Friend WithEvents pbAx As System.Windows.Forms.PictureBox
    Friend WithEvents pbDx As System.Windows.Forms.PictureBox
    Friend WithEvents pbGx As System.Windows.Forms.PictureBox
    Friend WithEvents pbBx As System.Windows.Forms.PictureBox
    Friend WithEvents pbHEx As System.Windows.Forms.PictureBox
    Friend WithEvents btnMoreInfo As System.Windows.Forms.Button
    Friend WithEvents tCloseTime As System.Windows.Forms.Timer
    Friend WithEvents lstSpecChords As System.Windows.Forms.ListBox

#End Region ' Controls

    Public Sub New()
        ' The base Form is built first so that InitializeComponent works on a fully constructed
        ' form.
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Called with disposing True on an explicit Dispose. The components container is released only
    ''' in that case and only if it exists, while the base Dispose runs every time.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
