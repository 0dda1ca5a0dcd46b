''' <summary>
''' Dialog listing the templates in ShabloniPamiat. Opening one writes its name into
''' FAOknoShablon.Combo_Shabloni and closes the dialog; deleting one removes it from the INI files
''' and rebuilds the list.
''' </summary>
Public Class FAOknoShablonVibor

    'ВЫБОР ШАБЛОНА ДЛЯ ОКНА ШАБЛОНА И УДАЛЕНИЕ ШАБЛОНОВ
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        On Error Resume Next
        SubZapolnitSpisok()
    End Sub

    Private Sub SubZapolnitSpisok()
        On Error Resume Next
        ' Names are reloaded from the list file first, so the list box shows what is stored on
        ' disk.
        SubPoluchitSpisokShablonov()
        ListBox_Shabloni.Items.Clear()
        For Each Shablon As ShablPamiat In ShabloniPamiat
            ListBox_Shabloni.Items.Add(Shablon.ShablonName)
        Next
        ' Preselects the template shown in the template window; IndexOf gives -1, meaning no
        ' selection, when that name is not listed.
        ListBox_Shabloni.SelectedIndex = ListBox_Shabloni.Items.IndexOf(FAOknoShablon.Combo_Shabloni.Text)
    End Sub

    Private Sub Button_Otkrit_Click(sender As Object, e As EventArgs) Handles Button_Otkrit.Click, ListBox_Shabloni.DoubleClick
        On Error Resume Next
        ' A double-click shares this handler; without a selection it does nothing.
        If ListBox_Shabloni.SelectedIndex < 0 Then Exit Sub
        FAOknoShablon.Combo_Shabloni.Text = ListBox_Shabloni.SelectedItem.ToString
        Me.Close()
    End Sub

    Private Sub Button_Udalit_Click(sender As Object, e As EventArgs) Handles Button_Udalit.Click
        On Error Resume Next
        If ListBox_Shabloni.SelectedIndex < 0 Then Exit Sub
        SubUdalitShablon(ListBox_Shabloni.SelectedItem.ToString)
        SubZapolnitSpisok()
    End Sub

End Class
