' Settings window whose handlers pass the form itself to shared routines: Default calls
' SubShtampPoUmolchaniu with False, while Save and losing focus call it with True. Save then
' clears FailININeZapisan, runs the module's save routine and shows a save message.
Partial Public Class FOknoNastrShtampF6
    Inherits System.Windows.Forms.Form

#Region "Вспомогательные процедуры для форм"
    ''' <summary>
    ''' Becomes True only after InitializeComponent returns in the constructor, so it stays False
    ''' while the controls are being built.
    ''' </summary>
    Private UserFormInitialize As Boolean = False
#End Region

    Public WithEvents Text_StampDopusk As System.Windows.Forms.TextBox
    Public WithEvents Check_PoiskStampForm6 As System.Windows.Forms.CheckBox
    Public WithEvents Text_StampVisota As System.Windows.Forms.TextBox
    Public WithEvents Frame_Forma6 As System.Windows.Forms.GroupBox
    Public WithEvents Button_Default As System.Windows.Forms.Button
    Public WithEvents Button_Save As System.Windows.Forms.Button
    Public WithEvents Frame_PoiskShtamp As System.Windows.Forms.GroupBox

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        UserFormInitialize = True
    End Sub

    'Она переопределяется для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub Form_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Errors are skipped, so a failure in positioning or in the shared call does not stop the
        ' form from loading.
        On Error Resume Next
        Location = New Point(0, 0)
        SubPoliaTolkoCifri(Me)
    End Sub

    Private Sub Form_LostFocus(sender As Object, e As EventArgs) Handles Me.LostFocus
        ' Unlike the button handlers, this handler has no error guard.
        SubShtampPoUmolchaniu(Me, True)
    End Sub

    Private Sub Button_Default_Click(sender As Object, e As EventArgs) Handles Button_Default.Click
        On Error Resume Next
        SubShtampPoUmolchaniu(Me, False)
        FOknoMSG.MessageSetingsDefault(Me.Text)
    End Sub

    Private Sub Button_Save_Click(sender As Object, e As EventArgs) Handles Button_Save.Click
        On Error Resume Next
        SubShtampPoUmolchaniu(Me, True)
        ' Cleared before the save routine runs, so that routine starts with it as Nothing.
        FailININeZapisan = Nothing
        FOknoNastrModulINI.SubSohranitNastroikiOknoNastrShtampF6()
        FOknoMSG.MessageSetingsSave(Me.Text)
    End Sub

End Class
