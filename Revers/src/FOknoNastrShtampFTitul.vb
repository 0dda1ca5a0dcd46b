' Form for the stamp and title-block settings. SubStartFormFOknoNastrShtamp sets six feature check
' boxes from ActivLang, and the Load handler pins the form to the top-left corner. Each time the
' form loses focus, SubProverkaPustihDannih puts a default string into every empty coordinate or
' size text box. The check boxes and the other text boxes it uses are not declared among the
' fields below.
Partial Public Class FOknoNastrShtampFTitul
    Inherits System.Windows.Forms.Form

    Public WithEvents Picture_Verh As PictureBox
    Public WithEvents Picture_Niz As PictureBox
    Public WithEvents Text_ShifrRadY As TextBox
    Public WithEvents Text_NaimenovanieRadY As TextBox
    Public WithEvents Text_NomerStraniciRadY As TextBox
    Public WithEvents TXT_CoordH As Label
    Public WithEvents Text_NomerListaRadY As TextBox
    Public WithEvents Text_VsegoListovRadY As TextBox

    ''' <summary>
    ''' For ActivLang "RU", "CZ" or "DE", all six check boxes are cleared. Any other value,
    ''' including an empty string, checks all six.
    ''' </summary>
    Public Sub SubStartFormFOknoNastrShtamp()
        ' With On Error Resume Next, a failing assignment is skipped and the remaining check boxes
        ' are still set.
        On Error Resume Next

        If ActivLang = "RU" Then
            GoTo LBL_DONT_LOAD_LISTS
        ElseIf ActivLang = "CZ" Then
            GoTo LBL_DONT_LOAD_LISTS
        ElseIf ActivLang = "DE" Then
            GoTo LBL_DONT_LOAD_LISTS
        Else
            GoTo LBL_LOAD_LISTS
        End If

' The Exit Sub at the end of this block keeps control from falling through into LBL_LOAD_LISTS,
' which would re-check every box.
LBL_DONT_LOAD_LISTS:
        Check_Shifr.Checked = False
        Check_NomerLista.Checked = False
        Check_VsegoListov.Checked = False
        Check_Naimenovanie.Checked = False
        Check_NomerStranici.Checked = False
        Check_Revizia.Checked = False
        Exit Sub

LBL_LOAD_LISTS:
        Check_Shifr.Checked = True
        Check_NomerLista.Checked = True
        Check_VsegoListov.Checked = True
        Check_Naimenovanie.Checked = True
        Check_NomerStranici.Checked = True
        Check_Revizia.Checked = True

    End Sub


    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        On Error Resume Next
        ' (0, 0) is the top-left corner of the screen, or of the parent container if the form is
        ' hosted inside one.
        Me.Location = New Point(0, 0)

    End Sub

    Private Sub Form_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus 'Потеря фокуса

        ' Each time the form loses focus, any field the user left blank is refilled with its
        ' default.
        Call SubProverkaPustihDannih()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Each field is tested on its own, and only an exactly empty Text is replaced. Whitespace or
    ''' non-numeric input stays as typed, and defaults are written as strings with a period as the
    ''' decimal separator.
    ''' </summary>
    Private Sub SubProverkaPustihDannih()

        On Error Resume Next

        If Text_StampVisota.Text = "" Then
            Text_StampVisota.Text = "0.59"
        End If

        If Text_StampDopusk.Text = "" Then
            Text_StampDopusk.Text = "0.07"
        End If

        'Шифр
        If Text_ShifrX.Text = "" Then
            Text_ShifrX.Text = "0.84"
        End If
        If Text_ShifrY.Text = "" Then
            Text_ShifrY.Text = "-0.17"
        End If
        If Text_ShifrRadX.Text = "" Then
            Text_ShifrRadX.Text = "0.07"
        End If

        'Номер листа
        If Text_NomerListaX.Text = "" Then
            Text_NomerListaX.Text = "11.48"
        End If
        If Text_NomerListaY.Text = "" Then
            Text_NomerListaY.Text = "-0.19"
        End If
        If Text_NomerListaRadX.Text = "" Then
            Text_NomerListaRadX.Text = "0.07"
        End If

        'ВСЕГО листов
        If Text_VsegoListovX.Text = "" Then
            Text_VsegoListovX.Text = "1.39"
        End If
        If Text_VsegoListovY.Text = "" Then
            Text_VsegoListovY.Text = "-0.19"
        End If
        If Text_VsegoListovRadX.Text = "" Then
            Text_VsegoListovRadX.Text = "0.07"
        End If

        'Наименование
        If Text_NaimenovanieX.Text = "" Then
            Text_NaimenovanieX.Text = "0.35"
        End If
        If Text_NaimenovanieY.Text = "" Then
            Text_NaimenovanieY.Text = "0.68"
        End If
        If Text_NaimenovanieRadX.Text = "" Then
            Text_NaimenovanieRadX.Text = "0.11"
        End If

        'Номер страницы
        If Text_NomerStraniciX.Text = "" Then
            Text_NomerStraniciX.Text = "0.78"
        End If

        If Text_NomerStraniciY.Text = "" Then
            Text_NomerStraniciY.Text = "0.26"
        End If

        If Text_NomerStraniciRadX.Text = "" Then
            Text_NomerStraniciRadX.Text = "0.12"
        End If

        'Ревизия
        If Text_ReviziaX.Text = "" Then
            ' All three revision fields share the default -2.53, unlike the other groups, which
            ' use separate X, Y and RadX values.
            Text_ReviziaX.Text = "-2.53"
        End If

        If Text_ReviziaY.Text = "" Then
            Text_ReviziaY.Text = "-2.53"
        End If

        If Text_ReviziaRadX.Text = "" Then
            Text_ReviziaRadX.Text = "-2.53"
        End If
    End Sub

End Class
