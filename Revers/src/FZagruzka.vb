' A progress window for long loading and printing runs. Callers pass status text and counts to
' StartZagruzkaProcess or StartPrintProcess, which show the window and update its labels and
' progress bar; SubEndProcess hides it again. The Cancel button sets the shared PrervatPrint and
' PrervatPoisk flags and replaces every label with the text of TXT_Stop. Each step calls DoEvents
' so the window repaints while work runs on the UI thread.
Imports System.Windows.Forms

Public Class FZagruzka

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        On Error Resume Next
        ' The window stays above other programs only while the settings form's checkbox is
        ' checked.
        If FOknoNastrProgramm.Check_PoverhVsehFZagruzka.Checked Then
			Call SubPoverhVsehProgram(Me, True)
		Else
			Call SubPoverhVsehProgram(Me, False)
		End If
	End Sub

    Private Sub Form_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        On Error Resume Next
        ' Centers the window over its owner. For example, an owner at X 100 with width 800 and
        ' this form at width 400 gives X = 100 + 400 - 200 = 300.
        If Me.Owner IsNot Nothing Then
            Me.Location = _
            New Point(Me.Owner.Location.X + Me.Owner.Width / 2 - Me.Width / 2, _
            Me.Owner.Location.Y + Me.Owner.Height / 2 - Me.Height / 2)
        End If
    End Sub


    Private Sub Button_Cancel_Click(sender As Object, e As EventArgs) Handles Button_Cancel.Click
        On Error Resume Next
        PrervatPrint = True
        PrervatPoisk = True
        System.Windows.Forms.Application.DoEvents()
        TXT_Process.Text = TXT_Stop.Text
        TXT_Process.Text = TXT_Stop.Text
        TXT_Doc.Text = TXT_Stop.Text
        TXT_Prostranstvo.Text = TXT_Stop.Text
        TXT_Form.Text = TXT_Stop.Text
        TXT_NomerVsego.Text = TXT_Stop.Text
        TXT_IzVsego.Text = TXT_Stop.Text
        System.Windows.Forms.Application.DoEvents()
    End Sub


    Public Sub StartZagruzkaProcess(ByVal Titul As String, ByVal BarMax As Integer, ByVal BarValue As Integer, ByVal Doc As String, ByVal Prostranstvo As String, ByVal NameFormat As String)
        On Error Resume Next


        ' The window is shown only on the first call; later calls just refresh the values.
        If Me.Visible = False Then Me.Show()
		System.Windows.Forms.Application.DoEvents()
		TXT_Process.Text = Titul
		TXT_Doc.Text = Doc
		TXT_Prostranstvo.Text = Prostranstvo
		TXT_Form.Text = NameFormat
		TXT_NomerVsego.Text = BarValue
		TXT_IzVsego.Text = BarMax
        ' Maximum is set before Value. A Value above Maximum raises an error that On Error Resume
        ' Next skips, leaving the bar unchanged.
        UserNewProgressBar.Maximum = BarMax
        UserNewProgressBar.Value = BarValue
		System.Windows.Forms.Application.DoEvents()
	End Sub


	Public Sub StartPrintProcess(ByVal Titul As String, ByVal BarMax As Integer, ByVal BarValue As Integer, ByVal Doc As String, ByVal Prostranstvo As String, ByVal NameFormat As String)
		On Error Resume Next


		System.Windows.Forms.Application.DoEvents()
		TXT_Process.Text = Titul
		TXT_Doc.Text = Doc
		TXT_Prostranstvo.Text = Prostranstvo
		TXT_Form.Text = NameFormat
		TXT_NomerVsego.Text = BarValue
		TXT_IzVsego.Text = BarMax
		System.Windows.Forms.Application.DoEvents()
		System.Windows.Forms.Application.DoEvents()
        ' Unlike the loading variant, a print window that was hidden opens at the screen's
        ' top-left corner.
        If Me.Visible = False Then
            Me.Show()
            Me.Location = New Point(0, 0)
        End If
        UserNewProgressBar.Maximum = BarMax
        UserNewProgressBar.Value = BarValue
        System.Windows.Forms.Application.DoEvents()
    End Sub


	Public Sub SubEndProcess()
		On Error Resume Next

		System.Windows.Forms.Application.DoEvents()
		' Before hiding, the window is recentered over FAOknoPrint if both are visible.
		If Me.Visible And (FAOknoPrint.Visible = True) Then
			Me.Location = New Point(FAOknoPrint.Location.X + FAOknoPrint.Width / 2 - Me.Width / 2, _
									FAOknoPrint.Location.Y + FAOknoPrint.Height / 2 - Me.Height / 2)
		End If
		Me.Hide()
		System.Windows.Forms.Application.DoEvents()
	End Sub

End Class
