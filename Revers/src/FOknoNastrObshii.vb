''' <summary>
''' Settings panel whose save hook writes through SubSohranitNastroikiOknoNastrObshii and whose
''' defaults hook resets its checkboxes and options to fixed values.
''' </summary>
Public Class FOknoNastrObshii

    Protected Overrides Sub SubSohranit()
        FOknoNastrModulINI.SubSohranitNastroikiOknoNastrObshii()
    End Sub

    Protected Overrides Sub SubDefault()
        Check_UpdateTablPrint.Checked = True
        Check_IgnorDublicatRamka.Checked = True
        Check_UchetMashtabDopusk.Checked = True
        Check_AutoViewportOffOn.Checked = False
        Option_ZamenaCpecSimvolNaProbel.Checked = True
        Check_TablDragDropActiv.Checked = False
        Radio_TablDragDropOpenFindPrint.Checked = True
    End Sub
End Class
