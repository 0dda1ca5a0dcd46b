''' <summary>
''' Form holding six check-box options: on load it is moved to point (0, 0), Save calls a shared
''' save routine and then shows a message, and the defaults button resets the boxes.
''' </summary>
Public Class FOknoNastrProverkaNomer

    Private Sub FOknoNastrProverkaNomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        On Error Resume Next

        Me.Location = New Point(0, 0)

    End Sub

    ''' <summary>
    ''' Because of On Error Resume Next, the message box still appears even if the save routine
    ''' raises an error.
    ''' </summary>
    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click

        On Error Resume Next

        SubSohranitNastroikiOknoProverkaNomer()

        MsgBox(MSG0084.Text, MsgBoxStyle.Information, NamePrograma)

    End Sub

    ''' <summary>
    ''' Defaults leave only Check_ProverkaList checked and clear the other five boxes.
    ''' </summary>
    Private Sub Button_PoUmolsaniu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_PoUmolsaniu.Click

        On Error Resume Next

        Check_ProverkaStart.CheckState = CheckState.Unchecked

        Check_ProverkaList.CheckState = CheckState.Checked

        Check_ProverkaStranica.CheckState = CheckState.Unchecked

        Check_ProverkaPustoiList.CheckState = CheckState.Unchecked

        Check_ProverkaPustoiStranica.CheckState = CheckState.Unchecked

        Check_ProverkaUchetNameFile.CheckState = CheckState.Unchecked

    End Sub

End Class
