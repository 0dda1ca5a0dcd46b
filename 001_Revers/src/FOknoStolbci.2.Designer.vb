Partial Class FOknoStolbci
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Public WithEvents Check_StolbecZadanie As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecNomerStroka As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecNomerStranici As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecNameBlokU As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecNameBlok As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecShifr As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecVsegoListov As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecNomerLista As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecShtampForma As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecPokazatRamku As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecAtribut10 As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecNameDoc As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecNameVkladka As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecFormatLista As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecPechatIliNet As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecPechatNaListe As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecPrinter As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecStilPechati As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecMashtabPechati As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecSmecheniePechati As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecNaimenovanie As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecPerevorotLista As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecKolichestvo As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecAtribut3 As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecAtribut2 As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecAtribut1 As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecOrientaciaLista As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecAtribut4 As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecAtribut5 As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecAtribut6 As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecAtribut7 As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecAtribut8 As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecAtribut9 As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecIDRamkaREVERSFORMAT As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecIDRamka As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecNomerNameDoc As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecNomerVkladka As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecIDRamkaBlock As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecMashtabSPDSCSOFT As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecMashtabRamki As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecDrawingFolder As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecOtstupSnizuRamki As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecIDRamkaSPDSCSOFT As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecVisotaNomerStranici As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecStilNomerStranici As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecVisotaShifr As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecStilShifr As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecVisotaNaimenovanie As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecStilNaimenovanie As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecVisotaVsegoListov As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecStilVsegoListov As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecVisotaNomerLista As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecStilNomerLista As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecRamkaObject As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecRamkaSloi As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecNameBlokaNomerStranici As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecIDblokaNomerStranici As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecIDtextaNomerStranici As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecNameAtributaNomerStranici As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecNameBlokaShifr As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecIDblokaShifr As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecIDtextaShifr As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecNameAtributaShifr As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecNameBlokaNaimenovanie As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecIDblokaNaimenovanie As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecIDtextaNaimenovanie As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecNameAtributaNaimenovanie As System.Windows.Forms.CheckBox

    Public WithEvents Check_StolbecIDtextaNomerLista As System.Windows.Forms.CheckBox
End Class
