<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FOknoStolbci
    Inherits System.Windows.Forms.Form

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Tablica As System.Windows.Forms.DataGridView
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button_PeremestitVniz As System.Windows.Forms.Button
    Friend WithEvents Button_PeremestitVverh As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TXT_TablNomer As System.Windows.Forms.Label
    Friend WithEvents TXT_TablPokazat As System.Windows.Forms.Label
    Friend WithEvents ColumnNomer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnVibor As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ColumnSirina As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Check_StolbecDrawingSave As System.Windows.Forms.CheckBox
    Friend WithEvents Check_StolbecPrirostLista As System.Windows.Forms.CheckBox
    Friend WithEvents Check_StolbecDrawingFullPut As System.Windows.Forms.CheckBox
    Friend WithEvents Check_StolbecDrawingNameRashirenie As System.Windows.Forms.CheckBox
    Friend WithEvents Check_StolbecDrawingName As System.Windows.Forms.CheckBox
    Friend WithEvents Check_StolbecDrawingRashirenie As System.Windows.Forms.CheckBox
    Friend WithEvents Check_SaveStolbciProfil As System.Windows.Forms.CheckBox
    Friend WithEvents Check_StolbecRevizia As System.Windows.Forms.CheckBox
    Friend WithEvents Check_StolbecIDblokaRevizia As System.Windows.Forms.CheckBox
    Friend WithEvents Check_StolbecNameBlokaRevizia As System.Windows.Forms.CheckBox
    Friend WithEvents Check_StolbecNameAtributaRevizia As System.Windows.Forms.CheckBox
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
    Public WithEvents Check_StolbecIDblokaNomerLista As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecNameBlokaNomerLista As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecNameAtributaNomerLista As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecNameAtributaVsegoListov As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecIDtextaVsegoListov As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecIDblokaVsegoListov As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecNameBlokaVsegoListov As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecPrintPointY2 As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecPrintPointX2 As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecPrintPointY1 As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecPrintPointX1 As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecTochnoMaxUgolTochkaX As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecTochnoMaxUgolTochkaY As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecTochnoMinUgolTochkaX As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecTochnoMinUgolTochkaY As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecPoiskKopiaCeloeMaxZnacX As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecPoiskKopiaCeloeMaxZnacY As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecPoiskKopiaCeloeMinZnacX As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecPoiskKopiaCeloeMinZnacY As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecPoiskKopiaCeloeRamkaDlina As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecPoiskKopiaCeloeRamkaVisota As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecSortMinCoordY As System.Windows.Forms.CheckBox
    Public WithEvents Check_StolbecSortMinCoordX As System.Windows.Forms.CheckBox
    Public WithEvents Button_Reset As System.Windows.Forms.Button
    Public WithEvents Button_Primenit As System.Windows.Forms.Button
    Public WithEvents TXT_TablColumnID As System.Windows.Forms.Label
    Public WithEvents TXT_TablStolbec As System.Windows.Forms.Label
    Public WithEvents TXT_TablShirina As System.Windows.Forms.Label
End Class
