Option Strict Off
Option Explicit On
Partial Public Class FOknoStartHelp2
	Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		On Error Resume Next

		' Moves the form to screen position (0, 0); only X and Y are specified, so width and
		' height stay unchanged.
		Me.SetBounds(0, 0, 0, 0, BoundsSpecified.X Or BoundsSpecified.Y)
	End Sub
End Class
