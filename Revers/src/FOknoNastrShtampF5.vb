' Partial form class holding stamp settings: its startup routine ticks all seven stamp checkboxes
' when the active language matches one of three resource strings and clears them otherwise,
' loading places the form at the top-left corner, and losing focus runs SubProverkaPustihDannih.
Partial Public Class FOknoNastrShtampF5
    Inherits System.Windows.Forms.Form

    Public WithEvents Text_ShifrRadY As System.Windows.Forms.TextBox
    Public WithEvents Text_NaimenovanieRadY As System.Windows.Forms.TextBox
    Public WithEvents Text_NomerStraniciRadY As System.Windows.Forms.TextBox
    Public WithEvents TXT_CoordH As System.Windows.Forms.Label
    Public WithEvents Text_NomerListaRadY As System.Windows.Forms.TextBox
    Public WithEvents Text_VsegoListovRadY As System.Windows.Forms.TextBox

    Public Sub SubStartFormFOknoNastrShtamp()
        ' With Resume Next, a failing checkbox assignment is skipped and the remaining ones still
        ' run.
        On Error Resume Next
        ' Or evaluates all three comparisons; for example, ActivLang equal to the UKR resource
        ' sets all seven boxes True.
        If (ActivLang = My.Resources.FOknoNastrShtamp_RUS) Or (ActivLang = My.Resources.FOknoNastrShtampF5_UKR) _
            Or (ActivLang = My.Resources.FOknoNastrShtampF5_MOLD) Then

            Check_PoiskStampForm5.Checked = True
            Check_Shifr.Checked = True
            Check_NomerLista.Checked = True
            Check_VsegoListov.Checked = True
            Check_Naimenovanie.Checked = True
            Check_NomerStranici.Checked = True
            Check_Revizia.Checked = True
        Else
            Check_PoiskStampForm5.Checked = False
            Check_Shifr.Checked = False
            Check_NomerLista.Checked = False
            Check_VsegoListov.Checked = False
            Check_Naimenovanie.Checked = False
            Check_NomerStranici.Checked = False
            Check_Revizia.Checked = False

        End If
    End Sub

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        Location = New Point(0, 0)
    End Sub


    Private Sub Form_LostFocus(sender As Object, e As EventArgs) Handles Me.LostFocus

        ' This check runs on every focus loss.
        SubProverkaPustihDannih()

    End Sub
End Class
