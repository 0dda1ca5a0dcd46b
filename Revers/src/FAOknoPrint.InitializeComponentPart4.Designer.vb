Partial Class FAOknoPrint
    Inherits System.Windows.Forms.Form

'''<summary>
'''Required method for Designer support - do not modify
'''the contents of this method with the code editor.
'''</summary>
<System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FAOknoPrint))
        Me.Combo_Shabloni.Items.AddRange(New Object() {resources.GetString(Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(495, 1879061427, "⓱ⓜⓙⓗⓙⓨ⓫ⓑⓛⓙⓐⓒⓐⓖ⓮⒈Ⓐ⒦⒩Ⓐ"))})
        Me.Combo_Shabloni.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(496, 1879061397, "")
        resources.ApplyResources(Me.Button_PokazatStolbci, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(497, 1879061469, "풭풅풅풆풜풚풪풦풘풓풘풀풚품풮풊풐핬핣핡핪"))
        Me.Button_PokazatStolbci.BackColor = System.Drawing.SystemColors.Control
        Me.Button_PokazatStolbci.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_PokazatStolbci.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_PokazatStolbci.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(498, 1879061469, "풭풅풅풆풜풚풪풦풘풓풘풀풚품풮풊풐핬핣핡핪")
        Me.Button_PokazatStolbci.UseVisualStyleBackColor = True
        Me.Panel_Niz.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_Niz.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Niz.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel_Niz.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Panel_Niz, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(499, 1879061513, ""))
        Me.Panel_Niz.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel_Niz.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(500, 1879061513, "")
        Me.Panel_Niz.TabStop = True
        resources.ApplyResources(Me.TableLayoutPanel1, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(501, 1879061533, ""))
        Me.TableLayoutPanel1.Controls.Add(Me.Button_MiniNastrPublishPDF, 12, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_NaitiFormati, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_NaitiFormatiVnutriPolyline, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_PublishPrinter, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_PUBLISH, 11, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_Print, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_VibratNaitiFormati, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_PokazatRamku, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel5, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel6, 13, 0)
        Me.TableLayoutPanel1.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(502, 1879061533, "")
        'Button_NaitiFormati
        resources.ApplyResources(Me.Button_NaitiFormati, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(503, 1879061569, ""))
        Me.Button_NaitiFormati.BackColor = System.Drawing.SystemColors.Control
        Me.Button_NaitiFormati.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_NaitiFormati.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_NaitiFormati.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(504, 1879061569, "")
        Me.Button_NaitiFormati.UseVisualStyleBackColor = True
        'Button_Print
        resources.ApplyResources(Me.Button_Print, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(505, 1879061609, ""))
        Me.Button_Print.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Print.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Print.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Print.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(506, 1879061609, "")
        Me.Button_Print.UseVisualStyleBackColor = True
        'Button_VibratNaitiFormati
        resources.ApplyResources(Me.Button_VibratNaitiFormati, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(507, 1879061635, ""))
        Me.Button_VibratNaitiFormati.BackColor = System.Drawing.SystemColors.Control
        Me.Button_VibratNaitiFormati.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_VibratNaitiFormati.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_VibratNaitiFormati.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(508, 1879061635, "")
        Me.Button_VibratNaitiFormati.UseVisualStyleBackColor = True
        'TableLayoutPanel2
        resources.ApplyResources(Me.TableLayoutPanel2, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(509, 1879061687, ""))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel4, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel2.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(510, 1879061687, "")
        'TableLayoutPanel4
        resources.ApplyResources(Me.TableLayoutPanel4, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(511, 1879061723, ""))
        Me.TableLayoutPanel4.Controls.Add(Me.TXT_NaidenoVsego, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TXT_VremiaObrabotki, 1, 0)
        Me.TableLayoutPanel4.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(512, 1879061723, "")
        'TXT_NaidenoVsego
        resources.ApplyResources(Me.TXT_NaidenoVsego, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(513, 1879061759, ""))
        Me.TXT_NaidenoVsego.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_NaidenoVsego.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_NaidenoVsego.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_NaidenoVsego.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(514, 1879061759, "")
        'TXT_VremiaObrabotki
        resources.ApplyResources(Me.TXT_VremiaObrabotki, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(515, 1879061793, ""))
        Me.TXT_VremiaObrabotki.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_VremiaObrabotki.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_VremiaObrabotki.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_VremiaObrabotki.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(516, 1879061793, "")
        'TableLayoutPanel3
        resources.ApplyResources(Me.TableLayoutPanel3, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(517, 1879061833, ""))
        Me.TableLayoutPanel3.Controls.Add(Me.Button_UdalitStroku, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Button_MoveDown, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Button_MoveUP, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Button_MoveFullUp, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Button_MoveFullDown, 4, 0)
        Me.TableLayoutPanel3.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(518, 1879061833, "")
        'TableLayoutPanel5
        resources.ApplyResources(Me.TableLayoutPanel5, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(519, 1879061869, "⸡⸗⸕⸔⸜⸶⸚⸅⸒⸋⸋⻐⻠⻬⻦⻨⺰"))
        Me.TableLayoutPanel5.Controls.Add(Me.Check_DobavitVtablicu, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Check_Zadanie, 0, 1)
        Me.TableLayoutPanel5.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(520, 1879061869, "⸡⸗⸕⸔⸜⸶⸚⸅⸒⸋⸋⻐⻠⻬⻦⻨⺰")
        'Check_Zadanie
        resources.ApplyResources(Me.Check_Zadanie, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(521, 1879061905, ""))
        Me.Check_Zadanie.BackColor = System.Drawing.SystemColors.Control
        Me.Check_Zadanie.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_Zadanie.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_Zadanie.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(522, 1879061905, "")
        Me.Check_Zadanie.UseVisualStyleBackColor = True
        'TableLayoutPanel6
        resources.ApplyResources(Me.TableLayoutPanel6, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(523, 1879061933, ""))
        Me.TableLayoutPanel6.Controls.Add(Me.Check_UshotProzrachnost, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel7, 0, 0)
        Me.TableLayoutPanel6.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(524, 1879061933, "")
        'TableLayoutPanel7
        resources.ApplyResources(Me.TableLayoutPanel7, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(525, 1879061969, ""))
        Me.TableLayoutPanel7.Controls.Add(Me.Text_PrintCopy, 1, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.TXT_Text_PrintCopy, 0, 0)
        Me.TableLayoutPanel7.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(526, 1879061969, "")
        'TXT_Text_PrintCopy
        resources.ApplyResources(Me.TXT_Text_PrintCopy, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(527, 1879062005, "⓹⓶⓻⓯ⓥⓗⓋⓀ⓪ⓦⓅⓑⓗⓎ⓸ⓓⓍⓇ"))
        Me.TXT_Text_PrintCopy.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Text_PrintCopy.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Text_PrintCopy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_Text_PrintCopy.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(528, 1879062005, "⓹⓶⓻⓯ⓥⓗⓋⓀ⓪ⓦⓅⓑⓗⓎ⓸ⓓⓍⓇ")
        'Panel_Tablica
        resources.ApplyResources(Me.Panel_Tablica, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(529, 1879062043, ""))
        Me.Panel_Tablica.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_Tablica.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Tablica.Controls.Add(Me.NewProgressBar)
        Me.Panel_Tablica.Controls.Add(Me.FlowLayoutPanelMSG)
        Me.Panel_Tablica.Controls.Add(Me.Picture_PokazatRamku)
        Me.Panel_Tablica.Controls.Add(Me.Combo_NamePrinter)
        Me.Panel_Tablica.Controls.Add(Me.Combo_FormatLista)
        Me.Panel_Tablica.Controls.Add(Me.Combo_StilPeshati)
        Me.Panel_Tablica.Controls.Add(Me.Combo_PerevorotLista)
        Me.Panel_Tablica.Controls.Add(Me.TXT_TablPokazat)
        Me.Panel_Tablica.Controls.Add(Me.Print1Tablica)
        Me.Panel_Tablica.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel_Tablica.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel_Tablica.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(530, 1879062043, "")
        Me.Panel_Tablica.TabStop = True
        'NewProgressBar
        resources.ApplyResources(Me.NewProgressBar, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(531, 1879062071, ""))
        Me.NewProgressBar.Maximum = 100
        Me.NewProgressBar.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(532, 1879062071, "")
        Me.NewProgressBar.TextString = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(533, 1879048277, "")
        Me.NewProgressBar.Value = 0
        'FlowLayoutPanelMSG
        resources.ApplyResources(Me.FlowLayoutPanelMSG, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(534, 1879062101, ""))
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_PosleIsmenenieCAD)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_SelectBlock)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_SelectNameBlock)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_ErrorFileNotSave)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_ErrorPDFOnlyAutoCAD2010)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_ErrorPublishNotNanoCAD)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_ErrorPublishNotBricsCAD)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_OkSaveFile)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_SelectSaveFileOrFon)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_NotShowAfterSave)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_SelectOkSaveFile)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_ViborFileNotNastroiki)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_SpisokFormatovSaved)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_SpisokFormatovOpen)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_ErrorTemplateSelectFormat)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_UkazanPrinter)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_UkazanFormatVivoda)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_VnutriCADNotFormat)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_ObrazecPust)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_VibranoNeskolkoObrabotkaPervii)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_ObjectProcessNotFound)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_FormatiNotFound)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_SozdanoFormatov)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_VidelitSozdanFormati)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_NotPosibleSozdanFormati)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_MashtabPoluchen)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_DeleteRowsTabl)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_PublishComplete)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_PoiskLineOnlyNano10)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_PoiskOtmenilPolzovatel)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_VremiaPoisk)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_VsegoFormatov)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_PoiskComplete)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_IgnorirovanoDublicati)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_PrintOtmenenoPolzovatel)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_PrintComplete)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_PrintFormatov)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_SozdanieRamokComplete)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_SozdanieRamokFormatov)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_ExportComplete)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_ExportListov)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_ClosePrintDoc)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_SPDSnePoklusen)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_NeUkazanPrinterOrStil)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_NotFormanInOblast)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_NotOtmechenihFormatov)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_VnimaniePoiskBlockov)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_VnimaniePoiskSPDSGraphicsCS)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_VnimanieBistriiPoisk)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_VnimaniePoiskPolylinia)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_PoiskFormatovInBlock)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_PoiskFormatov)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_AddTablicaFormati)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_PoiskVSsilkachFormatov)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_PoiskDublikatov)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_PrintSelectFormatov)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_SozdatListiSelectFormatov)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_SozdatFormatOtelnoFile)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_ExportSelectFormatov)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_Process)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_ProfilSelectNewName)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_ProfilSozdat)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_ProfilSuchestvuet)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_ProfilDelete)
        Me.FlowLayoutPanelMSG.Controls.Add(Me.TXT_ProfilNotDelete)
        Me.FlowLayoutPanelMSG.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(535, 1879062101, "")
        'TXT_PosleIsmenenieCAD
        resources.ApplyResources(Me.TXT_PosleIsmenenieCAD, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(536, 1879062139, ""))
        Me.TXT_PosleIsmenenieCAD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_PosleIsmenenieCAD.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(537, 1879062139, "")
        'TXT_SelectBlock
        resources.ApplyResources(Me.TXT_SelectBlock, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(538, 1879062183, ""))
        Me.TXT_SelectBlock.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_SelectBlock.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(539, 1879062183, "")
        'TXT_SelectNameBlock
        resources.ApplyResources(Me.TXT_SelectNameBlock, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(540, 1879062215, ""))
        Me.TXT_SelectNameBlock.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_SelectNameBlock.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(541, 1879062215, "")
        'TXT_ErrorFileNotSave
        resources.ApplyResources(Me.TXT_ErrorFileNotSave, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(542, 1879062255, ""))
        Me.TXT_ErrorFileNotSave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_ErrorFileNotSave.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(543, 1879062255, "")
        'TXT_ErrorPDFOnlyAutoCAD2010
        resources.ApplyResources(Me.TXT_ErrorPDFOnlyAutoCAD2010, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(544, 1879062297, ""))
        Me.TXT_ErrorPDFOnlyAutoCAD2010.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_ErrorPDFOnlyAutoCAD2010.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(545, 1879062297, "")
        'TXT_ErrorPublishNotNanoCAD
        resources.ApplyResources(Me.TXT_ErrorPublishNotNanoCAD, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(546, 1879062353, ""))
        Me.TXT_ErrorPublishNotNanoCAD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_ErrorPublishNotNanoCAD.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(547, 1879062353, "")
        'TXT_ErrorPublishNotBricsCAD
        resources.ApplyResources(Me.TXT_ErrorPublishNotBricsCAD, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(548, 1879062407, ""))
        Me.TXT_ErrorPublishNotBricsCAD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_ErrorPublishNotBricsCAD.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(549, 1879062407, "")
        'TXT_OkSaveFile
        resources.ApplyResources(Me.TXT_OkSaveFile, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(550, 1879062463, ""))
        Me.TXT_OkSaveFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_OkSaveFile.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(551, 1879062463, "")
        'TXT_SelectSaveFileOrFon
        resources.ApplyResources(Me.TXT_SelectSaveFileOrFon, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(552, 1879062493, "ὦὫὠὪὥὒὔ" & ChrW(&H1F5C) & "Ὑ" & ChrW(&H1F4F) & "Ὧ" & ChrW(&H1F5C) & "Ὀ" & ChrW(&H1F5A) & "ἆἨἮἦἋἷἀἨἦ"))
        Me.TXT_SelectSaveFileOrFon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_SelectSaveFileOrFon.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(553, 1879062493, "ὦὫὠὪὥὒὔ" & ChrW(&H1F5C) & "Ὑ" & ChrW(&H1F4F) & "Ὧ" & ChrW(&H1F5C) & "Ὀ" & ChrW(&H1F5A) & "ἆἨἮἦἋἷἀἨἦ")
        'TXT_NotShowAfterSave
        resources.ApplyResources(Me.TXT_NotShowAfterSave, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(554, 1879062541, ""))
        Me.TXT_NotShowAfterSave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_NotShowAfterSave.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(555, 1879062541, "")
        'TXT_SelectOkSaveFile
        resources.ApplyResources(Me.TXT_SelectOkSaveFile, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(556, 1879062583, ""))
        Me.TXT_SelectOkSaveFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_SelectOkSaveFile.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(557, 1879062583, "")
        'TXT_ViborFileNotNastroiki
        resources.ApplyResources(Me.TXT_ViborFileNotNastroiki, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(558, 1879062625, "鴭鴢鴯鴣鴫鴗鴝鷯鷳鷄鷪鷨鷠鷈鷨鷼鷇鷫鷸鷸鷿鷡鷦鷻鷸"))
        Me.TXT_ViborFileNotNastroiki.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_ViborFileNotNastroiki.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(559, 1879062625, "鴭鴢鴯鴣鴫鴗鴝鷯鷳鷄鷪鷨鷠鷈鷨鷼鷇鷫鷸鷸鷿鷡鷦鷻鷸")
        'TXT_SpisokFormatovSaved
        resources.ApplyResources(Me.TXT_SpisokFormatovSaved, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(560, 1879062677, ""))
        Me.TXT_SpisokFormatovSaved.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_SpisokFormatovSaved.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(561, 1879062677, "")
        'TXT_SpisokFormatovOpen
        resources.ApplyResources(Me.TXT_SpisokFormatovOpen, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(562, 1879062725, ""))
        Me.TXT_SpisokFormatovOpen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_SpisokFormatovOpen.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(563, 1879062725, "")
        'TXT_ErrorTemplateSelectFormat
        resources.ApplyResources(Me.TXT_ErrorTemplateSelectFormat, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(564, 1879062771, ""))
        Me.TXT_ErrorTemplateSelectFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_ErrorTemplateSelectFormat.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(565, 1879062771, "")
        'TXT_UkazanPrinter
        resources.ApplyResources(Me.TXT_UkazanPrinter, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(566, 1879062831, "ﭝﭒﭟﭓﭘﭥﭮﭪﭰﭼףּﭦﭼﭸﭣﭽﭫ"))
        Me.TXT_UkazanPrinter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_UkazanPrinter.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(567, 1879062831, "ﭝﭒﭟﭓﭘﭥﭮﭪﭰﭼףּﭦﭼﭸﭣﭽﭫ")
        'TXT_UkazanFormatVivoda
        resources.ApplyResources(Me.TXT_UkazanFormatVivoda, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(568, 1879062867, ""))
        Me.TXT_UkazanFormatVivoda.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_UkazanFormatVivoda.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(569, 1879062867, "")
        'TXT_VnutriCADNotFormat
        resources.ApplyResources(Me.TXT_VnutriCADNotFormat, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(570, 1879062913, ""))
        Me.TXT_VnutriCADNotFormat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_VnutriCADNotFormat.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(571, 1879062913, "")
        'TXT_ObrazecPust
        resources.ApplyResources(Me.TXT_ObrazecPust, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(572, 1879062959, ""))
        Me.TXT_ObrazecPust.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_ObrazecPust.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(573, 1879062959, "")
        'TXT_VibranoNeskolkoObrabotkaPervii
        resources.ApplyResources(Me.TXT_VibranoNeskolkoObrabotkaPervii, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(574, 1879062991, ""))
        Me.TXT_VibranoNeskolkoObrabotkaPervii.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_VibranoNeskolkoObrabotkaPervii.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(575, 1879062991, "")
        'TXT_ObjectProcessNotFound
        resources.ApplyResources(Me.TXT_ObjectProcessNotFound, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(576, 1879063061, ""))
        Me.TXT_ObjectProcessNotFound.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_ObjectProcessNotFound.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(577, 1879063061, "")
        'TXT_FormatiNotFound
        resources.ApplyResources(Me.TXT_FormatiNotFound, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(578, 1879063113, ""))
        Me.TXT_FormatiNotFound.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_FormatiNotFound.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(579, 1879063113, "")
        'TXT_SozdanoFormatov
        resources.ApplyResources(Me.TXT_SozdanoFormatov, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(580, 1879063153, "ㅳㅰㅽㅵㅸㅃㅗㅊㅎㅞㅞㅴㅜㅆㅘㅗㅃㅗㅏ"))
        Me.TXT_SozdanoFormatov.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_SozdanoFormatov.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(581, 1879063153, "ㅳㅰㅽㅵㅸㅃㅗㅊㅎㅞㅞㅴㅜㅆㅘㅗㅃㅗㅏ")
        'TXT_VidelitSozdanFormati
        resources.ApplyResources(Me.TXT_VidelitSozdanFormati, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(582, 1879063193, ""))
        Me.TXT_VidelitSozdanFormati.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_VidelitSozdanFormati.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(583, 1879063193, "")
        'TXT_NotPosibleSozdanFormati
        resources.ApplyResources(Me.TXT_NotPosibleSozdanFormati, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(584, 1879063243, ""))
        Me.TXT_NotPosibleSozdanFormati.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_NotPosibleSozdanFormati.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(585, 1879063243, "")
        'TXT_MashtabPoluchen
        resources.ApplyResources(Me.TXT_MashtabPoluchen, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(586, 1879063299, "ㆀㆍㆂㆈ㆕ㆸㆩㆳㆨㆼㆼ" & ChrW(&H318F) & ChrW(&H318F) & "ㆍ㆗ㆀㆌㆀㆈ"))
        Me.TXT_MashtabPoluchen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_MashtabPoluchen.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(587, 1879063299, "ㆀㆍㆂㆈ㆕ㆸㆩㆳㆨㆼㆼ" & ChrW(&H318F) & ChrW(&H318F) & "ㆍ㆗ㆀㆌㆀㆈ")
        'TXT_DeleteRowsTabl
        resources.ApplyResources(Me.TXT_DeleteRowsTabl, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(588, 1879063339, "⼢⼯⼬⼦⼾⼞⼐⼘⼊⼚⿒" & ChrW(&H2FEE) & "⿵⿰⿐" & ChrW(&H2FE4) & ChrW(&H2FE4) & ChrW(&H2FEB)))
        Me.TXT_DeleteRowsTabl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_DeleteRowsTabl.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(589, 1879063339, "⼢⼯⼬⼦⼾⼞⼐⼘⼊⼚⿒" & ChrW(&H2FEE) & "⿵⿰⿐" & ChrW(&H2FE4) & ChrW(&H2FE4) & ChrW(&H2FEB))
        'TXT_PublishComplete
        resources.ApplyResources(Me.TXT_PublishComplete, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(590, 1879063377, ""))
        Me.TXT_PublishComplete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_PublishComplete.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(591, 1879063377, "")
        'TXT_PoiskLineOnlyNano10
        resources.ApplyResources(Me.TXT_PoiskLineOnlyNano10, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(592, 1879063417, ""))
        Me.TXT_PoiskLineOnlyNano10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_PoiskLineOnlyNano10.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(593, 1879063417, "")
        'TXT_PoiskOtmenilPolzovatel
        resources.ApplyResources(Me.TXT_PoiskOtmenilPolzovatel, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(594, 1879063465, "茭茢茯茣茭茑茖菳菪菍菷菩菠菨菮菤菙菥菧菶菢菸菮菤菴菾"))
        Me.TXT_PoiskOtmenilPolzovatel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_PoiskOtmenilPolzovatel.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(595, 1879063465, "茭茢茯茣茭茑茖菳菪菍菷菩菠菨菮菤菙菥菧菶菢菸菮菤菴菾")
        'TXT_VremiaPoisk
        resources.ApplyResources(Me.TXT_VremiaPoisk, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(596, 1879063519, "᪙᪖" & ChrW(&H1A9B) & ChrW(&H1A8F) & "᪇᪠᪶᪹᪷᪼᪇᪷᪰᪩᪰"))
        Me.TXT_VremiaPoisk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_VremiaPoisk.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(597, 1879063519, "᪙᪖" & ChrW(&H1A9B) & ChrW(&H1A8F) & "᪇᪠᪶᪹᪷᪼᪇᪷᪰᪩᪰")
        'TXT_VsegoFormatov
        resources.ApplyResources(Me.TXT_VsegoFormatov, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(598, 1879063551, ""))
        Me.TXT_VsegoFormatov.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_VsegoFormatov.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(599, 1879063551, "")
        'TXT_PoiskComplete
        resources.ApplyResources(Me.TXT_PoiskComplete, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(600, 1879063587, ""))
        Me.TXT_PoiskComplete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_PoiskComplete.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(601, 1879063587, "")
        'TXT_IgnorirovanoDublicati
        resources.ApplyResources(Me.TXT_IgnorirovanoDublicati, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(602, 1879063623, ""))
        Me.TXT_IgnorirovanoDublicati.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_IgnorirovanoDublicati.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(603, 1879063623, "")
        'TXT_PrintOtmenenoPolzovatel
        resources.ApplyResources(Me.TXT_PrintOtmenenoPolzovatel, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(604, 1879063675, ""))
        Me.TXT_PrintOtmenenoPolzovatel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_PrintOtmenenoPolzovatel.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(605, 1879063675, "")
        'TXT_PrintComplete
        resources.ApplyResources(Me.TXT_PrintComplete, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(606, 1879063731, ""))
        Me.TXT_PrintComplete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_PrintComplete.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(607, 1879063731, "")
        'TXT_PrintFormatov
        resources.ApplyResources(Me.TXT_PrintFormatov, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(608, 1879063767, ""))
        Me.TXT_PrintFormatov.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_PrintFormatov.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(609, 1879063767, "")
        'TXT_SozdanieRamokComplete
        resources.ApplyResources(Me.TXT_SozdanieRamokComplete, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(610, 1879063803, ""))
        Me.TXT_SozdanieRamokComplete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_SozdanieRamokComplete.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(611, 1879063803, "")
        'TXT_SozdanieRamokFormatov
        resources.ApplyResources(Me.TXT_SozdanieRamokFormatov, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(612, 1879063855, "ếẴẹằẼẟẋẖẒẚẜẓấẙẔẕẐẺẒẌẒὡήὭή"))
        Me.TXT_SozdanieRamokFormatov.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_SozdanieRamokFormatov.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(613, 1879063855, "ếẴẹằẼẟẋẖẒẚẜẓấẙẔẕẐẺẒẌẒὡήὭή")
        'TXT_ExportComplete
        resources.ApplyResources(Me.TXT_ExportComplete, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(614, 1879063907, ""))
        Me.TXT_ExportComplete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_ExportComplete.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(615, 1879063907, "")
        'TXT_ExportListov
        resources.ApplyResources(Me.TXT_ExportListov, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(616, 1879063945, ""))
        Me.TXT_ExportListov.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_ExportListov.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(617, 1879063945, "")
        'TXT_ClosePrintDoc
        resources.ApplyResources(Me.TXT_ClosePrintDoc, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(618, 1879063979, ""))
        Me.TXT_ClosePrintDoc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_ClosePrintDoc.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(619, 1879063979, "")
        'TXT_SPDSnePoklusen
        resources.ApplyResources(Me.TXT_SPDSnePoklusen, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(620, 1879064015, ""))
        Me.TXT_SPDSnePoklusen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_SPDSnePoklusen.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(621, 1879064015, "")
        'TXT_NeUkazanPrinterOrStil
        resources.ApplyResources(Me.TXT_NeUkazanPrinterOrStil, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(622, 1879064053, "瘧瘬瘡瘩瘹瘝瘬瘑瘚瘆瘜瘐瘯盲盨盬盷盡盷盉盵盛盽監盧"))
        Me.TXT_NeUkazanPrinterOrStil.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_NeUkazanPrinterOrStil.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(623, 1879064053, "瘧瘬瘡瘩瘹瘝瘬瘑瘚瘆瘜瘐瘯盲盨盬盷盡盷盉盵盛盽監盧")
        'TXT_NotFormanInOblast
        resources.ApplyResources(Me.TXT_NotFormanInOblast, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(624, 1879064105, "˰˽˲˸˦ˆ˞˭˃˟˃ˎ˞˸˜˼˖˙˗˄ˌ"))
        Me.TXT_NotFormanInOblast.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_NotFormanInOblast.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(625, 1879064105, "˰˽˲˸˦ˆ˞˭˃˟˃ˎ˞˸˜˼˖˙˗˄ˌ")
        'TXT_NotOtmechenihFormatov
        resources.ApplyResources(Me.TXT_NotOtmechenihFormatov, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(626, 1879064149, ""))
        Me.TXT_NotOtmechenihFormatov.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_NotOtmechenihFormatov.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(627, 1879064149, "")
        'TXT_VnimaniePoiskBlockov
        resources.ApplyResources(Me.TXT_VnimaniePoiskBlockov, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(628, 1879064201, "밿밴밹백밹밞반밟밒밚발밓밧밗밐밉밐밾밑밑발볫볮보"))
        Me.TXT_VnimaniePoiskBlockov.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_VnimaniePoiskBlockov.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(629, 1879064201, "밿밴밹백밹밞반밟밒밚발밓밧밗밐밉밐밾밑밑발볫볮보")
        'TXT_VnimaniePoiskSPDSGraphicsCS
        resources.ApplyResources(Me.TXT_VnimaniePoiskSPDSGraphicsCS, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(630, 1879064251, ""))
        Me.TXT_VnimaniePoiskSPDSGraphicsCS.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_VnimaniePoiskSPDSGraphicsCS.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(631, 1879064251, "")
        'TXT_VnimanieBistriiPoisk
        resources.ApplyResources(Me.TXT_VnimanieBistriiPoisk, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(632, 1879064315, "ĜđĞĔĚģħĢıĿĻĶĖļĥģĪİĳċĳĴĭĴ"))
        Me.TXT_VnimanieBistriiPoisk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_VnimanieBistriiPoisk.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(633, 1879064315, "ĜđĞĔĚģħĢıĿĻĶĖļĥģĪİĳċĳĴĭĴ")
        'TXT_VnimaniePoiskPolylinia
        resources.ApplyResources(Me.TXT_VnimaniePoiskPolylinia, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(634, 1879064365, ""))
        Me.TXT_VnimaniePoiskPolylinia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_VnimaniePoiskPolylinia.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(635, 1879064365, "")
        'TXT_PoiskFormatovInBlock
        resources.ApplyResources(Me.TXT_PoiskFormatovInBlock, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(636, 1879064419, "暣暠暭暥暫暓暔暍暔杆杮杰杮来東杩東杁杧杈杧杣杮来"))
        Me.TXT_PoiskFormatovInBlock.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_PoiskFormatovInBlock.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(637, 1879064419, "暣暠暭暥暫暓暔暍暔杆杮杰杮来東杩東杁杧杈杧杣杮来")
        'TXT_PoiskFormatov
        resources.ApplyResources(Me.TXT_PoiskFormatov, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(638, 1879064469, ""))
        Me.TXT_PoiskFormatov.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_PoiskFormatov.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(639, 1879064469, "")
        'TXT_AddTablicaFormati
        resources.ApplyResources(Me.TXT_AddTablicaFormati, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(640, 1879064505, ""))
        Me.TXT_AddTablicaFormati.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_AddTablicaFormati.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(641, 1879064505, "")
        'TXT_PoiskVSsilkachFormatov
        resources.ApplyResources(Me.TXT_PoiskVSsilkachFormatov, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(642, 1879064549, ""))
        Me.TXT_PoiskVSsilkachFormatov.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_PoiskVSsilkachFormatov.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(643, 1879064549, "")
        'TXT_PoiskDublikatov
        resources.ApplyResources(Me.TXT_PoiskDublikatov, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(644, 1879064603, ""))
        Me.TXT_PoiskDublikatov.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_PoiskDublikatov.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(645, 1879064603, "")
        'TXT_PrintSelectFormatov
        resources.ApplyResources(Me.TXT_PrintSelectFormatov, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(646, 1879064643, ""))
        Me.TXT_PrintSelectFormatov.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_PrintSelectFormatov.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(647, 1879064643, "")
        'TXT_SozdatListiSelectFormatov
        resources.ApplyResources(Me.TXT_SozdatListiSelectFormatov, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(648, 1879064691, ""))
        Me.TXT_SozdatListiSelectFormatov.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_SozdatListiSelectFormatov.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(649, 1879064691, "")
        'TXT_SozdatFormatOtelnoFile
        resources.ApplyResources(Me.TXT_SozdatFormatOtelnoFile, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(650, 1879064751, "ḚḗḄḎḁḼḮḱḷḣḞḶḨḶḽḩḑḫḅḍḌḌḢḌḊḂ"))
        Me.TXT_SozdatFormatOtelnoFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_SozdatFormatOtelnoFile.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(651, 1879064751, "ḚḗḄḎḁḼḮḱḷḣḞḶḨḶḽḩḑḫḅḍḌḌḢḌḊḂ")
        'TXT_ExportSelectFormatov
        resources.ApplyResources(Me.TXT_ExportSelectFormatov, Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(652, 1879064805, ""))
        Me.TXT_ExportSelectFormatov.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXT_ExportSelectFormatov.Name = Global.C15075CC8EBC2545A1E0D436900F224C.StringHolder.GetString(653, 1879064805, "")
    End Sub
End Class
