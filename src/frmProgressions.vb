' Declares a Windows Forms window's controls and the private state its event code works with: two
' list boxes, many labels and group boxes, two buttons, a timer and a main menu with items. The
' constructor builds the base form first and then creates the controls through
' InitializeComponent. Dispose releases the components container before letting the base form
' dispose itself. The Declarations region holds string and integer fields plus a Boolean flag that
' starts False.
Partial Public Class frmProgressions
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        ' The base Form must be constructed before InitializeComponent adds controls to it, so
        ' this call comes first.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposing is True only on an explicit Dispose call, so managed components are released
        ' only then and not during finalization.
        If disposing Then
            ' The Nothing check avoids a null reference when no components container was created.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form is disposed on both paths so its own window resources are released
        ' whatever the value of disposing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in any part of this partial class attach to these controls' events
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents lblScalelbl As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents lstRoot As System.Windows.Forms.ListBox
    Friend WithEvents lstScale As System.Windows.Forms.ListBox
    Friend WithEvents lblIIlbl As System.Windows.Forms.Label
    Friend WithEvents lblVlbl As System.Windows.Forms.Label
    Friend WithEvents lblIlbl As System.Windows.Forms.Label
    Friend WithEvents lblIVlbl As System.Windows.Forms.Label
    Friend WithEvents lblIIIlbl As System.Windows.Forms.Label
    Friend WithEvents lblVIlbl As System.Windows.Forms.Label
    Friend WithEvents lblVIIlbl As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents lblScale As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblV As System.Windows.Forms.Label
    ''' <summary>
    ''' Being WithEvents, the timer's Tick event can be handled with a Handles clause like the other
    ''' controls.
    ''' </summary>
    Friend WithEvents tCloseTime As System.Windows.Forms.Timer
    Friend WithEvents lblI As System.Windows.Forms.Label
    Friend WithEvents lblVI As System.Windows.Forms.Label
    Friend WithEvents lblIV As System.Windows.Forms.Label
    Friend WithEvents lblIII As System.Windows.Forms.Label
    Friend WithEvents lblII As System.Windows.Forms.Label
    Friend WithEvents lblVII As System.Windows.Forms.Label
    Friend WithEvents btnShowProg As System.Windows.Forms.Button
    Friend WithEvents lblTxtScalelbl As System.Windows.Forms.Label
    Friend WithEvents lblTxtNamelbl As System.Windows.Forms.Label
    Friend WithEvents lblTxtNoteslbl As System.Windows.Forms.Label
    Friend WithEvents lblTxtInfolbl As System.Windows.Forms.Label
    Friend WithEvents lblTxtScale As System.Windows.Forms.Label
    Friend WithEvents lblTxtName As System.Windows.Forms.Label
    Friend WithEvents lblTxtNotes As System.Windows.Forms.Label
    Friend WithEvents lblTxtInfo As System.Windows.Forms.Label
    Friend WithEvents mnuShowProg As System.Windows.Forms.MenuItem
    Friend WithEvents mnuClose As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents mnuSep1 As System.Windows.Forms.MenuItem
#End Region

#Region "Declarations"
    ''' <summary>
    ''' These fields are Private to the class, so only code in this partial class, in any of its
    ''' files, can read or change them.
    ''' </summary>
    Private strScale As String
    Private strScale1 As String
    Private strName As String
    Private strNotes As String
    Private strInfo As String
    Private intRoot As Integer
    Private intScale As Integer
    Private mblnOKtoClose As Boolean = False


#End Region
End Class
