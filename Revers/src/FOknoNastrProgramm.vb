#Region "INFORMATION ABOUT MODULE"
'Module - FOknoNastrProgramm
#End Region
''' <summary>
''' Settings window for program options; Default only changes the checkboxes shown, and Save applies
''' the startup choice and writes the settings.
''' </summary>
Public Class FOknoNastrProgramm
    '-----------------------------------------------------------------------------------------
    '                       VARIABLE (общие переменные)
    '-----------------------------------------------------------------------------------------
    Dim UserFormInitialize As Boolean = False
    '================================

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        ' Set only after InitializeComponent, so CheckStateChanged events raised while the
        ' designer code assigns initial check states still see False.
        UserFormInitialize = True
    End Sub

    '==============    INITIALIZE TABLE    ========================================
    Private Sub Form_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Each handler uses On Error Resume Next, so a failing statement is skipped silently and
        ' the following steps still run.
        On Error Resume Next

        ' Puts the window at the top-left corner of the screen every time it loads.
        Me.Location = New Point(0, 0)
    End Sub

    '==============    COMMANDBUTTON    ========================================
    Private Sub Button_Default_Click(sender As System.Object, e As System.EventArgs) Handles Button_Default.Click
        On Error Resume Next

        ' Only the controls on the form change here; nothing is stored until Save is clicked.
        Check_Avtozapusk.Checked = False
        Check_SvernutAvtozapusk.Checked = False
        Check_ProverkaObnovlenia.Checked = True
        Check_SaveKoordinatiOknoPrint.Checked = True
        Check_SaveAllNastrClose.Checked = False
        Check_PoverhVsehFZagruzka.Checked = True
        Check_ZakritFailPoslePechati.Checked = False
        Check_OknoProverkaPUBLISH.Checked = True
        Check_PredupreditUdalitStroka.Checked = True
        Check_ScrollFullTabl.Checked = False
        FOknoMSG.MessageSetingsDefault(Text)
    End Sub

    Private Sub Button_Save_Click(sender As System.Object, e As System.EventArgs) Handles Button_Save.Click
        On Error Resume Next

        ' Exactly one of the two startup calls runs, chosen by the checkbox state.
        If Check_Avtozapusk.Checked = False Then
            Call DeleteFromStartup()
        End If
        If Check_Avtozapusk.Checked = True Then
            Call AddToStartup()
        End If
        '====== Сохраняет настройки
        FailININeZapisan = Nothing
        FOknoNastrModulINI.SubSohranitNastroikiOknoNastrProgramm()
        FOknoMSG.MessageSetingsSave(Text)
    End Sub

    '==============    CHECKBOXCHANGE    ========================================
    Private Sub Check_PoverhVsehFZagruzka_CheckStateChanged(sender As Object, e As System.EventArgs) Handles Check_PoverhVsehFZagruzka.CheckStateChanged
        On Error Resume Next
        If UserFormInitialize = False Then
        End If
    End Sub

    '==============    COMMBN-BUTTON    ========================================
    Private Sub Button_ShowStartHelp_Click(sender As System.Object, e As System.EventArgs) Handles Button_ShowStartHelp.Click
        On Error Resume Next

        FOknoStartHelp.SubStartForm()
        ' The form is disabled before the help window opens with it as owner, and it stays
        ' disabled until Enabled is set back to True elsewhere.
        Enabled = False
        FOknoStartHelp.Show(Me)
    End Sub

    Private Sub Button_ShowNews_Click(sender As System.Object, e As System.EventArgs) Handles Button_ShowNews.Click
        On Error Resume Next
        StartNews()
    End Sub
End Class
