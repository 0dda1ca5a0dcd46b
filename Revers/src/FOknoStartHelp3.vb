' On load, moves the help form to the screen's top-left corner and shows either the Russian or the
' English pair of step-three pictures, hiding the other pair.
Option Strict Off
Option Explicit On
Imports System.Drawing.Drawing2D
Partial Public Class FOknoStartHelp3
	Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		On Error Resume Next
		
		' Only X and Y are specified, so the zero width and height are ignored and the form keeps
		' its size.
		Me.SetBounds(0, 0, 0, 0, BoundsSpecified.X Or BoundsSpecified.Y)
		
		If LangPrograma = "rus" Then
			PictureStep3rus.Visible = True
			PictureStep3eng.Visible = False
			PictureStep31rus.Visible = True
			PictureStep31eng.Visible = False
		Else
			PictureStep3rus.Visible = False
			PictureStep3eng.Visible = True
			PictureStep31rus.Visible = False
			PictureStep31eng.Visible = True
		End If
		
	End Sub
End Class
