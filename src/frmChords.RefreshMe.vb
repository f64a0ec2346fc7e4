Partial Public Class frmChords
    Inherits System.Windows.Forms.Form

    'form variables and properties
    'end properties

    'start sub routines
    Sub RefreshMe()
        'reset the form to its starting state
        lstRoot.SelectedIndex = -1
        lstType.SelectedIndex = -1
        lstSpecChords.SelectedIndex = -1
        'if regular chords selected
        If rbRegChords.Checked = False Then
            ' Whatever this block sets on lstRoot is replaced by the special chord check below,
            ' which has the final say.
            lstRoot.Enabled = False
        Else
            lstRoot.Enabled = True

        End If
        ' The type list is disabled after a reset, whichever chord mode is chosen.
        lstType.Enabled = False
        'if special chords selected
        If rbSpecChords.Checked = False Then
            ' With neither radio button checked, this branch runs, so the root list ends up
            ' enabled and the special list disabled.
            lstSpecChords.Enabled = False
            lstRoot.Enabled = True
        Else
            lstRoot.Enabled = False
            lstSpecChords.Enabled = True
        End If

        ' After a reset none of these fields is Nothing; each holds the same placeholder text.
        myCrdName = "Nothing Selected"
        myCrdtype = "Nothing Selected"
        myCrdSym = "Nothing Selected"
        myCrdSteps = "Nothing Selected"
        myRecScales = "Nothing Selected"
        'reset all markers to their original location

        pbLEx.Location = pbLE0.Location
        ' Each x marker takes the location of its string's 0 picture box, so those boxes set where
        ' the markers start.
        pbAx.Location = pbA0.Location
        pbDx.Location = pbD0.Location
        pbGx.Location = pbG0.Location
        pbBx.Location = pbB0.Location
        pbHEx.Location = pbHE0.Location

        pbLE0.Location = pbLE0.Location
        pbA0.Location = pbA0.Location
        pbD0.Location = pbD0.Location
        pbG0.Location = pbG0.Location
        pbB0.Location = pbB0.Location
        pbHE0.Location = pbHE0.Location
        'show the x's on every string
        pbLEx.Visible = True
        ' After a reset every string shows only its x marker, since both finger rows below are
        ' hidden.
        pbAx.Visible = True
        pbDx.Visible = True
        pbGx.Visible = True
        pbBx.Visible = True
        pbHEx.Visible = True

        'hide all of the fingers
        pbLE0.Visible = False
        pbA0.Visible = False
        pbD0.Visible = False
        pbG0.Visible = False
        pbB0.Visible = False
        pbHE0.Visible = False


        pbLE1.Visible = False
        pbA1.Visible = False
        pbD1.Visible = False
        pbG1.Visible = False
        pbB1.Visible = False
        pbHE1.Visible = False

    End Sub
#Region "CONTROL STUFFS"
    Private Sub frmChords_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs before the form is first shown, so it always opens with no selection.
        Call RefreshMe()
    End Sub
#End Region

End Class
