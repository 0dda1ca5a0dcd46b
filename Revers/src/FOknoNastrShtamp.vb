Option Explicit On
Option Strict On

Public Class FOknoNastrShtamp

    ''' <summary>
    ''' False while InitializeComponent runs and set True right after it in the constructor, so it
    ''' marks a fully built form.
    ''' </summary>
    Private UserFormInitialize As Boolean = False

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        UserFormInitialize = True
    End Sub

#Region "Подпрограмма"

    Public Sub SubStartFormFOknoNastrShtamp()

        On Error Resume Next

        ' For ActivLang RU, BY or KZ the bottom-offset checkbox is switched on, and its
        ' CheckedChanged handler then shows the related options; other languages keep the current
        ' state.
        If (ActivLang = "RU") Or (ActivLang = "BY") Or (ActivLang = "KZ") Then
            Me.Check_OtstupSnizuRamki.Checked = True
        End If


    End Sub

#End Region

#Region "Загрузка и закрытие формы и выбор проекта на шаблоне"

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        On Error Resume Next
        '*****************************

        Me.Location = New Point(0, 0)

    End Sub

    ''' <summary>
    ''' Both option buttons share this handler; the width field is editable unless
    ''' Option_ShtampShirinaNE185 is chosen.
    ''' </summary>
    Private Sub OptionShtampShirinaChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
     Handles Option_ShtampShirina.CheckedChanged, Option_ShtampShirinaNE185.CheckedChanged

        On Error Resume Next
        '**********************

        If Me.Option_ShtampShirinaNE185.Checked Then
            Text_ShtampShirina.Enabled = False
        Else
            Text_ShtampShirina.Enabled = True
        End If


    End Sub

    ''' <summary>
    ''' Both numeric text boxes share this filter, which passes each keypress to AutoTolkoCifra.
    ''' </summary>
    Private Sub ProverkaAutoTolkoCifra_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text_ShtampShirina.KeyPress, Text_PoiskStampOtstup.KeyPress

        On Error Resume Next
        ModulAPI.AutoTolkoCifra(e)

    End Sub


#End Region

#Region "Обработка чекбоксов"

    ''' <summary>
    ''' The two offset options and their two pictures are shown only while the checkbox is on.
    ''' </summary>
    Private Sub Check_OtstupSnizuRamki_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_OtstupSnizuRamki.CheckedChanged

        On Error Resume Next
        '*******************

        If Check_OtstupSnizuRamki.Checked = True Then
            Option_OtstupSnizuSleva.Visible = True
            Option_OtstupSnizuSprava.Visible = True
            Picture_OtstupSnizuSleva.Visible = True
            Picture_OtstupSnizuSprava.Visible = True
        Else
            Option_OtstupSnizuSleva.Visible = False
            Option_OtstupSnizuSprava.Visible = False
            Picture_OtstupSnizuSleva.Visible = False
            Picture_OtstupSnizuSprava.Visible = False
        End If


    End Sub

#End Region

#Region "Обработка нажатия кнопок"

    ''' <summary>
    ''' Checking Option_ShtampShirina fires OptionShtampShirinaChanged, which re-enables the width
    ''' field. Check_OtstupSnizuRamki and Text_ShtampShirina are not reset here.
    ''' </summary>
    Private Sub Button_Default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Default.Click

        On Error Resume Next
        '**********************

        Me.Check_ShtampSozdanLinia.Checked = True
        Me.Check_ShtampSozdanBlock.Checked = True
        Me.Check_ShtampSozdanTablica.Checked = False

        Me.Option_OtstupSnizuSleva.Checked = True
        Me.Option_OtstupSnizuSprava.Checked = False
        Me.Option_ShtampShirinaNE185.Checked = False
        Me.Option_ShtampShirina.Checked = True

        Me.Text_PoiskStampOtstup.Text = "10"


        FOknoMSG.MessageSetingsDefault(Me.Text)

    End Sub

    Private Sub Button_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Save.Click

        On Error Resume Next
        '***********************

        FailININeZapisan = Nothing
        Call FOknoNastrModulINI.SubSohranitNastroikiOknoNastrShtamp()


        FOknoMSG.MessageSetingsSave(Me.Text)


    End Sub

#End Region

End Class
