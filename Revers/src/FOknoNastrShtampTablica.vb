' Lets the user edit, for each of four groups (Titul, Form3, Form5 and Form6), an on/off check box
' and X and Y coordinate text boxes for the Shifr, NomerLista, VsegoListov, Naimenovanie,
' NomerStranici and Revizia fields, plus three further check boxes. Button_Default writes a fixed
' set of states and coordinates into every control. SubProverkaPustihDannih puts the same
' coordinate values back into any box left empty, both when the form loses focus and just before
' Button_Save calls FOknoNastrModulINI. The default coordinates therefore live in two places and
' must be kept equal. Every routine except Form_LostFocus runs under On Error Resume Next, so a
' failing line is skipped rather than stopping the routine.
Partial Public Class FOknoNastrShtampTablica
    Inherits System.Windows.Forms.Form

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        On Error Resume Next
        ' Each load places the form at point (0, 0); the error trap keeps a failure here from
        ' aborting the load.
        Location = New Point(0, 0)
    End Sub

    Private Sub Form_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        ' Losing focus refills every empty coordinate box with its default, so no box stays blank
        ' while the user works elsewhere; this handler has no error trap of its own, but the
        ' called routine does.
        SubProverkaPustihDannih()
    End Sub

    Private Sub Button_Default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Default.Click
        On Error Resume Next

        ' Each group below follows the same pattern of six fields, each with a check box and an
        ' X/Y pair. The coordinates written here are the ones SubProverkaPustihDannih reuses for
        ' empty boxes. In the Titul group all six check boxes are turned off.
        Check_ShifrTitul.Checked = False
        Text_ShifrXTitul.Text = "-61.5"
        Text_ShifrYTitul.Text = "4.5"
        Check_NomerListaTitul.Checked = False
        Text_NomerListaXTitul.Text = "-34"
        Text_NomerListaYTitul.Text = "-61.5"

        Check_VsegoListovTitul.Checked = False
        Text_VsegoListovXTitul.Text = "-16.5"
        Text_VsegoListovYTitul.Text = "-61.5"

        Check_NaimenovanieTitul.Checked = False
        Text_NaimenovanieXTitul.Text = "-61.5"
        Text_NaimenovanieYTitul.Text = "-34"

        Check_NomerStraniciTitul.Checked = False
        Text_NomerStraniciXTitul.Text = "-16.5"
        Text_NomerStraniciYTitul.Text = "2.5"
        Check_ReviziaTitul.Checked = False
        Text_ReviziaXTitul.Text = "23"
        Text_ReviziaYTitul.Text = "23"


        ' Form3 uses the same coordinates as Titul but turns on Shifr, NomerLista, VsegoListov and
        ' Naimenovanie.
        Check_ShifrForm3.Checked = True
        Text_ShifrXForm3.Text = "-61.5"
        Text_ShifrYForm3.Text = "4.5"
        Check_NomerListaForm3.Checked = True
        Text_NomerListaXForm3.Text = "-34"
        Text_NomerListaYForm3.Text = "-61.5"

        Check_VsegoListovForm3.Checked = True
        Text_VsegoListovXForm3.Text = "-16.5"
        Text_VsegoListovYForm3.Text = "-61.5"

        Check_NaimenovanieForm3.Checked = True
        Text_NaimenovanieXForm3.Text = "-61.5"
        Text_NaimenovanieYForm3.Text = "-34"

        Check_NomerStraniciForm3.Checked = False
        Text_NomerStraniciXForm3.Text = "-16.5"
        Text_NomerStraniciYForm3.Text = "2.5"
        Check_ReviziaForm3.Checked = False
        Text_ReviziaXForm3.Text = "23"
        Text_ReviziaYForm3.Text = "23"


        ' Form5 has the same check states as Form3. It differs only in the Y values of NomerLista
        ' and VsegoListov (-37.5 rather than -61.5) and of Naimenovanie (-53.5 rather than -34).
        Check_ShifrForm5.Checked = True
        Text_ShifrXForm5.Text = "-61.5"
        Text_ShifrYForm5.Text = "4.5"
        Check_NomerListaForm5.Checked = True
        Text_NomerListaXForm5.Text = "-34"
        Text_NomerListaYForm5.Text = "-37.5"

        Check_VsegoListovForm5.Checked = True
        Text_VsegoListovXForm5.Text = "-16.5"
        Text_VsegoListovYForm5.Text = "-37.5"

        Check_NaimenovanieForm5.Checked = True
        Text_NaimenovanieXForm5.Text = "-61.5"
        Text_NaimenovanieYForm5.Text = "-53.5"

        Check_NomerStraniciForm5.Checked = False
        Text_NomerStraniciXForm5.Text = "-16.5"
        Text_NomerStraniciYForm5.Text = "2.5"
        Check_ReviziaForm5.Checked = False
        Text_ReviziaXForm5.Text = "23"
        Text_ReviziaYForm5.Text = "23"

        ' Form6 turns on only Shifr and NomerLista and moves NomerLista to X -29, Y 2.5; its other
        ' coordinates repeat those of Form5.
        Check_ShifrForm6.Checked = True
        Text_ShifrXForm6.Text = "-61.5"
        Text_ShifrYForm6.Text = "4.5"
        Check_NomerListaForm6.Checked = True
        Text_NomerListaXForm6.Text = "-29"
        Text_NomerListaYForm6.Text = "2.5"

        Check_VsegoListovForm6.Checked = False
        Text_VsegoListovXForm6.Text = "-16.5"
        Text_VsegoListovYForm6.Text = "-37.5"

        Check_NaimenovanieForm6.Checked = False
        Text_NaimenovanieXForm6.Text = "-61.5"
        Text_NaimenovanieYForm6.Text = "-53.5"

        Check_NomerStraniciForm6.Checked = False
        Text_NomerStraniciXForm6.Text = "-16.5"
        Text_NomerStraniciYForm6.Text = "2.5"
        Check_ReviziaForm6.Checked = False
        Text_ReviziaXForm6.Text = "23"
        Text_ReviziaYForm6.Text = "23"

        ' These three options are reset to off as well; SubProverkaPustihDannih never touches
        ' check boxes, so only this button restores them.
        Check_NomeraSozdaniTablicei.Checked = False
        Check_UchitivatCoordinatiForm.Checked = False
        Check_IacheikaSnizuVerh.Checked = False

        'ВОЗВРАТ СТАНДАРТНЫХ НАСТРОЕК В ОКНО
        FOknoMSG.MessageSetingsDefault(Me.Text)
    End Sub

    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click
        On Error Resume Next
        ' Empty boxes are filled before saving so no blank coordinate is present when the save
        ' runs. For example, a cleared Text_NomerListaYForm5 is saved as -37.5, the same value
        ' Button_Default writes.
        SubProverkaPustihDannih()

        ' FailININeZapisan is reset to Nothing before each save so a value left from an earlier
        ' call does not carry into this one.
        FailININeZapisan = Nothing
        ' This call runs after the fill above; swapping the two steps would leave empty boxes in
        ' place while it runs.
        FOknoNastrModulINI.SubSohranitNastroikiOknoNastrShtampTablica()

        'СОХРАНЕНИЕ НАСТРОЕК
        FOknoMSG.MessageSetingsSave(Me.Text)
    End Sub

    ''' <summary>
    ''' One handler serves all 48 coordinate boxes and passes each key event to AutoTolkoCifra, so
    ''' the same input rule applies to every box. A new coordinate box must be added to this Handles
    ''' list to get that rule.
    ''' </summary>
    Private Sub ProverkaAutoTolkoCifra_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
Text_NaimenovanieYForm6.KeyPress, Text_NomerListaYForm3.KeyPress, Text_ShifrYForm5.KeyPress, Text_NaimenovanieYForm3.KeyPress, Text_NomerListaYForm5.KeyPress, Text_NaimenovanieYForm5.KeyPress, Text_ShifrYForm3.KeyPress, Text_NomerListaXForm3.KeyPress, Text_NaimenovanieXForm6.KeyPress, Text_VsegoListovYForm5.KeyPress, Text_VsegoListovXForm5.KeyPress, Text_VsegoListovYForm3.KeyPress, Text_VsegoListovXForm3.KeyPress, Text_NomerStraniciYForm3.KeyPress, Text_NomerStraniciXForm3.KeyPress, Text_ShifrXForm5.KeyPress, Text_NaimenovanieXForm5.KeyPress, Text_NaimenovanieXForm3.KeyPress, Text_ShifrXForm3.KeyPress, Text_NomerListaYForm6.KeyPress, Text_VsegoListovYForm6.KeyPress, Text_VsegoListovXForm6.KeyPress, Text_NomerStraniciYForm6.KeyPress, Text_NomerStraniciXForm6.KeyPress, Text_ShifrYForm6.KeyPress, Text_ShifrXForm6.KeyPress, Text_NomerStraniciYForm5.KeyPress, Text_NomerStraniciXForm5.KeyPress, Text_NomerListaXForm6.KeyPress, Text_NomerListaXForm5.KeyPress, Text_ReviziaYForm3.KeyPress, Text_ReviziaYTitul.KeyPress, Text_ReviziaYForm6.KeyPress, Text_ReviziaYForm5.KeyPress, Text_ReviziaXTitul.KeyPress, Text_ReviziaXForm6.KeyPress, Text_ReviziaXForm5.KeyPress, Text_ReviziaXForm3.KeyPress, Text_NomerStraniciYTitul.KeyPress, Text_NomerStraniciXTitul.KeyPress, Text_VsegoListovYTitul.KeyPress, Text_NaimenovanieYTitul.KeyPress, Text_VsegoListovXTitul.KeyPress, Text_NaimenovanieXTitul.KeyPress, Text_ShifrYTitul.KeyPress, Text_ShifrXTitul.KeyPress, Text_NomerListaYTitul.KeyPress, Text_NomerListaXTitul.KeyPress

        On Error Resume Next
        AutoTolkoCifra(e)
    End Sub

    ''' <summary>
    ''' Only text that is exactly empty is replaced. Text holding spaces or a lone minus sign is
    ''' left as it is, and check boxes are not changed.
    ''' </summary>
    Private Sub SubProverkaPustihDannih()
        On Error Resume Next
        ' Titul and Form3 share the same defaults, so the first 24 checks form two identical
        ' blocks of twelve.
        If Text_ShifrXTitul.Text = "" Then Text_ShifrXTitul.Text = "-61.5"
        If Text_ShifrYTitul.Text = "" Then Text_ShifrYTitul.Text = "4.5"
        If Text_NomerListaXTitul.Text = "" Then Text_NomerListaXTitul.Text = "-34"
        If Text_NomerListaYTitul.Text = "" Then Text_NomerListaYTitul.Text = "-61.5"
        If Text_VsegoListovXTitul.Text = "" Then Text_VsegoListovXTitul.Text = "-16.5"
        If Text_VsegoListovYTitul.Text = "" Then Text_VsegoListovYTitul.Text = "-61.5"
        If Text_NaimenovanieXTitul.Text = "" Then Text_NaimenovanieXTitul.Text = "-61.5"
        If Text_NaimenovanieYTitul.Text = "" Then Text_NaimenovanieYTitul.Text = "-34"
        If Text_NomerStraniciXTitul.Text = "" Then Text_NomerStraniciXTitul.Text = "-16.5"
        If Text_NomerStraniciYTitul.Text = "" Then Text_NomerStraniciYTitul.Text = "2.5"
        If Text_ReviziaXTitul.Text = "" Then Text_ReviziaXTitul.Text = "23"
        If Text_ReviziaYTitul.Text = "" Then Text_ReviziaYTitul.Text = "23"
        If Text_ShifrXForm3.Text = "" Then Text_ShifrXForm3.Text = "-61.5"
        If Text_ShifrYForm3.Text = "" Then Text_ShifrYForm3.Text = "4.5"
        If Text_NomerListaXForm3.Text = "" Then Text_NomerListaXForm3.Text = "-34"
        If Text_NomerListaYForm3.Text = "" Then Text_NomerListaYForm3.Text = "-61.5"
        If Text_VsegoListovXForm3.Text = "" Then Text_VsegoListovXForm3.Text = "-16.5"
        If Text_VsegoListovYForm3.Text = "" Then Text_VsegoListovYForm3.Text = "-61.5"
        If Text_NaimenovanieXForm3.Text = "" Then Text_NaimenovanieXForm3.Text = "-61.5"
        If Text_NaimenovanieYForm3.Text = "" Then Text_NaimenovanieYForm3.Text = "-34"
        If Text_NomerStraniciXForm3.Text = "" Then Text_NomerStraniciXForm3.Text = "-16.5"
        If Text_NomerStraniciYForm3.Text = "" Then Text_NomerStraniciYForm3.Text = "2.5"
        If Text_ReviziaXForm3.Text = "" Then Text_ReviziaXForm3.Text = "23"
        If Text_ReviziaYForm3.Text = "" Then Text_ReviziaYForm3.Text = "23"
        ' From here Form5 and Form6 use -37.5 and -53.5 for the Y values of VsegoListov and
        ' Naimenovanie. Form5 also uses -37.5 for NomerLista's Y.
        If Text_ShifrXForm5.Text = "" Then Text_ShifrXForm5.Text = "-61.5"
        If Text_ShifrYForm5.Text = "" Then Text_ShifrYForm5.Text = "4.5"
        If Text_NomerListaXForm5.Text = "" Then Text_NomerListaXForm5.Text = "-34"
        If Text_NomerListaYForm5.Text = "" Then Text_NomerListaYForm5.Text = "-37.5"
        If Text_VsegoListovXForm5.Text = "" Then Text_VsegoListovXForm5.Text = "-16.5"
        If Text_VsegoListovYForm5.Text = "" Then Text_VsegoListovYForm5.Text = "-37.5"
        If Text_NaimenovanieXForm5.Text = "" Then Text_NaimenovanieXForm5.Text = "-61.5"
        If Text_NaimenovanieYForm5.Text = "" Then Text_NaimenovanieYForm5.Text = "-53.5"
        If Text_NomerStraniciXForm5.Text = "" Then Text_NomerStraniciXForm5.Text = "-16.5"
        If Text_NomerStraniciYForm5.Text = "" Then Text_NomerStraniciYForm5.Text = "2.5"
        If Text_ReviziaXForm5.Text = "" Then Text_ReviziaXForm5.Text = "23"
        If Text_ReviziaYForm5.Text = "" Then Text_ReviziaYForm5.Text = "23"
        If Text_ShifrXForm6.Text = "" Then Text_ShifrXForm6.Text = "-61.5"
        If Text_ShifrYForm6.Text = "" Then Text_ShifrYForm6.Text = "4.5"
        ' Only the Form6 NomerLista pair falls back to -29 and 2.5 instead of the -34 X used by
        ' the other groups.
        If Text_NomerListaXForm6.Text = "" Then Text_NomerListaXForm6.Text = "-29"
        If Text_NomerListaYForm6.Text = "" Then Text_NomerListaYForm6.Text = "2.5"
        If Text_VsegoListovXForm6.Text = "" Then Text_VsegoListovXForm6.Text = "-16.5"
        If Text_VsegoListovYForm6.Text = "" Then Text_VsegoListovYForm6.Text = "-37.5"
        If Text_NaimenovanieXForm6.Text = "" Then Text_NaimenovanieXForm6.Text = "-61.5"
        If Text_NaimenovanieYForm6.Text = "" Then Text_NaimenovanieYForm6.Text = "-53.5"
        If Text_NomerStraniciXForm6.Text = "" Then Text_NomerStraniciXForm6.Text = "-16.5"
        If Text_NomerStraniciYForm6.Text = "" Then Text_NomerStraniciYForm6.Text = "2.5"
        If Text_ReviziaXForm6.Text = "" Then Text_ReviziaXForm6.Text = "23"
        If Text_ReviziaYForm6.Text = "" Then Text_ReviziaYForm6.Text = "23"
    End Sub

End Class
