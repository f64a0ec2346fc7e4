Imports System

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCrdInfo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblCrdName As System.Windows.Forms.Label
    Friend WithEvents lblCrdtypelbl As System.Windows.Forms.Label
    Friend WithEvents lblCrdSymbolslbl As System.Windows.Forms.Label
    Friend WithEvents lblStepslbl As System.Windows.Forms.Label
    Friend WithEvents lblRecScaleslbl As System.Windows.Forms.Label
    Friend WithEvents lblCrdtype As System.Windows.Forms.Label
    Friend WithEvents lblCrdSymbols As System.Windows.Forms.Label
    Friend WithEvents lblSteps As System.Windows.Forms.Label
    Friend WithEvents lblRecScales As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmCrdInfo))
        Me.btnClose = New System.Windows.Forms.Button
        Me.lblCrdName = New System.Windows.Forms.Label
        Me.lblCrdtypelbl = New System.Windows.Forms.Label
        Me.lblCrdSymbolslbl = New System.Windows.Forms.Label
        Me.lblStepslbl = New System.Windows.Forms.Label
        Me.lblRecScaleslbl = New System.Windows.Forms.Label
        Me.lblCrdtype = New System.Windows.Forms.Label
        Me.lblCrdSymbols = New System.Windows.Forms.Label
        Me.lblSteps = New System.Windows.Forms.Label
        Me.lblRecScales = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Location = New System.Drawing.Point(112, 224)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(104, 23)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "Close"
        '
        'lblCrdName
        '
        Me.lblCrdName.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCrdName.Location = New System.Drawing.Point(16, 16)
        Me.lblCrdName.Name = "lblCrdName"
        Me.lblCrdName.Size = New System.Drawing.Size(296, 23)
        Me.lblCrdName.TabIndex = 1
        Me.lblCrdName.Text = "Chord Name"
        Me.lblCrdName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCrdtypelbl
        '
        Me.lblCrdtypelbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCrdtypelbl.Location = New System.Drawing.Point(12, 56)
        Me.lblCrdtypelbl.Name = "lblCrdtypelbl"
        Me.lblCrdtypelbl.Size = New System.Drawing.Size(128, 23)
        Me.lblCrdtypelbl.TabIndex = 2
        Me.lblCrdtypelbl.Text = "Chord Type:"
        Me.lblCrdtypelbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCrdSymbolslbl
        '
        Me.lblCrdSymbolslbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCrdSymbolslbl.Location = New System.Drawing.Point(12, 88)
        Me.lblCrdSymbolslbl.Name = "lblCrdSymbolslbl"
        Me.lblCrdSymbolslbl.Size = New System.Drawing.Size(128, 23)
        Me.lblCrdSymbolslbl.TabIndex = 3
        Me.lblCrdSymbolslbl.Text = "Chord Symbols:"
        Me.lblCrdSymbolslbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblStepslbl
        '
        Me.lblStepslbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStepslbl.Location = New System.Drawing.Point(12, 120)
        Me.lblStepslbl.Name = "lblStepslbl"
        Me.lblStepslbl.Size = New System.Drawing.Size(128, 23)
        Me.lblStepslbl.TabIndex = 4
        Me.lblStepslbl.Text = "Steps:"
        Me.lblStepslbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRecScaleslbl
        '
        Me.lblRecScaleslbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRecScaleslbl.Location = New System.Drawing.Point(12, 152)
        Me.lblRecScaleslbl.Name = "lblRecScaleslbl"
        Me.lblRecScaleslbl.Size = New System.Drawing.Size(128, 16)
        Me.lblRecScaleslbl.TabIndex = 5
        Me.lblRecScaleslbl.Text = "Recommended Scales:"
        Me.lblRecScaleslbl.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCrdtype
        '
        Me.lblCrdtype.Location = New System.Drawing.Point(148, 56)
        Me.lblCrdtype.Name = "lblCrdtype"
        Me.lblCrdtype.Size = New System.Drawing.Size(160, 23)
        Me.lblCrdtype.TabIndex = 6
        Me.lblCrdtype.Text = "Nothing Selected"
        Me.lblCrdtype.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCrdSymbols
        '
        Me.lblCrdSymbols.Location = New System.Drawing.Point(148, 88)
        Me.lblCrdSymbols.Name = "lblCrdSymbols"
        Me.lblCrdSymbols.Size = New System.Drawing.Size(160, 23)
        Me.lblCrdSymbols.TabIndex = 7
        Me.lblCrdSymbols.Text = "Nothing Selected"
        Me.lblCrdSymbols.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSteps
        '
        Me.lblSteps.Location = New System.Drawing.Point(148, 120)
        Me.lblSteps.Name = "lblSteps"
        Me.lblSteps.Size = New System.Drawing.Size(160, 23)
        Me.lblSteps.TabIndex = 8
        Me.lblSteps.Text = "Nothing Selected"
        Me.lblSteps.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRecScales
        '
        Me.lblRecScales.Location = New System.Drawing.Point(148, 152)
        Me.lblRecScales.Name = "lblRecScales"
        Me.lblRecScales.Size = New System.Drawing.Size(168, 64)
        Me.lblRecScales.TabIndex = 9
        Me.lblRecScales.Text = "Nothing Selected"
        '
        'frmCrdInfo
        '
        Me.AcceptButton = Me.btnClose
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(328, 259)
        Me.Controls.Add(Me.lblRecScales)
        Me.Controls.Add(Me.lblSteps)
        Me.Controls.Add(Me.lblCrdSymbols)
        Me.Controls.Add(Me.lblCrdtype)
        Me.Controls.Add(Me.lblRecScaleslbl)
        Me.Controls.Add(Me.lblStepslbl)
        Me.Controls.Add(Me.lblCrdSymbolslbl)
        Me.Controls.Add(Me.lblCrdtypelbl)
        Me.Controls.Add(Me.lblCrdName)
        Me.Controls.Add(Me.btnClose)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCrdInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Extended Chord Information"
        Me.ResumeLayout(False)

    End Sub

End Class
