' Moves the form to position (0, 0) when it loads.
Partial Public Class FOknoNastrExportNastroek
	Inherits System.Windows.Forms.Form
	Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' Errors while positioning are ignored, so loading continues.
		On Error Resume Next
		Me.Location = New System.Drawing.Point(0, 0)
	End Sub
End Class
