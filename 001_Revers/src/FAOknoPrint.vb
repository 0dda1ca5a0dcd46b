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
        On Error Resume Next

        NamePrograma = My.Application.Info.AssemblyName
        VersionPrograma = My.Application.Info.Version.ToString
        NomerVersionPrograma = VersionPrograma
        NamePapkaINISaveOpen = NamePrograma

        'ПАПКА НАСТРОЕК И ПАПКА ТЕКУЩЕГО ПРОФИЛЯ
        Call PutiFailovSohranenia()
        PutPapkaProfil = PutPapkaSaveOpenINI & "\"
        Call SubProverkaOldVersion()
        Call UstanovitRazdelitel()

        'ЧИТАЕМ СОХРАНЁННЫЕ НАСТРОЙКИ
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

        Call SubStartFormOknoPrint()
        Call FAOknoNastroika.SubStartFormFAOknoNastroika()

        ZapuskProgrammi = True
        IzmenitShablon = True
    End Sub

    Private Sub Form_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        On Error Resume Next
        'СПИСКИ ПРИНТЕРОВ И ФОРМАТОВ ПРИ ПЕРВОМ ЗАПУСКЕ, ЗАТЕМ ШАБЛОНЫ ПЕЧАТИ
        Call SubProverkaPervogoZapuskaPrinteriPoluchit()
        Call SubStartShablon()
        If FOknoStartHelp.Check_ShowStart.Checked = True Then
            FOknoStartHelp.SubStartForm()
            FOknoStartHelp.Show(Me)
        End If
        Call StartNews()
        Call StartUpdate()
    End Sub

    Private Sub Form_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        If ExitProgram = True Then Exit Sub
        If FOknoNastrProgramm.Check_SaveAllNastrClose.Checked = True Then
            FOknoNastrModulINI.SubSohranitALLNastroiki()
        End If
        Call CloseProgramm()
    End Sub

    Private Sub Mnu_Exit_Click(sender As Object, e As EventArgs) Handles Mnu_Exit.Click
        On Error Resume Next
        Call CloseProgramm()
    End Sub
End Class
