Partial Class FAOknoPrint
    Inherits System.Windows.Forms.Form

    Friend WithEvents TXT_PublishComplete As Label
    Friend WithEvents TXT_PoiskOtmenilPolzovatel As Label
    Friend WithEvents TXT_VremiaPoisk As Label
    Friend WithEvents TXT_VsegoFormatov As Label
    Friend WithEvents TXT_PoiskComplete As Label
    Friend WithEvents TXT_IgnorirovanoDublicati As Label
    Friend WithEvents TXT_PrintOtmenenoPolzovatel As Label
    Friend WithEvents TXT_PrintComplete As Label
    Friend WithEvents TXT_PrintFormatov As Label
    Friend WithEvents TXT_SozdanieRamokComplete As Label
    Friend WithEvents TXT_SozdanieRamokFormatov As Label
    Friend WithEvents TXT_ExportComplete As Label
    Friend WithEvents TXT_ExportListov As Label
    Friend WithEvents TXT_ClosePrintDoc As Label
    Friend WithEvents TXT_NeUkazanPrinterOrStil As Label
    Friend WithEvents TXT_NotFormanInOblast As Label
    Friend WithEvents TXT_NotOtmechenihFormatov As Label
    Friend WithEvents TXT_VnimaniePoiskBlockov As Label
    Friend WithEvents TXT_VnimaniePoiskSPDSGraphicsCS As Label
    Friend WithEvents TXT_VnimanieBistriiPoisk As Label
    Friend WithEvents TXT_VnimaniePoiskPolylinia As Label
    Friend WithEvents TXT_PoiskFormatovInBlock As Label
    Friend WithEvents TXT_PoiskFormatov As Label
    Friend WithEvents TXT_AddTablicaFormati As Label
    Friend WithEvents TXT_PoiskVSsilkachFormatov As Label
    Friend WithEvents TXT_PoiskDublikatov As Label
    Friend WithEvents TXT_PrintSelectFormatov As Label
    Friend WithEvents TXT_SozdatListiSelectFormatov As Label
    Friend WithEvents TXT_SozdatFormatOtelnoFile As Label
    Friend WithEvents TXT_ExportSelectFormatov As Label
    Friend WithEvents TXT_Process As Label
#Disable Warning IDE1006 ' Naming Styles
    Public WithEvents Button_GetSloiObject As Button
#Enable Warning IDE1006 ' Naming Styles
    Friend WithEvents TXT_PoiskLineOnlyNano10 As Label
    Friend WithEvents TXT_SPDSnePoklusen As Label
    Friend WithEvents Button_ProvSPDS As Button
    Friend WithEvents Menu_CopyPaste As ContextMenuStrip
    Friend WithEvents Menu_CopyPasteCopy As ToolStripMenuItem
    Friend WithEvents Menu_CopyPastePaste As ToolStripMenuItem
    Friend WithEvents TXT_ProfilSelectNewName As Label
    Friend WithEvents TXT_ProfilSozdat As Label
    Friend WithEvents TXT_ProfilSuchestvuet As Label
    Friend WithEvents TXT_ProfilDelete As Label
    Friend WithEvents TXT_ProfilNotDelete As Label
    Friend WithEvents Mnu_ProfilCombo As ToolStripComboBox
    Friend WithEvents Mnu_Profil As ToolStripMenuItem
    Friend WithEvents Mnu_ProfilAdd As ToolStripMenuItem
    Friend WithEvents Mnu_ProfilDelete As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents Mnu_SaveOknoPrint As ToolStripMenuItem
    Friend WithEvents Menu_DopFunction As MenuStrip
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents Button_SozdatListi As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents Button_ExportListov As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As ToolStripSeparator
    Friend WithEvents Button_ExportFormatov As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As ToolStripSeparator
    Friend WithEvents Button_SobratVfail As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As ToolStripSeparator
    Friend WithEvents Picture_Dopusk As PictureBox
    Friend WithEvents TXT_Galochki As Label
    Friend WithEvents Check_PoiskProxy As CheckBox
    Friend WithEvents NewProgressBar As UserNewProgressBar

End Class
