''' <summary>
''' Saving is handed to an INI module routine; reset blanks the attribute boxes and sets each option
''' check box to a fixed state.
''' </summary>
Public Class FOknoNastrShtampBlock

    Protected Overrides Sub SubSohranit()
        FOknoNastrModulINI.SubSohranitNastroikiOknoNastrShtampBlock()
    End Sub

    Protected Overrides Sub SubDefault()
        ' Only direct children of Frame_Atributi are visited, so a text box nested in another
        ' container inside it keeps its text.
        For Each Ctrl As Control In Frame_Atributi.Controls
            If TypeOf Ctrl Is TextBox Then Ctrl.Text = ""
        Next
        Check_Shifr.Checked = True
        Check_NomerLista.Checked = True
        Check_VsegoListov.Checked = True
        Check_Naimenovanie.Checked = True
        Check_NomerStranici.Checked = True
        Check_Revizia.Checked = False
        Check_ShtampOtdelnimBlokom.Checked = False
        Check_TolkoVneshiiRamka.Checked = False
    End Sub
End Class
