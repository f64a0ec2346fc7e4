' Adds to a partial form one picture box whose events Handles clauses can bind.
Imports System.Data.OleDb
Partial Public Class mkScale
	Inherits System.Windows.Forms.Form

	Public WithEvents pbLE0 As System.Windows.Forms.PictureBox
End Class
