Partial Class FOknoStolbci
    Inherits System.Windows.Forms.Form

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
