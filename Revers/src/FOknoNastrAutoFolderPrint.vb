''' <summary>
''' Settings form for automatic printing from a folder and for what happens to files afterwards.
''' Guarded handlers ignore events until the constructor finishes. The auto-print checkbox mirrors
''' its state onto the checkbox of the same name on FAOknoPrint. Both browse buttons accept a picked
''' folder only if it passes UnicodeNaitiPapku. The save-location options decide which destination
''' inputs are editable. Save writes the settings through FOknoNastrModulINI, Default restores fixed
''' values, and each then reports through FOknoMSG.
''' </summary>
Public Class FOknoNastrAutoFolderPrint
    Dim UserFormInitialize As Boolean = False

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        ' Set only after InitializeComponent, so CheckedChanged events raised while the designer
        ' code assigns initial values return early in the handlers that test this flag.
        UserFormInitialize = True
    End Sub

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next ' ошибка
        Me.Location = New Point(0, 0)
    End Sub

    Private Sub Check_AutoFolderPrint_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Check_AutoFolderPrint.CheckedChanged
        On Error Resume Next ' ошибка
        If UserFormInitialize = False Then Exit Sub
        ' Copies either state, so the two checkboxes stay in step whichever way the user toggles
        ' this one.
        If Check_AutoFolderPrint.Checked = True Then FAOknoPrint.Check_AutoFolderPrint.Checked = True
        If Check_AutoFolderPrint.Checked = False Then FAOknoPrint.Check_AutoFolderPrint.Checked = False
    End Sub

    Private Sub Button_ViborPutFolderPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_ViborPutFolderPrint.Click
        On Error Resume Next ' ошибка
        Dim textDown As String = Text_PutFolderPrint.Text
        ' A path that fails UnicodeNaitiPapku is not passed on, so the dialog opens with an empty
        ' start folder instead.
        If UnicodeNaitiPapku(textDown) = False Then textDown = ""
        Dim strFile As String = ClassFolderSelectDialog.Show(Me.Handle, textDown, TXT_SelectFolder.Text).FileName
        ' An empty FileName means no folder was returned, and the field keeps its previous text.
        If strFile = "" Then Exit Sub
        If UnicodeNaitiPapku(strFile) Then
            Text_PutFolderPrint.Text = strFile
        Else
            ' A returned path that fails the check leaves the field unchanged and shows an error
            ' box.
            TopMostMessageBox.Show(TXT_FolderNotFound.Text, MyBase.Text, MessageBoxButtons.OK, MessageBoxIcon.Error) ' сообщение 
        End If
    End Sub

    Private Sub ProverkaAutoTolkoCifra_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_PeriodProverka.KeyPress
        On Error Resume Next ' ошибка
        AutoTolkoCifra(e)
    End Sub

    Private Sub Option_SaveFileVozle_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Option_SaveFileVozle.CheckedChanged
        On Error Resume Next ' ошибка
        If UserFormInitialize = False Then Exit Sub
        ' This option disables all three destination inputs, as the delete option does.
        Text_PutSaveKuda.Enabled = False
        Button_ViborSaveKuda.Enabled = False
        Text_NamePapkaSave.Enabled = False
    End Sub
    ''' <summary>
    ''' Unlike Option_SaveFileVozle, this handler and the next two have no UserFormInitialize test,
    ''' so they also run during initialization.
    ''' </summary>
    Private Sub Option_SaveFileToFolder_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Option_SaveFileToFolder.CheckedChanged
        Text_PutSaveKuda.Enabled = True
        Button_ViborSaveKuda.Enabled = True
        Text_NamePapkaSave.Enabled = False
    End Sub
    Private Sub Option_SaveFileToSubFolder_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Option_SaveFileToSubFolder.CheckedChanged
        Text_PutSaveKuda.Enabled = False
        Button_ViborSaveKuda.Enabled = False
        Text_NamePapkaSave.Enabled = True
    End Sub

    Private Sub Option_SaveFileDelete_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Option_SaveFileDelete.CheckedChanged
        Text_PutSaveKuda.Enabled = False
        Button_ViborSaveKuda.Enabled = False
        Text_NamePapkaSave.Enabled = False
    End Sub

    ''' <summary>
    ''' Same browse pattern as the print-folder button, applied to the save destination field.
    ''' </summary>
    Private Sub Button_ViborSaveKuda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_ViborSaveKuda.Click
        On Error Resume Next ' ошибка
        Dim textDown As String = Text_PutSaveKuda.Text
        If UnicodeNaitiPapku(textDown) = False Then textDown = ""
        Dim strFile As String = ClassFolderSelectDialog.Show(Me.Handle, textDown, TXT_SelectFolder.Text).FileName
        If strFile = "" Then Exit Sub
        If UnicodeNaitiPapku(strFile) Then
            Text_PutSaveKuda.Text = strFile
        Else
            TopMostMessageBox.Show(TXT_FolderNotFound.Text, MyBase.Text, MessageBoxButtons.OK, MessageBoxIcon.Error) ' сообщение 
        End If
    End Sub

    Private Sub Button_Save_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Save.Click
        On Error Resume Next ' ошибка
        FailININeZapisan = Nothing
        FOknoNastrModulINI.SubSohranitNastroikiOknoNastrAutoFolderPrint()
        ' Under On Error Resume Next this message is still shown if the save routine raises an
        ' error.
        FOknoMSG.MessageSetingsSave(MyBase.Text)
    End Sub

    Private Sub Button_Default_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Default.Click
        On Error Resume Next ' ошибка
        ' Assignments here raise the CheckedChanged handlers when a value actually changes, so
        ' unchecking also unchecks FAOknoPrint's checkbox, and selecting Option_SaveFileVozle
        ' disables the destination inputs.
        Check_AutoFolderPrint.Checked = False
        Text_PutFolderPrint.Text = "Выбор центрового файла"
        Option_KudaPrintPrint.Checked = True
        Text_PeriodProverka.Text = "01" ' 1 секунда
        Option_SaveFileVozle.Checked = True
        Text_PutSaveKuda.Text = "Выбор центрового файла"
        Text_NamePapkaSave.Text = "РАБОЧАЯ ПАПКА"
        FOknoMSG.MessageSetingsDefault(MyBase.Text)
    End Sub
End Class
