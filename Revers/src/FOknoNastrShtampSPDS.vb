''' <summary>
''' Overrides two hooks. Saving hands off to the INI module. Defaults empty every text box in the
''' attributes frame and set three check boxes.
''' </summary>
Public Class FOknoNastrShtampSPDS

    Protected Overrides Sub SubSohranit()
        FOknoNastrModulINI.SubSohranitNastroikiOknoNastrShtampSPDS()
    End Sub

    Protected Overrides Sub SubDefault()
        For Each Ctrl As Control In Frame_Atributi.Controls
            If TypeOf Ctrl Is TextBox Then Ctrl.Text = ""
        Next
        Check_AutoMashtabSPDS.Checked = True
        Check_SPDSShtampOtdelnimBlokom.Checked = False
        Check_SPDSShtampOtdelnimiTekstami.Checked = False
    End Sub
End Class
