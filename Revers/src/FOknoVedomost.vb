' Partial code of the form that edits the settings for the statement table and lets the user save
' them, restore defaults, insert the table or export it to Excel. The handlers only gather input
' and pass work to routines defined elsewhere in the class or program. Every handler starts with
' On Error Resume Next, so a failing statement is skipped and the remaining steps still run. The
' reset handler relies on a fixed order: clear, set fixed choices, blank sizes, refill, then
' refresh.
Imports System.Runtime.InteropServices.Marshal

Partial Public Class FOknoVedomost
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stays False while InitializeComponent runs and becomes True only after it returns, so code
    ''' that reads it during control setup sees False.
    ''' </summary>
    Dim UserFormInitialize As Boolean = False

    Public WithEvents Button_ExportExcel As System.Windows.Forms.Button
    Public WithEvents Text_RazrivVisota As System.Windows.Forms.TextBox
    Public WithEvents Check_VstavitText As System.Windows.Forms.CheckBox
    Public WithEvents Check_RazrivPovtorVerh As System.Windows.Forms.CheckBox
    Public WithEvents Text_RazrivInterval As System.Windows.Forms.TextBox
    Public WithEvents Option_RazrivVlevo As System.Windows.Forms.RadioButton
    Public WithEvents Option_RazrivCentr As System.Windows.Forms.RadioButton
    Public WithEvents Option_RazrivVpravo As System.Windows.Forms.RadioButton
    Public WithEvents Check_Razriv As System.Windows.Forms.CheckBox
    Public WithEvents TXT_RazrivVisota As System.Windows.Forms.Label
    Public WithEvents TXT_RazrivInterval As System.Windows.Forms.Label
    Public WithEvents Frame_Razriv As System.Windows.Forms.GroupBox
    Public WithEvents Check_RazdelitStroku As System.Windows.Forms.CheckBox
    Public WithEvents Check_UchetPosleduusihListov As System.Windows.Forms.CheckBox
    Public WithEvents Text_Mashtab As System.Windows.Forms.TextBox
    Public WithEvents Check_PerenosStrok As System.Windows.Forms.CheckBox
    Public WithEvents Check_UchetBezNomer As System.Windows.Forms.CheckBox
    Public WithEvents Check_UchetBezNaimenovania As System.Windows.Forms.CheckBox
    Public WithEvents Check_UchetVseh As System.Windows.Forms.CheckBox
    Public WithEvents Button_Vstavit As System.Windows.Forms.Button
    Public WithEvents Text_AutoPerenos As System.Windows.Forms.TextBox
    Public WithEvents TXT_MashtabVstavka As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerNonUserCode()>
    Public Sub New()
        InitializeComponent()
        UserFormInitialize = True
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            ' Designer-created components are released only on an explicit Dispose, not from the
            ' finalizer path.
            If components IsNot Nothing Then components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Private Sub Button_Save_Click(sender As Object, e As EventArgs) Handles Button_Save.Click
        On Error Resume Next
        ' Cleared right before saving, so a value left from an earlier attempt does not carry into
        ' this one.
        FailININeZapisan = Nothing
        SubSohranitNastroikiVedomost()
        ' Because of On Error Resume Next, the confirmation still appears even if the save call
        ' raised an error.
        FOknoMSG.MessageSetingsSave(Me.Text)
    End Sub

    Private Sub Button_Default_Click(sender As Object, e As EventArgs) Handles Button_Default.Click
        On Error Resume Next
        For Each Check As CheckBox In {Check_UchetBezNomer, Check_UchetBezNaimenovania, Check_UchetVseh, Check_UchetShifr, Check_TitulAsForm3,
                                       Check_PerenosStrok, Check_RazdelitStroku, Check_Razriv, Check_RazrivPovtorVerh, Check_VstavitText, Check_AddShifr,
                                       Check_ViravnivanieCol, Check_OtstupGorizont, Check_OtstupVertical, Check_Granici, Check_TextStyle, Check_TextFont,
                                       Check_TextKursiv, Check_UgolNaklon, Check_StepenSzatia, Check_OchistitAtribut, Check_DobavitTolkoEstSledusii, Check_DobavitNomerLista}
            ' Everything is cleared first so the few options set just below end up as the only
            ' checked ones.
            Check.Checked = False
        Next
        ' Not in the cleared list, so the reset turns it on rather than off.
        Check_UchetPosleduusihListov.Checked = True
        Option_RazrivVpravo.Checked = True
        Option_ViravListCentr.Checked = True
        Option_ViravNameLevo.Checked = True
        Option_ViravPrimCentr.Checked = True
        'Пустые размеры получают свои значения по умолчанию
        For Each Pole As TextBox In {Text_ShirinaStolbecList, Text_ShirinaStolbecName, Text_ShirinaStolbecPrim, Text_VisotaStrokNazvanie, Text_VisotaStrokZagolovok,
                                     Text_VisotaStrokStroki, Text_VisotaTextNazvanie, Text_VisotaTextZagolovok, Text_VisotaTextStroki, Text_Mashtab}
            ' The fields are blanked on purpose so that the check below treats them as empty and
            ' refills them.
            Pole.Text = ""
        Next
        SubProverkaPustihDannih()
        ' Runs the scale field's leave logic directly, as if the user had left the field, once its
        ' default is back in place.
        Text_Mashtab_Leave(Text_Mashtab, e)
        FOknoMSG.MessageSetingsDefault(Me.Text)
        ' Refreshes only after every control holds its reset value.
        SubObnovitVedomost()
    End Sub

    Private Sub Button_Vstavit_Click(sender As Object, e As EventArgs) Handles Button_Vstavit.Click
        On Error Resume Next
        SubVstavitVedomost()
    End Sub

    Private Sub Button_ExportExcel_Click(sender As Object, e As EventArgs) Handles Button_ExportExcel.Click
        On Error Resume Next
        SubExportExcel(Tablica)
    End Sub

End Class
