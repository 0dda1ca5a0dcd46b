<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FAOknoPrint
    Inherits System.Windows.Forms.Form

    '============================================= ФОРМЫ

    'Требуется конструктору форм Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This field is declared Public and without WithEvents, unlike the others. No Handles clause
    ''' can bind to this ToolTip's events, and code in other assemblies can read or replace it.
    ''' </summary>
    Public ToolTip1 As System.Windows.Forms.ToolTip

    ''' <summary>
    ''' Rectangle is a structure, so this field starts as Rectangle.Empty. Reading it into another
    ''' variable makes a copy, so any change must be written back to this field.
    ''' </summary>
    Dim dragRect As Rectangle

    '============================================= ЗАПУСК И ЗАВЕРШЕНИЕ

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' On Error Resume Next skips any startup step that raises an error, and the remaining
        ' steps still run.
        On Error Resume Next

        ' The program name and version come from the assembly, and the settings folder name is set
        ' to the program name before PutiFailovSohranenia builds the settings paths.
        NamePrograma = My.Application.Info.AssemblyName
        VersionPrograma = My.Application.Info.Version.ToString
        NomerVersionPrograma = VersionPrograma
        NamePapkaINISaveOpen = NamePrograma

        'ПАПКА НАСТРОЕК И ПАПКА ТЕКУЩЕГО ПРОФИЛЯ
        Call PutiFailovSohranenia()
        ' The active profile starts as the main settings folder plus a backslash, the same string
        ' PutProfilia returns for ProfilOsnovnoi, so the profile handler can compare paths as
        ' plain strings.
        PutPapkaProfil = PutPapkaSaveOpenINI & "\"
        Call SubProverkaOldVersion()
        Call UstanovitRazdelitel()

        ' Filling the list sets the combo text to the remembered profile; when that selects a
        ' profile other than the main one, SelectedIndexChanged switches PutPapkaProfil before the
        ' settings are read just below.
        Call SubSpisokProfilei()

        'ЧИТАЕМ СОХРАНЁННЫЕ НАСТРОЙКИ
        Call SubPoluchitVseNastroiki()

        ' The window is set up only after every settings group has been read, and the settings
        ' window is prepared right after it.
        Call SubStartFormOknoPrint()
        Call FAOknoNastroika.SubStartFormFAOknoNastroika()

        ' These two flags are raised last, after all the loading steps above.
        ZapuskProgrammi = True
        IzmenitShablon = True
    End Sub

    ''' <summary>
    ''' Shown fires once the window is first on screen, so the printer and format check, the
    ''' templates, the start help and the news and update checks all run with the main window
    ''' visible.
    ''' </summary>
    Private Sub Form_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        On Error Resume Next
        'СПИСКИ ПРИНТЕРОВ И ФОРМАТОВ ПРИ ПЕРВОМ ЗАПУСКЕ, ЗАТЕМ ШАБЛОНЫ ПЕЧАТИ
        Call SubProverkaPervogoZapuskaPrinteriPoluchit()
        Call SubStartShablon()
        ' The start help window is prepared and shown as an owned window only while its box is
        ' ticked; Load has already read the settings by this point.
        If FOknoStartHelp.Check_ShowStart.Checked = True Then
            FOknoStartHelp.SubStartForm()
            FOknoStartHelp.Show(Me)
        End If
        Call StartNews()
        Call StartUpdate()
    End Sub

    Private Sub Form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        ' When ExitProgram is already True the handler returns at once, so neither the settings
        ' save nor CloseProgramm runs from here.
        If ExitProgram = True Then Exit Sub
        ' All settings are saved before CloseProgramm, and only when the save-on-close box is
        ' ticked.
        If FOknoNastrProgramm.Check_SaveAllNastrClose.Checked = True Then
            FOknoNastrModulINI.SubSohranitALLNastroiki()
        End If
        Call CloseProgramm()
    End Sub

    Private Sub Mnu_Exit_Click(sender As Object, e As EventArgs) Handles Mnu_Exit.Click
        On Error Resume Next
        ' Closing goes through FormClosing, so the menu exit gets the same save and close steps as
        ' the window's close button.
        Me.Close()
    End Sub

    Private Sub Mnu_Option_Click(sender As Object, e As EventArgs) Handles Mnu_Option.Click
        On Error Resume Next
        ' The main window stays disabled while the owned settings window is open; nothing in this
        ' handler enables it again.
        Me.Enabled = False
        FAOknoNastroika.Show(Me)
    End Sub

    Private Sub Mnu_About_Click(sender As Object, e As EventArgs) Handles Mnu_About.Click
        On Error Resume Next
        Me.Enabled = False
        FOknoOProgramme.Show(Me)
    End Sub

    '============================================= ПРОФИЛИ НАСТРОЕК
    'Профиль - папка файлов настроек: основной - папка настроек программы, другие - её подпапки в Profili.
    'Выбранный профиль помнится в Profil.ini папки настроек.
    Private Const PapkaProfilei As String = "\Profili\"
    ''' <summary>
    ''' FailProfil starts with a backslash so it is appended straight to PutPapkaSaveOpenINI;
    ''' ProfilOsnovnoi is both the list entry and the stored value for the main profile.
    ''' </summary>
    Private Const FailProfil As String = "\Profil.ini"
    Private Const ProfilOsnovnoi As String = "ProfilOsnovnoi"

    ''' <summary>
    ''' Rereads every settings group in a fixed order; it runs at startup and again after each
    ''' profile switch.
    ''' </summary>
    Private Sub SubPoluchitVseNastroiki()
        On Error Resume Next
        Call SubPoluchitNastroikiOknoNastrProgramm()
        Call SubPoluchitNastroikiOknoNastrObshii()
        Call SubPoluchitNastroikiOknoNastrUvedomlenie()
        Call SubPoluchitNastroikiOknoNastrDeystvie()
        Call SubPoluchitNastroikiOknoNastrOptionPrint()
        Call SubPoluchitNastroikiOknoNastrOtrezkiVRamki()
        Call SubPoluchitNastroikiOknoNastrPrintPDF()
        Call SubPoluchitNastroikiOknoNastrPUBLISH()
        Call SubPoluchitNastroikiOknoNastrAutoFolderPrint()
        Call SubPoluchitNastroikiOknoNastrREVERSStringFormat()
        Call SubPoluchitNastroikiOknoNastrShtamp()
        Call SubPoluchitNastroikiOknoNastrShtampFTitul()
        Call SubPoluchitNastroikiOknoNastrShtampF3()
        Call SubPoluchitNastroikiOknoNastrShtampF5()
        Call SubPoluchitNastroikiOknoNastrShtampF6()
        Call SubPoluchitNastroikiOknoNastrShtampFUser1()
        Call SubPoluchitNastroikiOknoNastrShtampFUser2()
        Call SubPoluchitNastroikiOknoNastrShtampTablica()
        Call SubPoluchitNastroikiOknoNastrShtampBlock()
        Call SubPoluchitNastroikiOknoNastrShtampSPDS()
        Call SubPoluchitFOknoStartHelp()
    End Sub

    ''' <summary>
    ''' Maps a profile name to its folder, always ending in a backslash: ProfilOsnovnoi gives the
    ''' settings folder plus \, while a name such as Work gives the settings folder plus
    ''' \Profili\Work\.
    ''' </summary>
    Private Function PutProfilia(ByVal Imia As String) As String
        If Imia = ProfilOsnovnoi Then Return PutPapkaSaveOpenINI & "\"
        Return PutPapkaSaveOpenINI & PapkaProfilei & Imia & "\"
    End Function

    'Список профилей из папок; выбирается запомненный
    Private Sub SubSpisokProfilei()
        On Error Resume Next
        ' The list is rebuilt from scratch with the main profile first, then one entry for each
        ' subfolder of Profili.
        Mnu_ProfilCombo.Items.Clear()
        Mnu_ProfilCombo.Items.Add(ProfilOsnovnoi)
        For Each Papka In New IO.DirectoryInfo(PutPapkaSaveOpenINI & PapkaProfilei).GetDirectories()
            Mnu_ProfilCombo.Items.Add(Papka.Name)
        Next
        ' The remembered name comes from Profil.ini in the main settings folder and defaults to
        ' the main profile; setting Text selects the matching entry and can raise
        ' SelectedIndexChanged.
        Mnu_ProfilCombo.Text = UniGetINI(PutPapkaSaveOpenINI & FailProfil, "Profil", "Profil", ProfilOsnovnoi)
        ' A stored name that matches no entry leaves SelectedIndex at -1, so the main profile is
        ' selected instead.
        If Mnu_ProfilCombo.SelectedIndex < 0 Then Mnu_ProfilCombo.Text = ProfilOsnovnoi
    End Sub

    Private Sub Mnu_ProfilCombo_Click(sender As Object, e As EventArgs) Handles Mnu_ProfilCombo.Click
        On Error Resume Next
        ' Each click rebuilds the list, so profile folders created outside the program appear;
        ' reselecting the active profile changes nothing because of the path check in
        ' SelectedIndexChanged.
        Call SubSpisokProfilei()
    End Sub

    Private Sub Mnu_ProfilCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Mnu_ProfilCombo.SelectedIndexChanged
        On Error Resume Next
        ' Nothing happens when no entry is selected or the chosen folder is already active;
        ' otherwise the folder is switched first, then the choice is saved and all settings are
        ' reread.
        If Mnu_ProfilCombo.SelectedIndex < 0 Or PutProfilia(Mnu_ProfilCombo.Text) = PutPapkaProfil Then Exit Sub
        PutPapkaProfil = PutProfilia(Mnu_ProfilCombo.Text)
        UniWriteINI(PutPapkaSaveOpenINI & FailProfil, "Profil", "Profil", Mnu_ProfilCombo.Text)
        Call SubPoluchitVseNastroiki()
    End Sub

    Private Sub Mnu_ProfilAdd_Click(sender As Object, e As EventArgs) Handles Mnu_ProfilAdd.Click
        On Error Resume Next
        ' A cancelled or blank InputBox leaves an empty name after Trim, which ends the handler.
        Dim Imia As String = Trim(InputBox(TXT_ProfilSelectNewName.Text, NamePrograma))
        If Imia = "" Then Exit Sub
        ' The duplicate test is an exact, case-sensitive match against the list entries.
        If Mnu_ProfilCombo.Items.Contains(Imia) Then
            TopMostMessageBox.Show(TXT_ProfilSuchestvuet.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' The folder is created before the entry is added, and setting Text to the new name then
        ' switches to this empty profile through SelectedIndexChanged.
        UnicodeSozdatFolder(PutProfilia(Imia))
        Mnu_ProfilCombo.Items.Add(Imia)
        Mnu_ProfilCombo.Text = Imia
        TopMostMessageBox.Show(TXT_ProfilSozdat.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub Mnu_ProfilDelete_Click(sender As Object, e As EventArgs) Handles Mnu_ProfilDelete.Click
        On Error Resume Next
        ' The main profile is the settings folder itself and is never deleted here.
        If Mnu_ProfilCombo.Text = ProfilOsnovnoi Then
            TopMostMessageBox.Show(TXT_ProfilNotDelete.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' The folder removed is PutPapkaProfil, the active profile's folder; setting Text to the
        ' main profile afterwards switches back and rereads the settings through
        ' SelectedIndexChanged.
        UnicodeDeleteFolder(PutPapkaProfil)
        Mnu_ProfilCombo.Items.Remove(Mnu_ProfilCombo.Text)
        Mnu_ProfilCombo.Text = ProfilOsnovnoi
        TopMostMessageBox.Show(TXT_ProfilDelete.Text, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
