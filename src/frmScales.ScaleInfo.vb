' Switches the visibility of a grid of 96 controls, arranged as six rows of sixteen, and holds a
' numbered catalogue of scales as text. Each of the six row methods takes sixteen Booleans and
' writes them in order to the Visible property of one row's controls, suffixes 0 through 15, so
' every call replaces that whole row's state. ResetAll calls all six rows with only position 0
' set, and the Load handler runs it, so the form opens in that state. ScaleInfo turns an index
' from 0 to 85 into a name and a comma-separated step list stored in strScaleName and
' strScaleSteps, and ShowMsg formats a root, name and step list into a message box.
Partial Public Class frmScales
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the form's own Load event, which Windows Forms raises once before the form is first
    ''' shown, so whatever Visible values the controls had before are overwritten here.
    ''' </summary>
    Private Sub frmScales_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' After this call only the six position-0 controls (pbLE0, pbA0, pbD0, pbG0, pbB0, pbHE0)
        ' are visible and the other 90 are hidden.
        Me.ResetAll()

    End Sub


#Region "RESET ALL"
    ''' <summary>
    ''' Sets all six rows in one pass, 6 calls times 16 assignments, giving 96 Visible writes; it
    ''' reads no state, so calling it again always gives the same result.
    ''' </summary>
    Public Sub ResetAll()

        ' The first argument is True and the other fifteen are False, so only the control with
        ' suffix 0 stays visible in this row; the five calls below follow the same pattern for the
        ' other rows.
        Me.FirstString(True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False)
        Me.SecondString(True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False)
        Me.ThirdString(True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False)
        Me.FourthString(True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False)
        Me.FifthString(True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False)
        Me.SixthString(True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False)

    End Sub
#End Region

#Region "FIRET HEIGHT 0"
    ' Shows Staff Dots

    Private Sub FirstString(ByVal fret0 As Boolean, ByVal fret1 As Boolean, ByVal fret2 As Boolean, _
                       ByVal fret3 As Boolean, ByVal fret4 As Boolean, ByVal fret5 As Boolean, _
                       ByVal fret6 As Boolean, ByVal fret7 As Boolean, ByVal fret8 As Boolean, _
                       ByVal fret9 As Boolean, ByVal fret10 As Boolean, ByVal fret11 As Boolean, _
                       ByVal fret12 As Boolean, ByVal fret13 As Boolean, ByVal fret14 As Boolean, _
                       ByVal fret15 As Boolean)

        ' Argument position k goes to the control whose name ends in k, with no loop or array
        ' involved; for example, True in positions 0, 3 and 5 shows pbLE0, pbLE3 and pbLE5 and
        ' hides the other thirteen.
        Me.pbLE0.Visible = fret0
        Me.pbLE1.Visible = fret1
        Me.pbLE2.Visible = fret2
        Me.pbLE3.Visible = fret3
        Me.pbLE4.Visible = fret4
        Me.pbLE5.Visible = fret5
        Me.pbLE6.Visible = fret6
        Me.pbLE7.Visible = fret7
        Me.pbLE8.Visible = fret8
        Me.pbLE9.Visible = fret9
        Me.pbLE10.Visible = fret10
        Me.pbLE11.Visible = fret11
        Me.pbLE12.Visible = fret12
        Me.pbLE13.Visible = fret13
        Me.pbLE14.Visible = fret14
        ' Position 15 is the last control in the row, so the row holds sixteen positions, 0
        ' through 15; a seventeenth would need a new parameter and a new line here.
        Me.pbLE15.Visible = fret15
    End Sub
#End Region
#Region "FIRET HEIGHT 1"
    ' Shows Staff Dots

    Private Sub SecondString(ByVal fret0 As Boolean, ByVal fret1 As Boolean, ByVal fret2 As Boolean, _
                       ByVal fret3 As Boolean, ByVal fret4 As Boolean, ByVal fret5 As Boolean, _
                       ByVal fret6 As Boolean, ByVal fret7 As Boolean, ByVal fret8 As Boolean, _
                       ByVal fret9 As Boolean, ByVal fret10 As Boolean, ByVal fret11 As Boolean, _
                       ByVal fret12 As Boolean, ByVal fret13 As Boolean, ByVal fret14 As Boolean, _
                       ByVal fret15 As Boolean)

        ' Same positional mapping as FirstString but for the pbA controls; since every parameter
        ' is required, a caller has to restate all sixteen flags even to change one.
        Me.pbA0.Visible = fret0
        Me.pbA1.Visible = fret1
        Me.pbA2.Visible = fret2
        Me.pbA3.Visible = fret3
        Me.pbA4.Visible = fret4
        Me.pbA5.Visible = fret5
        Me.pbA6.Visible = fret6
        Me.pbA7.Visible = fret7
        Me.pbA8.Visible = fret8
        Me.pbA9.Visible = fret9
        Me.pbA10.Visible = fret10
        Me.pbA11.Visible = fret11
        Me.pbA12.Visible = fret12
        Me.pbA13.Visible = fret13
        Me.pbA14.Visible = fret14
        Me.pbA15.Visible = fret15
    End Sub
#End Region
#Region "FIRET HEIGHT 2"
    ' Shows Staff Dots

    Private Sub ThirdString(ByVal fret0 As Boolean, ByVal fret1 As Boolean, ByVal fret2 As Boolean, _
                       ByVal fret3 As Boolean, ByVal fret4 As Boolean, ByVal fret5 As Boolean, _
                       ByVal fret6 As Boolean, ByVal fret7 As Boolean, ByVal fret8 As Boolean, _
                       ByVal fret9 As Boolean, ByVal fret10 As Boolean, ByVal fret11 As Boolean, _
                       ByVal fret12 As Boolean, ByVal fret13 As Boolean, ByVal fret14 As Boolean, _
                       ByVal fret15 As Boolean)

        ' Writes the pbD row; the Booleans are applied exactly as given, with no check that they
        ' form any pattern, so any combination from all hidden to all shown is accepted.
        Me.pbD0.Visible = fret0
        Me.pbD1.Visible = fret1
        Me.pbD2.Visible = fret2
        Me.pbD3.Visible = fret3
        Me.pbD4.Visible = fret4
        Me.pbD5.Visible = fret5
        Me.pbD6.Visible = fret6
        Me.pbD7.Visible = fret7
        Me.pbD8.Visible = fret8
        Me.pbD9.Visible = fret9
        Me.pbD10.Visible = fret10
        Me.pbD11.Visible = fret11
        Me.pbD12.Visible = fret12
        Me.pbD13.Visible = fret13
        Me.pbD14.Visible = fret14
        Me.pbD15.Visible = fret15
    End Sub
#End Region
#Region "FIRET HEIGHT 3"
    ' Shows Staff Dots

    Private Sub FourthString(ByVal fret0 As Boolean, ByVal fret1 As Boolean, ByVal fret2 As Boolean, _
                       ByVal fret3 As Boolean, ByVal fret4 As Boolean, ByVal fret5 As Boolean, _
                       ByVal fret6 As Boolean, ByVal fret7 As Boolean, ByVal fret8 As Boolean, _
                       ByVal fret9 As Boolean, ByVal fret10 As Boolean, ByVal fret11 As Boolean, _
                       ByVal fret12 As Boolean, ByVal fret13 As Boolean, ByVal fret14 As Boolean, _
                       ByVal fret15 As Boolean)

        ' Writes the pbG row in the same order, suffix 0 first and suffix 15 last; the order of
        ' the writes does not change the final state, because each control is set exactly once.
        Me.pbG0.Visible = fret0
        Me.pbG1.Visible = fret1
        Me.pbG2.Visible = fret2
        Me.pbG3.Visible = fret3
        Me.pbG4.Visible = fret4
        Me.pbG5.Visible = fret5
        Me.pbG6.Visible = fret6
        Me.pbG7.Visible = fret7
        Me.pbG8.Visible = fret8
        Me.pbG9.Visible = fret9
        Me.pbG10.Visible = fret10
        Me.pbG11.Visible = fret11
        Me.pbG12.Visible = fret12
        Me.pbG13.Visible = fret13
        Me.pbG14.Visible = fret14
        Me.pbG15.Visible = fret15
    End Sub
#End Region
#Region "FIRET HEIGHT 4"
    ' Shows Staff Dots

    Private Sub FifthString(ByVal fret0 As Boolean, ByVal fret1 As Boolean, ByVal fret2 As Boolean, _
                       ByVal fret3 As Boolean, ByVal fret4 As Boolean, ByVal fret5 As Boolean, _
                       ByVal fret6 As Boolean, ByVal fret7 As Boolean, ByVal fret8 As Boolean, _
                       ByVal fret9 As Boolean, ByVal fret10 As Boolean, ByVal fret11 As Boolean, _
                       ByVal fret12 As Boolean, ByVal fret13 As Boolean, ByVal fret14 As Boolean, _
                       ByVal fret15 As Boolean)

        ' Writes the pbB row; like the other row methods it keeps no record of what it set, so the
        ' controls themselves are the only place that state lives.
        Me.pbB0.Visible = fret0
        Me.pbB1.Visible = fret1
        Me.pbB2.Visible = fret2
        Me.pbB3.Visible = fret3
        Me.pbB4.Visible = fret4
        Me.pbB5.Visible = fret5
        Me.pbB6.Visible = fret6
        Me.pbB7.Visible = fret7
        Me.pbB8.Visible = fret8
        Me.pbB9.Visible = fret9
        Me.pbB10.Visible = fret10
        Me.pbB11.Visible = fret11
        Me.pbB12.Visible = fret12
        Me.pbB13.Visible = fret13
        Me.pbB14.Visible = fret14
        Me.pbB15.Visible = fret15
    End Sub
#End Region
#Region "FIRET HEIGHT 5"
    ' Shows Staff Dots

    Private Sub SixthString(ByVal fret0 As Boolean, ByVal fret1 As Boolean, ByVal fret2 As Boolean, _
                       ByVal fret3 As Boolean, ByVal fret4 As Boolean, ByVal fret5 As Boolean, _
                       ByVal fret6 As Boolean, ByVal fret7 As Boolean, ByVal fret8 As Boolean, _
                       ByVal fret9 As Boolean, ByVal fret10 As Boolean, ByVal fret11 As Boolean, _
                       ByVal fret12 As Boolean, ByVal fret13 As Boolean, ByVal fret14 As Boolean, _
                       ByVal fret15 As Boolean)

        ' Writes the pbHE row, the sixth row that ResetAll sets; it is private, so code in this
        ' class is the only code that can call it.
        Me.pbHE0.Visible = fret0
        Me.pbHE1.Visible = fret1
        Me.pbHE2.Visible = fret2
        Me.pbHE3.Visible = fret3
        Me.pbHE4.Visible = fret4
        Me.pbHE5.Visible = fret5
        Me.pbHE6.Visible = fret6
        Me.pbHE7.Visible = fret7
        Me.pbHE8.Visible = fret8
        Me.pbHE9.Visible = fret9
        Me.pbHE10.Visible = fret10
        Me.pbHE11.Visible = fret11
        Me.pbHE12.Visible = fret12
        Me.pbHE13.Visible = fret13
        Me.pbHE14.Visible = fret14
        Me.pbHE15.Visible = fret15
    End Sub
#End Region

    ''' <summary>
    ''' Looks up scale number intScale in the catalogue and stores its name and step list in
    ''' strScaleName and strScaleSteps. It shows nothing and returns nothing, so a caller reads those two fields
    ''' after the call.
    ''' </summary>
    Public Sub ScaleInfo(ByVal intScale As Integer)

        ' There is no Case Else, so an index below 0 or above 85 matches nothing, and both fields
        ' keep whatever they held before the call; a caller has to use 0 to 85 to be sure the
        ' fields hold that entry.
        Select Case intScale
            Case 0
                ' Each entry sets the name first and then the steps; each step list is a
                ' comma-separated string with no spaces, where a number is a scale degree and a b
                ' or # prefix lowers or raises it, so splitting "1,2,3,4,5,6,7" on commas gives
                ' seven tokens.
                strScaleName = "Major"
                strScaleSteps = "1,2,3,4,5,6,7"
            Case 1
                strScaleName = "Harmonic Minor"
                strScaleSteps = "1,2,b3,4,5,b6,7"
            Case 2
                strScaleName = "Melodic Minor (Ascending)"
                strScaleSteps = "1,2,b3,4,5,6,7"
            Case 3
                strScaleName = "Melodic Minor (Descending)"
                strScaleSteps = "1,2,b3,4,5,b6,b7"

            Case 4
                ' At twelve tokens this is the longest list in the catalogue; the shortest lists,
                ' such as index 6, have five, so code reading the steps cannot assume a fixed
                ' count.
                strScaleName = "Chromatic"
                strScaleSteps = "1,b2,2,b3,3,4,b5,5,#5,6,b7,7"

            Case 5
                ' Six tokens here; entries with the same count can still differ in spelling, for
                ' example index 28 ends in #6 where this one ends in b7.
                strScaleName = "Whole Tone"
                strScaleSteps = "1,2,3,#4,#5,b7"

            Case 6
                strScaleName = "Pentatonic Major"
                strScaleSteps = "1,2,3,5,6"
            Case 7
                strScaleName = "Pentatonic Minor"
                strScaleSteps = "1,b3,4,5,b7"
            Case 8
                strScaleName = "Pentatonic Blues"
                strScaleSteps = "1,b3,4,b5,5,b7"
            Case 9
                strScaleName = "Pentatonic Neutral"
                strScaleSteps = "1,2,4,5,b7"

            Case 10
                strScaleName = "Octatonic (H - W)"
                strScaleSteps = "1,b2,b3,3,b5,5,6,b7"
            Case 11
                strScaleName = "Octatonic (W - H)"
                strScaleSteps = "1,2,b3,4,b5,b6,6,7"

            ' Index 12 gives the same step string as index 0 under a different name, so steps are
            ' not unique keys: index 3 and indexes 20, 46 and 69 all give "1,2,b3,4,5,b6,b7".
            Case 12
                strScaleName = "Ionian"
                strScaleSteps = "1,2,3,4,5,6,7"
            Case 13
                strScaleName = "Dorian"
                strScaleSteps = "1,2,b3,4,5,6,b7"
            Case 14
                strScaleName = "Phrygian"
                strScaleSteps = "1,b2,b3,4,5,b6,b7"
            Case 15
                strScaleName = "Lydian"
                strScaleSteps = "1,2,3,#4,5,6,7"
            Case 16
                strScaleName = "Lydian Augmented"
                strScaleSteps = "1,2,3,#4,#5,6,7"
            Case 17
                strScaleName = "Lydian Minor"
                strScaleSteps = "1,2,3,#4,5,b6,b7"
            Case 18
                strScaleName = "Lydian Diminished"
                strScaleSteps = "1,2,b3,#4,5,6,7"
            Case 19
                strScaleName = "Mixolydian"
                strScaleSteps = "1,2,3,4,5,6,b7"
            Case 20
                strScaleName = "Aeolian"
                strScaleSteps = "1,2,b3,4,5,b6,b7"
            Case 21
                strScaleName = "Locrian"
                strScaleSteps = "1,b2,b3,4,b5,b6,b7"


            Case 22
                strScaleName = "Algerian"
                strScaleSteps = "1,2,b3,4,#4,5,b6,7"

            Case 23
                strScaleName = "Altered"
                ' The tokens include b4, which appears in no other entry, so code that turns
                ' tokens into pitches has to handle b4 as well as the b and # forms of 2, 3, 5, 6
                ' and 7.
                strScaleSteps = "1,b2,b3,b4,b5,b6,b7"

            Case 24
                strScaleName = "Arabian (a)"
                strScaleSteps = "1,2,b3,4,#4,#5,6,7"

            Case 25
                strScaleName = "Arabian (b)"
                strScaleSteps = "1,2,3,4,#4,#5,b7"

            Case 26
                strScaleName = "Augmented"
                strScaleSteps = "1,#2,3,#4,#5,7"

            Case 27
                strScaleName = "Auxiliary Diminished"
                strScaleSteps = "1,2,b3,4,#4,#5,6,7"

            Case 28
                strScaleName = "Auxiliary Augmented"
                strScaleSteps = "1,2,3,#4,#5,#6"

            Case 29
                strScaleName = "Auxiliary Diminished Blues"
                strScaleSteps = "1,b2,b3,3,b5,5,6,b7"

            Case 30
                strScaleName = "Balinese"
                strScaleSteps = "1,b2,b3,5,b6"

            Case 31
                strScaleName = "Blues"
                strScaleSteps = "1,b3,4,#4,5,b7"

            Case 32
                strScaleName = "Byzantine"
                strScaleSteps = "1,b2,3,4,5,b6,7"

            Case 33
                strScaleName = "Chinese"
                strScaleSteps = "1,3,#4,5,7"

            Case 34
                strScaleName = "Chinese Mongolian"
                ' Indexes 6, 34 and 35 all give "1,2,3,5,6"; only the name tells them apart.
                strScaleSteps = "1,2,3,5,6"

            Case 35
                strScaleName = "Diatonic"
                strScaleSteps = "1,2,3,5,6"

            Case 36
                strScaleName = "Diminished"
                strScaleSteps = "1,2,b3,4,b5,b6,6,7"

            Case 37
                strScaleName = "Half Diminished"
                strScaleSteps = "1,b2,b3,3,b5,5,6,b7"

            Case 38
                strScaleName = "Whole Diminished"
                strScaleSteps = "1,2,b3,4,b5,b6,6,7"

            Case 39
                strScaleName = "Whole Tone Diminished"
                strScaleSteps = "1,b2,b3,3,b5,b6,b7"

            Case 40
                strScaleName = "Dominant 7th"
                strScaleSteps = "1,2,3,4,5,6,b7"

            Case 41
                strScaleName = "Double Harmonic"
                strScaleSteps = "1,b2,3,4,5,b6,7"

            Case 42
                strScaleName = "Egyptian"
                strScaleSteps = "1,2,4,5,b7"

            Case 43
                strScaleName = "Eight Tone Spanish"
                strScaleSteps = "1,b2,#2,3,4,b5,b6,b7"

            Case 44
                strScaleName = "Enigmatic"
                strScaleSteps = "1,b2,3,#4,#5,#6,7"

            Case 45
                strScaleName = "Ethiopian (A raray)"
                strScaleSteps = "1,2,3,4,5,6,7"

            Case 46
                strScaleName = "Ethiopian (Geez & Ezel)"
                strScaleSteps = "1,2,b3,4,5,b6,b7"

            Case 47
                strScaleName = "Half Diminished (Locrian)"
                strScaleSteps = "1,b2,b3,4,b5,b6,b7"

            Case 48
                strScaleName = "Half Diminished #2 (Locrian #2)"
                strScaleSteps = "1,2,b3,4,b5,b6,b7"

            Case 49
                strScaleName = "Hawaiian"
                strScaleSteps = "1,2,b3,4,5,6,7"

            Case 50
                strScaleName = "Hindu"
                strScaleSteps = "1,2,3,4,5,b6,b7"

            Case 51
                strScaleName = "Hindustan"
                strScaleSteps = "1,2,3,4,5,b6,b7"

            Case 52
                strScaleName = "Hirajoshi"
                strScaleSteps = "1,2,b3,5,b6"

            Case 53
                strScaleName = "Hungarian Major"
                strScaleSteps = "1,#2,3,#4,5,6,b7"

            Case 54
                strScaleName = "Hungarian Gypsy"
                strScaleSteps = "1,2,b3,#4,5,b6,7"

            Case 55
                strScaleName = "Hungarian Gypsy Persian"
                strScaleSteps = "1,b2,3,4,5,b6,7"

            Case 56
                strScaleName = "Hungarian Minor"
                strScaleSteps = "1,2,b3,#4,5,b6,7"

            Case 57
                strScaleName = "Japanese (A)"
                strScaleSteps = "1,b2,4,5,b6"

            Case 58
                strScaleName = "Japanese (B)"
                strScaleSteps = "1,2,4,5,b6"

            Case 59
                strScaleName = "Japanese (Ichikosucho)"
                strScaleSteps = "1,2,3,4,#4,5,6,7"

            Case 60
                strScaleName = "Japanese (Taishikicho)"
                ' Nine tokens, with #6 and 7 both present, so a raised and a natural degree can
                ' sit side by side in one list; index 73 also has nine.
                strScaleSteps = "1,2,3,4,#4,5,6,#6,7"

            Case 61
                strScaleName = "Javanese"
                strScaleSteps = "1,b2,b3,4,5,6,b7"

            Case 62
                strScaleName = "Jewish (Adonai Malakh)"
                strScaleSteps = "1,b2,2,b3,4,5,6,b7"

            Case 63
                strScaleName = "Jewish (Ahaba Rabba)"
                strScaleSteps = "1,b2,3,4,5,b6,b7"

            Case 64
                strScaleName = "Jewish (Magen Abot)"
                ' Uses b2 and #2 in the same list, which shows that a degree can appear more than
                ' once with different prefixes.
                strScaleSteps = "1,b2,#2,3,#4,#5,#6,7"

            Case 65
                strScaleName = "Kumoi"
                strScaleSteps = "1,2,b3,5,6"

            Case 66
                strScaleName = "Leading Whole Tone"
                strScaleSteps = "1,2,3,#4,#5,#6,7"

            Case 67
                strScaleName = "Major Locrian"
                strScaleSteps = "1,2,3,4,b5,b6,b7"

            Case 68
                strScaleName = "Mohammedan"
                strScaleSteps = "1,2,b3,4,5,b6,7"

            Case 69
                strScaleName = "Natural (Pure) Minor"
                strScaleSteps = "1,2,b3,4,5,b6,b7"

            Case 70
                strScaleName = "Neopolitan"
                strScaleSteps = "1,b2,b3,4,5,b6,7"

            Case 71
                strScaleName = "Neopolitan Major"
                strScaleSteps = "1,b2,b3,4,5,6,7"

            Case 72
                strScaleName = "Neopolitan Minor"
                strScaleSteps = "1,b2,b3,4,5,b6,b7"

            Case 73
                strScaleName = "Nine Tone Scale"
                strScaleSteps = "1,2,#2,3,#4,5,#5,6,7"

            Case 74
                strScaleName = "Oriental (a)"
                strScaleSteps = "1,b2,3,4,b5,b6,b7"

            Case 75
                strScaleName = "Oriental (b)"
                strScaleSteps = "1,b2,3,4,b5,6,b7"

            Case 76
                strScaleName = "Overtone"
                strScaleSteps = "1,2,3,#4,5,6,b7"

            Case 77
                strScaleName = "Overtone Dominant"
                ' Indexes 76 and 77 give the same step string, "1,2,3,#4,5,6,b7".
                strScaleSteps = "1,2,3,#4,5,6,b7"

            Case 78
                strScaleName = "Pelog"
                strScaleSteps = "1,b2,b3,5,b6"

            Case 79
                strScaleName = "Persian"
                strScaleSteps = "1,b2,3,4,b5,b6,7"

            Case 80
                strScaleName = "Prometheus"
                strScaleSteps = "1,2,3,b5,6,b7"

            Case 81
                strScaleName = "Prometheus Neopolitan"
                strScaleSteps = "1,b2,3,b5,6,b7"

            Case 82
                strScaleName = "Roumanian Minor"
                strScaleSteps = "1,2,b3,#4,5,6,b7"

            Case 83
                strScaleName = "Six Tone Symmetrical"
                strScaleSteps = "1,b2,3,4,#5,6"

            Case 84
                strScaleName = "Spanish Gypsy"
                strScaleSteps = "1,b2,3,4,5,b6,b7"

            Case 85
                strScaleName = "Super Locrian"
                ' Index 85 is the highest case, so the catalogue covers 86 entries, 0 through 85;
                ' adding a scale means adding a Case 86 here.
                strScaleSteps = "1,b2,#2,3,#4,#5,b7"

        End Select

    End Sub

    ''' <summary>
    ''' Builds a three-line text from its three strings and shows it; it does not read strScaleName
    ''' or strScaleSteps itself, so any caller passes the values in, for example after calling
    ''' ScaleInfo.
    ''' </summary>
    Private Sub ShowMsg(ByVal root As String, ByVal name As String, ByVal steps As String)

        Dim msg As String
        ' Chr(13) followed by Chr(10) is a carriage return and line feed; the + between two
        ' strings joins them just as & does, so each of the first two lines ends with a line
        ' break.
        msg = "Scale Root Note: " & root & Chr(13) + Chr(10)
        msg = msg & "Scale Name: " & name & Chr(13) + Chr(10)
        ' The steps line gets no line break at the end, so the text ends right after the step
        ' list.
        msg = msg & "Scale Steps: " & steps

        ' MessageBox.Show is modal, so the call blocks until the user closes the box; "Scale
        ' Information" is its title. For example, "C", "Major" and "1,2,3,4,5,6,7" give the lines
        ' "Scale Root Note: C", "Scale Name: Major" and "Scale Steps: 1,2,3,4,5,6,7".
        MessageBox.Show(msg, "Scale Information")
    End Sub


End Class
