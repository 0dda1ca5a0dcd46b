Partial Class FAOknoPrint
    Inherits System.Windows.Forms.Form

    'Требуется для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FAOknoPrint))
        Me.Mnu_ComSep4.Name = ChrW(1337+61995) + ChrW(4497-1166) + ChrW(4471-1161) + ChrW(4457-245) + ChrW(4494+11632) + ChrW(4522-2417) + ChrW(4464+1782) + ChrW(5018-1728) + ChrW(4529+17714) + ChrW(4538+13000) + ChrW(4544+12148) + ChrW(4501-3107) + ChrW(4534-1955) + ChrW(4521-1243) + ChrW(4518-1758) + ChrW(4552+10818)
        resources.ApplyResources(Me.Mnu_ComSep4, ChrW(1337+61995) + ChrW(4497-1166) + ChrW(4471-1161) + ChrW(4457-245) + ChrW(4494+11632) + ChrW(4522-2417) + ChrW(4464+1782) + ChrW(5018-1728) + ChrW(4529+17714) + ChrW(4538+13000) + ChrW(4544+12148) + ChrW(4501-3107) + ChrW(4534-1955) + ChrW(4521-1243) + ChrW(4518-1758) + ChrW(4552+10818))
        Me.Mnu_ExportExcel.Name = ChrW(4480+14831) + ChrW(4475-3073) + ChrW(4464+18897) + ChrW(5053-3779) + ChrW(4523-1427) + ChrW(4482+19279) + ChrW(4512+13506) + ChrW(4505+14581) + ChrW(4513+14203) + ChrW(4503+16548) + ChrW(4496+16525) + ChrW(4513+14221) + ChrW(4470-570) + ChrW(4457+198) + ChrW(4505+14581)
        resources.ApplyResources(Me.Mnu_ExportExcel, ChrW(4480+14831) + ChrW(4475-3073) + ChrW(4464+18897) + ChrW(5053-3779) + ChrW(4523-1427) + ChrW(4482+19279) + ChrW(4512+13506) + ChrW(4505+14581) + ChrW(4513+14203) + ChrW(4503+16548) + ChrW(4496+16525) + ChrW(4513+14221) + ChrW(4470-570) + ChrW(4457+198) + ChrW(4505+14581))
        Me.Mnu_ComSep5.Name = ChrW(4525-3141) + ChrW(4469+9938) + ChrW(4503-3231) + ChrW(4454+610) + ChrW(4454+866) + ChrW(4465+11151) + ChrW(4465+11153) + ChrW(4457+305) + ChrW(4465+11213) + ChrW(4509+12105)
        resources.ApplyResources(Me.Mnu_ComSep5, ChrW(4525-3141) + ChrW(4469+9938) + ChrW(4503-3231) + ChrW(4454+610) + ChrW(4454+866) + ChrW(4465+11151) + ChrW(4465+11153) + ChrW(4457+305) + ChrW(4465+11213) + ChrW(4509+12105))
        Me.Mnu_VidelitRamki.Name = ChrW(4530-80) + ChrW(4458+127) + ChrW(4495+14575) + ChrW(4467+12222) + ChrW(4498+14756) + ChrW(4473-2762) + ChrW(4517+3088) + ChrW(4464+16431) + ChrW(4513+14225) + ChrW(4489+10959) + ChrW(4513+14193) + ChrW(4501-3112) + ChrW(4464+16419) + ChrW(4496+14472) + ChrW(4464+16409) + ChrW(4509+12133)
        resources.ApplyResources(Me.Mnu_VidelitRamki, ChrW(4530-80) + ChrW(4458+127) + ChrW(4495+14575) + ChrW(4467+12222) + ChrW(4498+14756) + ChrW(4473-2762) + ChrW(4517+3088) + ChrW(4464+16431) + ChrW(4513+14225) + ChrW(4489+10959) + ChrW(4513+14193) + ChrW(4501-3112) + ChrW(4464+16419) + ChrW(4496+14472) + ChrW(4464+16409) + ChrW(4509+12133))
        Me.Mnu_NeVidelitRamki.Name = ChrW(4498-2084) + ChrW(4473-2761) + ChrW(4495+14561) + ChrW(4497+14312) + ChrW(4458+70) + ChrW(4516+2884) + ChrW(4498+14790) + ChrW(4473-2732) + ChrW(4516+4007) + ChrW(4485+5704) + ChrW(4513+14218) + ChrW(4456+8052) + ChrW(4464+16418) + ChrW(4496+14456) + ChrW(4464+16409) + ChrW(4509+12133)
        resources.ApplyResources(Me.Mnu_NeVidelitRamki, ChrW(4498-2084) + ChrW(4473-2761) + ChrW(4495+14561) + ChrW(4497+14312) + ChrW(4458+70) + ChrW(4516+2884) + ChrW(4498+14790) + ChrW(4473-2732) + ChrW(4516+4007) + ChrW(4485+5704) + ChrW(4513+14218) + ChrW(4456+8052) + ChrW(4464+16418) + ChrW(4496+14456) + ChrW(4464+16409) + ChrW(4509+12133))
        Me.Mnu_ComSep6.Name = ChrW(4514-1647) + ChrW(4489+10437) + ChrW(4466+11632) + ChrW(4501-3125) + ChrW(4535-2129) + ChrW(4465+11213) + ChrW(4518-1348) + ChrW(4513+14219) + ChrW(4502-383) + ChrW(4530+16178)
        resources.ApplyResources(Me.Mnu_ComSep6, ChrW(4514-1647) + ChrW(4489+10437) + ChrW(4466+11632) + ChrW(4501-3125) + ChrW(4535-2129) + ChrW(4465+11213) + ChrW(4518-1348) + ChrW(4513+14219) + ChrW(4502-383) + ChrW(4530+16178))
        Me.Mnu_VieportOFF.Name = ChrW(4496+14403) + ChrW(4467+12563) + ChrW(4489+10483) + ChrW(4516+3973) + ChrW(4464+16492) + ChrW(4510+13604) + ChrW(4501-3034) + ChrW(4464+16429) + ChrW(4499+15047) + ChrW(4464+16461) + ChrW(4536+15096)
        resources.ApplyResources(Me.Mnu_VieportOFF, ChrW(4496+14403) + ChrW(4467+12563) + ChrW(4489+10483) + ChrW(4516+3973) + ChrW(4464+16492) + ChrW(4510+13604) + ChrW(4501-3034) + ChrW(4464+16429) + ChrW(4499+15047) + ChrW(4464+16461) + ChrW(4536+15096))
        Me.Mnu_VieportON.Name = ChrW(4524-3059) + ChrW(4473-353) + ChrW(4501-3049) + ChrW(4461+10292) + ChrW(4516+4005) + ChrW(4486+2988) + ChrW(4510+13566) + ChrW(4483-3962) + ChrW(4486+2976) + ChrW(4510+13639) + ChrW(4488+11850) + ChrW(4518-1477)
        resources.ApplyResources(Me.Mnu_VieportON, ChrW(4524-3059) + ChrW(4473-353) + ChrW(4501-3049) + ChrW(4461+10292) + ChrW(4516+4005) + ChrW(4486+2988) + ChrW(4510+13566) + ChrW(4483-3962) + ChrW(4486+2976) + ChrW(4510+13639) + ChrW(4488+11850) + ChrW(4518-1477))
        Me.Mnu_ComSep7.Name = ChrW(4517+3091) + ChrW(4517+3047) + ChrW(4455+640) + ChrW(4517+3141) + ChrW(4517+3053) + ChrW(4517+3057) + ChrW(4517+3045) + ChrW(4465+11214) + ChrW(4465+11215) + ChrW(4517+3060)
        resources.ApplyResources(Me.Mnu_ComSep7, ChrW(4517+3091) + ChrW(4517+3047) + ChrW(4455+640) + ChrW(4517+3141) + ChrW(4517+3053) + ChrW(4517+3057) + ChrW(4517+3045) + ChrW(4465+11214) + ChrW(4465+11215) + ChrW(4517+3060))
        Me.Mnu_About.Name = ChrW(4452+733) + ChrW(4502-414) + ChrW(4529+16115) + ChrW(4476-1244) + ChrW(4476-1291) + ChrW(4503-3239) + ChrW(4539-2420) + ChrW(4455+583) + ChrW(4530-77) + ChrW(4503-3245)
        resources.ApplyResources(Me.Mnu_About, ChrW(4452+733) + ChrW(4502-414) + ChrW(4529+16115) + ChrW(4476-1244) + ChrW(4476-1291) + ChrW(4503-3239) + ChrW(4539-2420) + ChrW(4455+583) + ChrW(4530-77) + ChrW(4503-3245))
        Me.Mnu_Lang.Name = ChrW(4499+15041) + ChrW(4473-2798) + ChrW(4458+80) + ChrW(4473-2731) + ChrW(4469+9573) + ChrW(4509+12214) + ChrW(4473-2741) + ChrW(4510+13714) + ChrW(4473-2741)
        resources.ApplyResources(Me.Mnu_Lang, ChrW(4499+15041) + ChrW(4473-2798) + ChrW(4458+80) + ChrW(4473-2731) + ChrW(4469+9573) + ChrW(4509+12214) + ChrW(4473-2741) + ChrW(4510+13714) + ChrW(4473-2741))
        Me.Mnu_LangCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Mnu_LangCombo, ChrW(489-2) + ChrW(4460+19255) + ChrW(4455+776) + ChrW(4473-2798) + ChrW(4469+9608) + ChrW(4483-3953) + ChrW(4541-3332) + ChrW(4463+249) + ChrW(4495+14572) + ChrW(334-1))
        Me.Mnu_LangCombo.Items.AddRange((New Object() {resources.GetString(ChrW(4418+133)), resources.GetString(ChrW(4460+19287)), resources.GetString(ChrW(4460+19223)), resources.GetString(ChrW(11499-6953) + ChrW(11475-6961) + ChrW(11507-6999) + ChrW(11483-6969) + ChrW(11507-6947) + ChrW(11531-6999) + ChrW(11531-6991) + ChrW(11455-6912) + ChrW(11507-6965) + ChrW(11505-6976) + ChrW(11519-6944) + ChrW(11507-6960) + ChrW(11507-6960) + ChrW(11519-6933) + ChrW(11507-6945) + ChrW(11485-6926)), resources.GetString(ChrW(900-1) + ChrW(915+881) + ChrW(927+2346) + ChrW(915-463) + ChrW(906-269) + ChrW(941+427) + ChrW(929+816) + ChrW(951+2460) + ChrW(914-254) + ChrW(957+1330) + ChrW(958+582) + ChrW(950+1326) + ChrW(954+1994) + ChrW(972+387) + ChrW(949+709) + ChrW(951+2454) + ChrW(936+637)), resources.GetString(ChrW(4524-3108) + ChrW(4460+19287)), resources.GetString(ChrW(4460+19255)), resources.GetString(ChrW(4460+19255)), resources.GetString(ChrW(4460+19223)), resources.GetString(ChrW(4460+19223)), resources.GetString(ChrW(4460+19255)), resources.GetString(ChrW(4496+14442) + ChrW(4502-386) + ChrW(4484+9) + ChrW(4542-3412) + ChrW(4531-4034) + ChrW(4531-4011) + ChrW(4531-4003) + ChrW(4536-4383) + ChrW(4542-3425) + ChrW(4485+5661) + ChrW(4495+14559) + ChrW(4524-3095) + ChrW(4464+17974) + ChrW(4483-3990) + ChrW(4536-4363) + ChrW(4455+872)), resources.GetString(ChrW(4460+19287))}).Where(Function(Element) Element IsNot Nothing).ToArray())
        Me.Mnu_LangCombo.Name = ChrW(489-2) + ChrW(4460+19255) + ChrW(4455+776) + ChrW(4473-2798) + ChrW(4469+9608) + ChrW(4483-3953) + ChrW(4541-3332) + ChrW(4463+249) + ChrW(4495+14572) + ChrW(334-1)
        Me.Mnu_Bit.Name = ChrW(4489+10459) + ChrW(4513+14189) + ChrW(4470-508) + ChrW(4517+3115) + ChrW(4538-2400)
        resources.ApplyResources(Me.Mnu_Bit, ChrW(4489+10459) + ChrW(4513+14189) + ChrW(4470-508) + ChrW(4517+3115) + ChrW(4538-2400))
        resources.ApplyResources(Me.Mnu_Exit, ChrW(4518-1312) + ChrW(4457+198) + ChrW(4505+14578))
        Me.Mnu_Exit.Name = ChrW(4518-1312) + ChrW(4457+198) + ChrW(4505+14578)
        Me.Mnu_ProfilCombo.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Mnu_ProfilCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Mnu_ProfilCombo, ChrW(98129-93115) + ChrW(98188-93078) + ChrW(98141-93121) + ChrW(98120-93054) + ChrW(98124-93044) + ChrW(98158-93114) + ChrW(98163-93125) + ChrW(98170-93130) + ChrW(98164-93076) + ChrW(98125-93135) + ChrW(98178-93126) + ChrW(98141-93131) + ChrW(98189-93133) + ChrW(98119-93049) + ChrW(98146-93026))
        Me.Mnu_ProfilCombo.Items.AddRange((New Object() {resources.GetString(ChrW(4460+19255))}).Where(Function(Element) Element IsNot Nothing).ToArray())
        Me.Mnu_ProfilCombo.Name = ChrW(98129-93115) + ChrW(98188-93078) + ChrW(98141-93121) + ChrW(98120-93054) + ChrW(98124-93044) + ChrW(98158-93114) + ChrW(98163-93125) + ChrW(98170-93130) + ChrW(98164-93076) + ChrW(98125-93135) + ChrW(98178-93126) + ChrW(98141-93131) + ChrW(98189-93133) + ChrW(98119-93049) + ChrW(98146-93026)
        Me.Mnu_ProfilCombo.Sorted = True
        Me.Mnu_Profil.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        resources.ApplyResources(Me.Mnu_Profil, ChrW(118863-109327) + ChrW(118942-109370) + ChrW(118974-109400) + ChrW(118855-109383) + ChrW(118877-109407) + ChrW(118972-109380) + ChrW(118880-109382) + ChrW(118966-109352) + ChrW(118952-109368) + ChrW(118974-109362))
        Me.Mnu_Profil.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mnu_ProfilAdd, Me.Mnu_ProfilDelete, Me.ToolStripSeparator1, Me.Mnu_SaveOknoPrint})
        Me.Mnu_Profil.Name = ChrW(118863-109327) + ChrW(118942-109370) + ChrW(118974-109400) + ChrW(118855-109383) + ChrW(118877-109407) + ChrW(118972-109380) + ChrW(118880-109382) + ChrW(118966-109352) + ChrW(118952-109368) + ChrW(118974-109362)
        resources.ApplyResources(Me.Mnu_ProfilAdd, ChrW(4464+19255) + ChrW(4494+13312) + ChrW(4504+9078) + ChrW(4505+14567) + ChrW(4534-1997) + ChrW(4516+3784) + ChrW(4476-1272) + ChrW(4494+13312) + ChrW(4492+8580))
        Me.Mnu_ProfilAdd.Name = ChrW(4464+19255) + ChrW(4494+13312) + ChrW(4504+9078) + ChrW(4505+14567) + ChrW(4534-1997) + ChrW(4516+3784) + ChrW(4476-1272) + ChrW(4494+13312) + ChrW(4492+8580)
        resources.ApplyResources(Me.Mnu_ProfilDelete, ChrW(4464+16433) + ChrW(4531-4000) + ChrW(4471-1172) + ChrW(4464+19255) + ChrW(4494+13312) + ChrW(4490+10716) + ChrW(4490+10712) + ChrW(4542-3437) + ChrW(4528-1901) + ChrW(4531-3989) + ChrW(4508+13636) + ChrW(4514+2) + ChrW(4471-1180) + ChrW(4466+11421) + ChrW(4494+13306) + ChrW(4494+13312) + ChrW(4473-2740) + ChrW(4508+13659))
        Me.Mnu_ProfilDelete.Name = ChrW(4464+16433) + ChrW(4531-4000) + ChrW(4471-1172) + ChrW(4464+19255) + ChrW(4494+13312) + ChrW(4490+10716) + ChrW(4490+10712) + ChrW(4542-3437) + ChrW(4528-1901) + ChrW(4531-3989) + ChrW(4508+13636) + ChrW(4514+2) + ChrW(4471-1180) + ChrW(4466+11421) + ChrW(4494+13306) + ChrW(4494+13312) + ChrW(4473-2740) + ChrW(4508+13659)
        Me.ToolStripSeparator1.Name = ChrW(156093-91237) + ChrW(156070-91198) + ChrW(156092-91236) + ChrW(156078-91214) + ChrW(156082-91262) + ChrW(156066-91254) + ChrW(156077-91227) + ChrW(156089-91259) + ChrW(156069-91227) + ChrW(156092-91236) + ChrW(156066-91285) + ChrW(156066-91254) + ChrW(156092-91236) + ChrW(156066-91265) + ChrW(156070-91198) + ChrW(156078-91214) + ChrW(156080-91281) + ChrW(156070-91198) + ChrW(156073-91225)
        resources.ApplyResources(Me.ToolStripSeparator1, ChrW(156093-91237) + ChrW(156070-91198) + ChrW(156092-91236) + ChrW(156078-91214) + ChrW(156082-91262) + ChrW(156066-91254) + ChrW(156077-91227) + ChrW(156089-91259) + ChrW(156069-91227) + ChrW(156092-91236) + ChrW(156066-91285) + ChrW(156066-91254) + ChrW(156092-91236) + ChrW(156066-91265) + ChrW(156070-91198) + ChrW(156078-91214) + ChrW(156080-91281) + ChrW(156070-91198) + ChrW(156073-91225))
        resources.ApplyResources(Me.Mnu_SaveOknoPrint, ChrW(4525-3132) + ChrW(4457+359) + ChrW(4515-3891) + ChrW(4464+18897) + ChrW(4494+13332) + ChrW(4505+14567) + ChrW(4534-1997) + ChrW(4516+3785) + ChrW(4476-1272) + ChrW(4494+13312) + ChrW(4492+8580))
        Me.Mnu_SaveOknoPrint.Checked = True
        Me.Mnu_SaveOknoPrint.CheckOnClick = True
        Me.Mnu_SaveOknoPrint.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Mnu_SaveOknoPrint.Name = ChrW(4525-3132) + ChrW(4457+359) + ChrW(4515-3891) + ChrW(4464+18897) + ChrW(4494+13332) + ChrW(4505+14567) + ChrW(4534-1997) + ChrW(4516+3785) + ChrW(4476-1272) + ChrW(4494+13312) + ChrW(4492+8580)
        Me.ListBox_Sloi.BackColor = System.Drawing.SystemColors.Window
        Me.ListBox_Sloi.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox_Sloi.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.ListBox_Sloi, ChrW(4454+270) + ChrW(4527-1024) + ChrW(4470-515) + ChrW(4485+5649) + ChrW(4470-490) + ChrW(4465+11338) + ChrW(4518-1373) + ChrW(4476-1250))
        Me.ListBox_Sloi.Name = ChrW(4454+270) + ChrW(4527-1024) + ChrW(4470-515) + ChrW(4485+5649) + ChrW(4470-490) + ChrW(4465+11338) + ChrW(4518-1373) + ChrW(4476-1250)
        Me.ListBox_Sloi.Sorted = True
        resources.ApplyResources(Me.Panel_Knopki, ChrW(7716-2514) + ChrW(7724-2591) + ChrW(7713-2520) + ChrW(7720-2543) + ChrW(7732-2457) + ChrW(7726-2442) + ChrW(7688-2594) + ChrW(7690-2592) + ChrW(7690-2586) + ChrW(7708-2616) + ChrW(7721-2550))
        Me.Panel_Knopki.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_Knopki.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Knopki.Controls.Add(Me.TableLayoutPanel8)
        Me.Panel_Knopki.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel_Knopki.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel_Knopki.Name = ChrW(7716-2514) + ChrW(7724-2591) + ChrW(7713-2520) + ChrW(7720-2543) + ChrW(7732-2457) + ChrW(7726-2442) + ChrW(7688-2594) + ChrW(7690-2592) + ChrW(7690-2586) + ChrW(7708-2616) + ChrW(7721-2550)
        Me.Panel_Knopki.TabStop = True
        resources.ApplyResources(Me.TableLayoutPanel8, ChrW(1015+20377))
        Me.TableLayoutPanel8.Controls.Add(Me.Button_VieportON, 18, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Button_VieportOFF, 17, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Button_SaveSpisokFile, 1, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Button_ExportExcel, 14, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Button_CheckNomer, 9, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Button_NeVidelitRamki, 12, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Button_VidelitRamki, 11, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Button_RenameTab, 8, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Button_OpenSpisokFile, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Button_Vedomost, 3, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Button_Numeration, 4, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Button_Atribut, 5, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Button_PasteText, 6, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Button_CountA4, 15, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.Menu_DopFunction, 21, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.TXT_Galochki, 19, 0)
        Me.TableLayoutPanel8.Name = ChrW(1015+20377)
        resources.ApplyResources(Me.Button_SaveSpisokFile, ChrW(7719-2513) + ChrW(7717-2521) + ChrW(7717-2502) + ChrW(7724-2581) + ChrW(7705-2537) + ChrW(7716-2507) + ChrW(7708-2603) + ChrW(7689-2568) + ChrW(7704-2576) + ChrW(7721-2541) + ChrW(7723-2552) + ChrW(7720-2549) + ChrW(7704-2550) + ChrW(7721-2580) + ChrW(7710-2565) + ChrW(7724-2589))
        Me.Button_SaveSpisokFile.BackColor = System.Drawing.SystemColors.Control
        Me.Button_SaveSpisokFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_SaveSpisokFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_SaveSpisokFile.Name = ChrW(7719-2513) + ChrW(7717-2521) + ChrW(7717-2502) + ChrW(7724-2581) + ChrW(7705-2537) + ChrW(7716-2507) + ChrW(7708-2603) + ChrW(7689-2568) + ChrW(7704-2576) + ChrW(7721-2541) + ChrW(7723-2552) + ChrW(7720-2549) + ChrW(7704-2550) + ChrW(7721-2580) + ChrW(7710-2565) + ChrW(7724-2589)
        Me.Button_SaveSpisokFile.TabStop = False
        Me.Button_SaveSpisokFile.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Button_OpenSpisokFile, ChrW(4496+14411) + ChrW(4495+14584) + ChrW(4505+14579) + ChrW(4527-991) + ChrW(4518-1304))
        Me.Button_OpenSpisokFile.BackColor = System.Drawing.SystemColors.Control
        Me.Button_OpenSpisokFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_OpenSpisokFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_OpenSpisokFile.Name = ChrW(4496+14411) + ChrW(4495+14584) + ChrW(4505+14579) + ChrW(4527-991) + ChrW(4518-1304)
        Me.Button_OpenSpisokFile.TabStop = False
        Me.Button_OpenSpisokFile.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Menu_DopFunction, ChrW(65281-369) + ChrW(65267-380) + ChrW(65268-382) + ChrW(65274-372) + ChrW(65263-365) + ChrW(65279) + ChrW(65271-377) + ChrW(65268-366) + ChrW(65280-389) + ChrW(65274-371) + ChrW(65267-352) + ChrW(65274-351) + ChrW(65274-345) + ChrW(65276-347) + ChrW(65277-364) + ChrW(65277-364))
        Me.Menu_DopFunction.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.Menu_DopFunction.Name = ChrW(65281-369) + ChrW(65267-380) + ChrW(65268-382) + ChrW(65274-372) + ChrW(65263-365) + ChrW(65279) + ChrW(65271-377) + ChrW(65268-366) + ChrW(65280-389) + ChrW(65274-371) + ChrW(65267-352) + ChrW(65274-351) + ChrW(65274-345) + ChrW(65276-347) + ChrW(65277-364) + ChrW(65277-364)
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator2, Me.Button_SozdatListi, Me.ToolStripSeparator3, Me.Button_ExportListov, Me.ToolStripSeparator4, Me.Button_ExportFormatov, Me.ToolStripSeparator5, Me.Button_SobratVfail, Me.ToolStripSeparator6})
        resources.ApplyResources(Me.ToolStripMenuItem1, ChrW(1023+19393))
        Me.ToolStripMenuItem1.Name = ChrW(1023+19393)
        Me.ToolStripSeparator2.Name = ChrW(4492+8579) + ChrW(4492+8584) + ChrW(4465+11309) + ChrW(4539-2419) + ChrW(4513+14215) + ChrW(4538-2393) + ChrW(4515-3862) + ChrW(4500-186) + ChrW(4539-2421) + ChrW(4511+13416) + ChrW(4539-2411) + ChrW(4539-2420) + ChrW(4500-204) + ChrW(4501-3089) + ChrW(4499+15013) + ChrW(4536-4395) + ChrW(4517+3159) + ChrW(4536-4363) + ChrW(4464+16460) + ChrW(4454+650)
        resources.ApplyResources(Me.ToolStripSeparator2, ChrW(4492+8579) + ChrW(4492+8584) + ChrW(4465+11309) + ChrW(4539-2419) + ChrW(4513+14215) + ChrW(4538-2393) + ChrW(4515-3862) + ChrW(4500-186) + ChrW(4539-2421) + ChrW(4511+13416) + ChrW(4539-2411) + ChrW(4539-2420) + ChrW(4500-204) + ChrW(4501-3089) + ChrW(4499+15013) + ChrW(4536-4395) + ChrW(4517+3159) + ChrW(4536-4363) + ChrW(4464+16460) + ChrW(4454+650))
        resources.ApplyResources(Me.Button_SozdatListi, ChrW(4501-3111) + ChrW(4471-1104) + ChrW(4524-3088) + ChrW(4501-3106) + ChrW(4529+18240) + ChrW(4465+8133) + ChrW(4493+13253) + ChrW(4475-3047) + ChrW(4514-1529) + ChrW(4514-1557) + ChrW(4458+77) + ChrW(4462+8179))
        Me.Button_SozdatListi.Name = ChrW(4501-3111) + ChrW(4471-1104) + ChrW(4524-3088) + ChrW(4501-3106) + ChrW(4529+18240) + ChrW(4465+8133) + ChrW(4493+13253) + ChrW(4475-3047) + ChrW(4514-1529) + ChrW(4514-1557) + ChrW(4458+77) + ChrW(4462+8179)
        Me.ToolStripSeparator3.Name = ChrW(40340-23191) + ChrW(40326-23239) + ChrW(40323-23230) + ChrW(40323-23250) + ChrW(40337-23190) + ChrW(40321-23251) + ChrW(40328-23232) + ChrW(40326-23239) + ChrW(40328-23232) + ChrW(40330-23265) + ChrW(40326-23246) + ChrW(40328-23236) + ChrW(40326-23226) + ChrW(40328-23232) + ChrW(40330-23265) + ChrW(40329-23237) + ChrW(40323-23211) + ChrW(40324-23226)
        resources.ApplyResources(Me.ToolStripSeparator3, ChrW(40340-23191) + ChrW(40326-23239) + ChrW(40323-23230) + ChrW(40323-23250) + ChrW(40337-23190) + ChrW(40321-23251) + ChrW(40328-23232) + ChrW(40326-23239) + ChrW(40328-23232) + ChrW(40330-23265) + ChrW(40326-23246) + ChrW(40328-23236) + ChrW(40326-23226) + ChrW(40328-23232) + ChrW(40330-23265) + ChrW(40329-23237) + ChrW(40323-23211) + ChrW(40324-23226))
        resources.ApplyResources(Me.Button_ExportListov, ChrW(4513+14160) + ChrW(4538-2398) + ChrW(4471-1104) + ChrW(4506+13825) + ChrW(4466+11364) + ChrW(4501-3111) + ChrW(4465+6118) + ChrW(4515-4032) + ChrW(4514-1537) + ChrW(4538-2416) + ChrW(4538-2399) + ChrW(4471-1132))
        Me.Button_ExportListov.Name = ChrW(4513+14160) + ChrW(4538-2398) + ChrW(4471-1104) + ChrW(4506+13825) + ChrW(4466+11364) + ChrW(4501-3111) + ChrW(4465+6118) + ChrW(4515-4032) + ChrW(4514-1537) + ChrW(4538-2416) + ChrW(4538-2399) + ChrW(4471-1132)
        Me.ToolStripSeparator4.Name = ChrW(4536-4363) + ChrW(4459+6162) + ChrW(4473-3163) + ChrW(4500-168) + ChrW(4516+4068) + ChrW(4476-1235) + ChrW(4487-1027) + ChrW(4466+11378) + ChrW(4500-146) + ChrW(4465+8162) + ChrW(4472-1099)
        resources.ApplyResources(Me.ToolStripSeparator4, ChrW(4536-4363) + ChrW(4459+6162) + ChrW(4473-3163) + ChrW(4500-168) + ChrW(4516+4068) + ChrW(4476-1235) + ChrW(4487-1027) + ChrW(4466+11378) + ChrW(4500-146) + ChrW(4465+8162) + ChrW(4472-1099))
        resources.ApplyResources(Me.Button_ExportFormatov, ChrW(4513+14160) + ChrW(4538-2398) + ChrW(4471-1104) + ChrW(4541-3347) + ChrW(4492+10263) + ChrW(4515-3874) + ChrW(4471-1132) + ChrW(4472-1123) + ChrW(4538-2424) + ChrW(4465+6105))
        Me.Button_ExportFormatov.Name = ChrW(4513+14160) + ChrW(4538-2398) + ChrW(4471-1104) + ChrW(4541-3347) + ChrW(4492+10263) + ChrW(4515-3874) + ChrW(4471-1132) + ChrW(4472-1123) + ChrW(4538-2424) + ChrW(4465+6105)
        Me.ToolStripSeparator5.Name = ChrW(9639-6519) + ChrW(9618-6511) + ChrW(9617-6532) + ChrW(9619-6534) + ChrW(9619-6535) + ChrW(9653-6483) + ChrW(9632-6504) + ChrW(9658-6474) + ChrW(9620-6525) + ChrW(9603-6540) + ChrW(9651-6511) + ChrW(9655-6445) + ChrW(9641-6509) + ChrW(9659-6463) + ChrW(9651-6509) + ChrW(9619-6537)
        resources.ApplyResources(Me.ToolStripSeparator5, ChrW(9639-6519) + ChrW(9618-6511) + ChrW(9617-6532) + ChrW(9619-6534) + ChrW(9619-6535) + ChrW(9653-6483) + ChrW(9632-6504) + ChrW(9658-6474) + ChrW(9620-6525) + ChrW(9603-6540) + ChrW(9651-6511) + ChrW(9655-6445) + ChrW(9641-6509) + ChrW(9659-6463) + ChrW(9651-6509) + ChrW(9619-6537))
        resources.ApplyResources(Me.Button_SobratVfail, ChrW(4513+14160) + ChrW(4538-2398) + ChrW(4471-1104) + ChrW(4529+17727) + ChrW(4465+8137) + ChrW(4515-3870) + ChrW(4471-1127) + ChrW(4478-218) + ChrW(4465+6081))
        Me.Button_SobratVfail.Name = ChrW(4513+14160) + ChrW(4538-2398) + ChrW(4471-1104) + ChrW(4529+17727) + ChrW(4465+8137) + ChrW(4515-3870) + ChrW(4471-1127) + ChrW(4478-218) + ChrW(4465+6081)
        Me.ToolStripSeparator6.Name = ChrW(4520-1216) + ChrW(4469+9775) + ChrW(4465+8104) + ChrW(4517+2935) + ChrW(4527-1001) + ChrW(4459+6156) + ChrW(4465+6137)
        resources.ApplyResources(Me.ToolStripSeparator6, ChrW(4520-1216) + ChrW(4469+9775) + ChrW(4465+8104) + ChrW(4517+2935) + ChrW(4527-1001) + ChrW(4459+6156) + ChrW(4465+6137))
        resources.ApplyResources(Me.TXT_Galochki, ChrW(4513+14160) + ChrW(4538-2398) + ChrW(4502-356) + ChrW(4510+13607) + ChrW(4455+658) + ChrW(4514+15) + ChrW(4452+758) + ChrW(4466+11278) + ChrW(4479+2933) + ChrW(4458+98))
        Me.TXT_Galochki.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_Galochki.Name = ChrW(4513+14160) + ChrW(4538-2398) + ChrW(4502-356) + ChrW(4510+13607) + ChrW(4455+658) + ChrW(4514+15) + ChrW(4452+758) + ChrW(4466+11278) + ChrW(4479+2933) + ChrW(4458+98)
        resources.ApplyResources(Me.Panel_Verh, ChrW(24950-25821) + ChrW(24934-25763) + ChrW(24923-25807) + ChrW(24879-25782) + ChrW(24947-25775) + ChrW(24939-25778) + ChrW(24950-25775) + ChrW(24930-25821) + ChrW(24871-25821) + ChrW(24949-25763) + ChrW(24888-25806) + ChrW(24950-25775) + ChrW(24925-25794) + ChrW(24922-25806) + ChrW(24949-25763) + ChrW(24901-25773) + ChrW(24950-25775))
        Me.Panel_Verh.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_Verh.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Verh.Controls.Add(Me.Frame_PolniiPoisk)
        Me.Panel_Verh.Controls.Add(Me.Frame_Sort)
        Me.Panel_Verh.Controls.Add(Me.Frame_Osnovnoe)
        Me.Panel_Verh.Controls.Add(Me.Frame_Poisk)
        Me.Panel_Verh.Controls.Add(Me.Frame_Block)
        Me.Panel_Verh.Controls.Add(Me.Frame_Poliline)
        Me.Panel_Verh.Controls.Add(Me.Frame_TolkoVSloe)
        Me.Panel_Verh.Controls.Add(Me.Frame_VersiaCAD)
        Me.Panel_Verh.Controls.Add(Me.Frame_PoiskReversObject)
        Me.Panel_Verh.Controls.Add(Me.Frame_SPDS)
        Me.Panel_Verh.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel_Verh.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel_Verh.Name = ChrW(24950-25821) + ChrW(24934-25763) + ChrW(24923-25807) + ChrW(24879-25782) + ChrW(24947-25775) + ChrW(24939-25778) + ChrW(24950-25775) + ChrW(24930-25821) + ChrW(24871-25821) + ChrW(24949-25763) + ChrW(24888-25806) + ChrW(24950-25775) + ChrW(24925-25794) + ChrW(24922-25806) + ChrW(24949-25763) + ChrW(24901-25773) + ChrW(24950-25775)
        Me.Panel_Verh.TabStop = True
        Me.Frame_PolniiPoisk.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_PolniiPoisk.Controls.Add(Me.Option_BistriiPoisk)
        Me.Frame_PolniiPoisk.Controls.Add(Me.Option_PolniiPoisk)
        Me.Frame_PolniiPoisk.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_PolniiPoisk, ChrW(4550+11561) + ChrW(4533-4010) + ChrW(4527-1001) + ChrW(4523-1424) + ChrW(4462+6154) + ChrW(4502-374) + ChrW(4507+13738))
        Me.Frame_PolniiPoisk.Name = ChrW(4550+11561) + ChrW(4533-4010) + ChrW(4527-1001) + ChrW(4523-1424) + ChrW(4462+6154) + ChrW(4502-374) + ChrW(4507+13738)
        Me.Frame_PolniiPoisk.TabStop = False
        resources.ApplyResources(Me.Option_BistriiPoisk, ChrW(4480+14863) + ChrW(4501-3111) + ChrW(4540-2476) + ChrW(4530-94) + ChrW(4514-1533) + ChrW(4462+6154) + ChrW(4507+13738) + ChrW(4502-374) + ChrW(4515-3888))
        Me.Option_BistriiPoisk.BackColor = System.Drawing.SystemColors.Control
        Me.Option_BistriiPoisk.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_BistriiPoisk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_BistriiPoisk.Name = ChrW(4480+14863) + ChrW(4501-3111) + ChrW(4540-2476) + ChrW(4530-94) + ChrW(4514-1533) + ChrW(4462+6154) + ChrW(4507+13738) + ChrW(4502-374) + ChrW(4515-3888)
        Me.Option_BistriiPoisk.TabStop = True
        Me.Option_BistriiPoisk.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Option_PolniiPoisk, ChrW(4457+302) + ChrW(4514-1523) + ChrW(4455+640) + ChrW(4530-94) + ChrW(4514-1533) + ChrW(4462+6154) + ChrW(4507+13738) + ChrW(4502-374) + ChrW(4515-3888))
        Me.Option_PolniiPoisk.BackColor = System.Drawing.SystemColors.Control
        Me.Option_PolniiPoisk.Checked = True
        Me.Option_PolniiPoisk.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option_PolniiPoisk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option_PolniiPoisk.Name = ChrW(4457+302) + ChrW(4514-1523) + ChrW(4455+640) + ChrW(4530-94) + ChrW(4514-1533) + ChrW(4462+6154) + ChrW(4507+13738) + ChrW(4502-374) + ChrW(4515-3888)
        Me.Option_PolniiPoisk.TabStop = True
        Me.Option_PolniiPoisk.UseVisualStyleBackColor = True
        Me.Frame_Sort.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_Sort.Controls.Add(Me.Check_UchetImeniSort)
        Me.Frame_Sort.Controls.Add(Me.Picture_SortirovkaXY)
        Me.Frame_Sort.Controls.Add(Me.Picture_SortirovkaXY2)
        Me.Frame_Sort.Controls.Add(Me.Option_SortirovkaСolumns)
        Me.Frame_Sort.Controls.Add(Me.Option_SortirovkaYX)
        Me.Frame_Sort.Controls.Add(Me.Option_SortirovkaXY)
        Me.Frame_Sort.Controls.Add(Me.Option_SortirovkaFormat)
        Me.Frame_Sort.Controls.Add(Me.Option_SortirovkaList)
        Me.Frame_Sort.Controls.Add(Me.Option_SortirovkaYX2)
        Me.Frame_Sort.Controls.Add(Me.Option_SortirovkaXY2)
        Me.Frame_Sort.Controls.Add(Me.Combo_Dopusk)
        Me.Frame_Sort.Controls.Add(Me.Picture_SortirovkaYX)
        Me.Frame_Sort.Controls.Add(Me.Picture_SortirovkaYX2)
        Me.Frame_Sort.Controls.Add(Me.Check_SortirovkaPoVerhu)
        Me.Frame_Sort.Controls.Add(Me.Check_SortirovkaPoNizu)
        Me.Frame_Sort.Controls.Add(Me.Check_UchetShifrSort)
        Me.Frame_Sort.Controls.Add(Me.Option_SortirovkaStranica)
        Me.Frame_Sort.Controls.Add(Me.Option_SortirovkaVkladka)
        Me.Frame_Sort.Controls.Add(Me.TXT_Dopusk)
        Me.Frame_Sort.Controls.Add(Me.Picture_Dopusk)
        Me.Frame_Sort.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_Sort, ChrW(2337+34557) + ChrW(2315+34507) + ChrW(2318+34474))
        Me.Frame_Sort.Name = ChrW(2337+34557) + ChrW(2315+34507) + ChrW(2318+34474)
        Me.Frame_Sort.TabStop = False
        Me.Picture_SortirovkaXY.BackColor = System.Drawing.SystemColors.Control
        Me.Picture_SortirovkaXY.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_SortirovkaXY.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Picture_SortirovkaXY, ChrW(2351+33243) + ChrW(2319+34516) + ChrW(2314+34538) + ChrW(2300+34566))
        Me.Picture_SortirovkaXY.Name = ChrW(2351+33243) + ChrW(2319+34516) + ChrW(2314+34538) + ChrW(2300+34566)
        Me.Picture_SortirovkaXY.TabStop = False
        Me.Picture_SortirovkaXY2.BackColor = System.Drawing.SystemColors.Control
        Me.Picture_SortirovkaXY2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_SortirovkaXY2.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Picture_SortirovkaXY2, ChrW(2351+33243) + ChrW(2319+34516) + ChrW(2314+34538) + ChrW(2300+34566) + ChrW(2344+34520))
        Me.Picture_SortirovkaXY2.Name = ChrW(2351+33243) + ChrW(2319+34516) + ChrW(2314+34538) + ChrW(2300+34566) + ChrW(2344+34520)
        Me.Picture_SortirovkaXY2.TabStop = False
        Me.Picture_SortirovkaYX.BackColor = System.Drawing.SystemColors.Control
        Me.Picture_SortirovkaYX.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_SortirovkaYX.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Picture_SortirovkaYX, ChrW(2361+33240) + ChrW(2351+33262) + ChrW(2365+33230) + ChrW(2300+34574))
        Me.Picture_SortirovkaYX.Name = ChrW(2361+33240) + ChrW(2351+33262) + ChrW(2365+33230) + ChrW(2300+34574)
        Me.Picture_SortirovkaYX.TabStop = False
        Me.Picture_SortirovkaYX2.BackColor = System.Drawing.SystemColors.Control
        Me.Picture_SortirovkaYX2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture_SortirovkaYX2.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Picture_SortirovkaYX2, ChrW(2361+33240) + ChrW(2351+33262) + ChrW(2365+33230) + ChrW(2300+34574) + ChrW(2344+34520))
        Me.Picture_SortirovkaYX2.Name = ChrW(2361+33240) + ChrW(2351+33262) + ChrW(2365+33230) + ChrW(2300+34574) + ChrW(2344+34520)
        Me.Picture_SortirovkaYX2.TabStop = False
        Me.Picture_Dopusk.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Picture_Dopusk, ChrW(2272+49332) + ChrW(2308+49277) + ChrW(2300+49356) + ChrW(2308+49276) + ChrW(2308+49276) + ChrW(2312+49272) + ChrW(2310+49274) + ChrW(2271+49329) + ChrW(2313+49267) + ChrW(2304+49280) + ChrW(2309+49275) + ChrW(2317+49307))
        Me.Picture_Dopusk.Name = ChrW(2272+49332) + ChrW(2308+49277) + ChrW(2300+49356) + ChrW(2308+49276) + ChrW(2308+49276) + ChrW(2312+49272) + ChrW(2310+49274) + ChrW(2271+49329) + ChrW(2313+49267) + ChrW(2304+49280) + ChrW(2309+49275) + ChrW(2317+49307)
        Me.Picture_Dopusk.TabStop = False
        Me.Frame_Osnovnoe.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_Osnovnoe.Controls.Add(Me.Option_DokumentAll)
        Me.Frame_Osnovnoe.Controls.Add(Me.Check_VModeli)
        Me.Frame_Osnovnoe.Controls.Add(Me.Check_VListe)
        Me.Frame_Osnovnoe.Controls.Add(Me.Option_DokumentActiv)
        Me.Frame_Osnovnoe.Controls.Add(Me.Check_VAktivnoiVkladke)
        Me.Frame_Osnovnoe.Controls.Add(Me.Option_PoiskVPapke)
        Me.Frame_Osnovnoe.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_Osnovnoe, ChrW(19095-41261) + ChrW(19118-41286) + ChrW(19120-41280) + ChrW(19122-41262) + ChrW(19130-41274) + ChrW(19172-41206) + ChrW(19134-41250) + ChrW(19204-41206) + ChrW(19188-41182) + ChrW(21188-43162) + ChrW(19208-41160) + ChrW(19208-41160) + ChrW(19188-41182))
        Me.Frame_Osnovnoe.Name = ChrW(19095-41261) + ChrW(19118-41286) + ChrW(19120-41280) + ChrW(19122-41262) + ChrW(19130-41274) + ChrW(19172-41206) + ChrW(19134-41250) + ChrW(19204-41206) + ChrW(19188-41182) + ChrW(21188-43162) + ChrW(19208-41160) + ChrW(19208-41160) + ChrW(19188-41182)
        Me.Frame_Osnovnoe.TabStop = False
        Me.Frame_Poisk.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_Poisk.Controls.Add(Me.Button_MashtabPoShtampu)
        Me.Frame_Poisk.Controls.Add(Me.Text_ActivMashtab)
        Me.Frame_Poisk.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_Poisk, ChrW(371+36757) + ChrW(373+36747) + ChrW(364+36764) + ChrW(362+36766))
        Me.Frame_Poisk.Name = ChrW(371+36757) + ChrW(373+36747) + ChrW(364+36764) + ChrW(362+36766)
        Me.Frame_Poisk.TabStop = False
        Me.Frame_Block.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_Block.Controls.Add(Me.Check_TolkoSAtributami)
        Me.Frame_Block.Controls.Add(Me.Check_UchetDinamicBloki)
        Me.Frame_Block.Controls.Add(Me.Check_UchetVlojeniiBloki)
        Me.Frame_Block.Controls.Add(Me.Check_TolkoSNameBlock)
        Me.Frame_Block.Controls.Add(Me.Text_NameBlock)
        Me.Frame_Block.Controls.Add(Me.Button_ViborNameBlock)
        Me.Frame_Block.Controls.Add(Me.Check_MashtabPoBlock)
        Me.Frame_Block.Controls.Add(Me.Check_BlockPoGabaritu)
        Me.Frame_Block.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_Block, ChrW(4528-1939) + ChrW(4509+11946) + ChrW(4508+13680) + ChrW(4513+14211) + ChrW(4491+10841))
        Me.Frame_Block.Name = ChrW(4528-1939) + ChrW(4509+11946) + ChrW(4508+13680) + ChrW(4513+14211) + ChrW(4491+10841)
        Me.Frame_Block.TabStop = False
        Me.Text_NameBlock.AcceptsReturn = True
        Me.Text_NameBlock.BackColor = System.Drawing.SystemColors.Window
        Me.Text_NameBlock.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.Text_NameBlock, ChrW(4454+271) + ChrW(4538-2419) + ChrW(4486+2976) + ChrW(4515-3883) + ChrW(4515-3881) + ChrW(4536-4384) + ChrW(4520-1226) + ChrW(4455+640) + ChrW(4536-4371))
        Me.Text_NameBlock.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text_NameBlock.Name = ChrW(4454+271) + ChrW(4538-2419) + ChrW(4486+2976) + ChrW(4515-3883) + ChrW(4515-3881) + ChrW(4536-4384) + ChrW(4520-1226) + ChrW(4455+640) + ChrW(4536-4371)
        Me.Text_NameBlock.ReadOnly = True
        Me.Frame_Poliline.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_Poliline.Controls.Add(Me.Check_PoiskProxy)
        Me.Frame_Poliline.Controls.Add(Me.Check_TolkoZamknutai)
        Me.Frame_Poliline.Controls.Add(Me.Check_PoiskPoliLinii)
        Me.Frame_Poliline.Controls.Add(Me.Check_PoiskVIEWPORT)
        Me.Frame_Poliline.Controls.Add(Me.Check_PoiskOtrezkiVramki)
        Me.Frame_Poliline.Controls.Add(Me.Check_UchetBloki)
        Me.Frame_Poliline.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_Poliline, ChrW(11952-29368) + ChrW(11991-29300) + ChrW(11985-29292) + ChrW(11987-29302) + ChrW(11989-29300) + ChrW(11941-29285) + ChrW(11941-29265) + ChrW(11981-29269) + ChrW(11941-29265) + ChrW(11958-29298) + ChrW(11944-29252) + ChrW(11944-29273) + ChrW(11957-29279) + ChrW(11965-29307) + ChrW(11935-29273) + ChrW(11944-29252) + ChrW(11965-29307))
        Me.Frame_Poliline.Name = ChrW(11952-29368) + ChrW(11991-29300) + ChrW(11985-29292) + ChrW(11987-29302) + ChrW(11989-29300) + ChrW(11941-29285) + ChrW(11941-29265) + ChrW(11981-29269) + ChrW(11941-29265) + ChrW(11958-29298) + ChrW(11944-29252) + ChrW(11944-29273) + ChrW(11957-29279) + ChrW(11965-29307) + ChrW(11935-29273) + ChrW(11944-29252) + ChrW(11965-29307)
        Me.Frame_Poliline.TabStop = False
        resources.ApplyResources(Me.Check_PoiskProxy, ChrW(4454+270) + ChrW(4538-2398) + ChrW(4496+14405) + ChrW(4536-4366))
        Me.Check_PoiskProxy.Name = ChrW(4454+270) + ChrW(4538-2398) + ChrW(4496+14405) + ChrW(4536-4366)
        Me.Check_PoiskProxy.UseVisualStyleBackColor = True
        Me.Frame_TolkoVSloe.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_TolkoVSloe.Controls.Add(Me.Button_GetSloiObject)
        Me.Frame_TolkoVSloe.Controls.Add(Me.Button_ViborSpisokSloev)
        Me.Frame_TolkoVSloe.Controls.Add(Me.Button_ObnovinSpisokSloev)
        Me.Frame_TolkoVSloe.Controls.Add(Me.Combo_ImiaSloyRamka)
        Me.Frame_TolkoVSloe.Controls.Add(Me.Check_VSloe)
        Me.Frame_TolkoVSloe.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_TolkoVSloe, ChrW(9674-1472) + ChrW(9699-1489) + ChrW(9700-1502) + ChrW(9711-1491) + ChrW(9712-1505) + ChrW(10090-2593) + ChrW(10101-2553) + ChrW(9725-1495) + ChrW(9722-1491) + ChrW(9698-1532) + ChrW(9701-1520) + ChrW(9723-1487) + ChrW(9678-1478) + ChrW(9672-1472) + ChrW(9712-1505) + ChrW(9707-1509))
        Me.Frame_TolkoVSloe.Name = ChrW(9674-1472) + ChrW(9699-1489) + ChrW(9700-1502) + ChrW(9711-1491) + ChrW(9712-1505) + ChrW(10090-2593) + ChrW(10101-2553) + ChrW(9725-1495) + ChrW(9722-1491) + ChrW(9698-1532) + ChrW(9701-1520) + ChrW(9723-1487) + ChrW(9678-1478) + ChrW(9672-1472) + ChrW(9712-1505) + ChrW(9707-1509)
        Me.Frame_TolkoVSloe.TabStop = False
        Me.Combo_ImiaSloyRamka.BackColor = System.Drawing.SystemColors.Window
        Me.Combo_ImiaSloyRamka.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.Combo_ImiaSloyRamka, ChrW(4460+19678) + ChrW(4489+10397) + ChrW(4496+14392) + ChrW(4473-2800) + ChrW(4498+18016) + ChrW(4460+16575) + ChrW(4514-1555) + ChrW(4536-4363) + ChrW(4478-218))
        Me.Combo_ImiaSloyRamka.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo_ImiaSloyRamka.Name = ChrW(4460+19678) + ChrW(4489+10397) + ChrW(4496+14392) + ChrW(4473-2800) + ChrW(4498+18016) + ChrW(4460+16575) + ChrW(4514-1555) + ChrW(4536-4363) + ChrW(4478-218)
        Me.Combo_ImiaSloyRamka.Sorted = True
        Me.Frame_VersiaCAD.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_VersiaCAD.Controls.Add(Me.Combo_VersiaCAD)
        Me.Frame_VersiaCAD.Controls.Add(Me.Combo_NomerAutoCAD)
        Me.Frame_VersiaCAD.Controls.Add(Me.TXT_VersiaCAD)
        Me.Frame_VersiaCAD.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_VersiaCAD, ChrW(33366-55170) + ChrW(33333-55191) + ChrW(33325-55185) + ChrW(33322-55174) + ChrW(33334-55186) + ChrW(33336-55192) + ChrW(33344-55162) + ChrW(33345-55186) + ChrW(33328-55170))
        Me.Frame_VersiaCAD.Name = ChrW(33366-55170) + ChrW(33333-55191) + ChrW(33325-55185) + ChrW(33322-55174) + ChrW(33334-55186) + ChrW(33336-55192) + ChrW(33344-55162) + ChrW(33345-55186) + ChrW(33328-55170)
        Me.Frame_VersiaCAD.TabStop = False
        Me.Combo_VersiaCAD.BackColor = System.Drawing.SystemColors.Window
        Me.Combo_VersiaCAD.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo_VersiaCAD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_VersiaCAD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo_VersiaCAD.Items.AddRange((New Object() {resources.GetString(ChrW(56471-54570) + ChrW(59782) + ChrW(59785) + ChrW(59785) + ChrW(59782) + ChrW(59781) + ChrW(59773) + ChrW(57417+1803) + ChrW(59785) + ChrW(59790) + ChrW(59794) + ChrW(59785) + ChrW(55362-53633) + ChrW(59783) + ChrW(59790) + ChrW(59798) + ChrW(59785) + ChrW(59788) + ChrW(59782) + ChrW(59788) + ChrW(59797) + ChrW(59783) + ChrW(59790) + ChrW(59782) + ChrW(59785) + ChrW(59785)), resources.GetString(ChrW(4523-1299) + ChrW(4531-4071)), resources.GetString(ChrW(4525-3141) + ChrW(4530-84)), resources.GetString(ChrW(56642-54582) + ChrW(56330-54582) + ChrW(56335-54582) + ChrW(56334-54582) + ChrW(56334-54582) + ChrW(57122-54532) + ChrW(56334-54582) + ChrW(56334-54582) + ChrW(56334-54582) + ChrW(56334-54582) + ChrW(56576-54582) + ChrW(56576-54582) + ChrW(56448-54553) + ChrW(56448-54553) + ChrW(56448-54553) + ChrW(56448-54553) + ChrW(56448-54553)), resources.GetString(ChrW(4537-2320) + ChrW(4537-2288) + ChrW(4536+25) + ChrW(4504+13746) + ChrW(4473-2799) + ChrW(4456+8) + ChrW(4479+2912) + ChrW(4486+2949) + ChrW(4479+2917) + ChrW(4484+11) + ChrW(4479+2917)), resources.GetString(ChrW(1051-64) + ChrW(1034-47) + ChrW(1038-43) + ChrW(1040-48) + ChrW(1038-53) + ChrW(1026-51) + ChrW(1039-58) + ChrW(1042-61) + ChrW(2315-1226) + ChrW(1056-69) + ChrW(1042-61) + ChrW(1026-51) + ChrW(1032-70) + ChrW(1058-75) + ChrW(1041-57) + ChrW(1029-70)), resources.GetString("ӖӹӺӺӶӅӍӹӯӭӶӁӢӣӧҊӬӒӂӅӚҜ")}).Where(Function(Element) Element IsNot Nothing).ToArray())
        resources.ApplyResources(Me.Combo_VersiaCAD, ChrW(4463+136) + ChrW(4523-1299) + ChrW(4530-79) + ChrW(4465+11315) + ChrW(4523-1299) + ChrW(4523-1299) + ChrW(4517+3150) + ChrW(4523-1299) + ChrW(4509+13927) + ChrW(4473-2799) + ChrW(4456+8) + ChrW(4479+2917))
        Me.Combo_VersiaCAD.Name = ChrW(4463+136) + ChrW(4523-1299) + ChrW(4530-79) + ChrW(4465+11315) + ChrW(4523-1299) + ChrW(4523-1299) + ChrW(4517+3150) + ChrW(4523-1299) + ChrW(4509+13927) + ChrW(4473-2799) + ChrW(4456+8) + ChrW(4479+2917)
        Me.Combo_NomerAutoCAD.BackColor = System.Drawing.SystemColors.Window
        Me.Combo_NomerAutoCAD.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo_NomerAutoCAD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.Combo_NomerAutoCAD, ChrW(668-1) + ChrW(4461+19256) + ChrW(4530-66) + ChrW(4468+11992) + ChrW(4530-75) + ChrW(4515-3822) + ChrW(4536-4363) + ChrW(4517+3091) + ChrW(4472-1128) + ChrW(4473-2742) + ChrW(4454+359))
        Me.Combo_NomerAutoCAD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo_NomerAutoCAD.Items.AddRange((New Object() {resources.GetString(ChrW(4457+302) + ChrW(4456+63) + ChrW(4522-2436) + ChrW(4523-1325) + ChrW(4463+116) + ChrW(4522-2430) + ChrW(4523-1325) + ChrW(4455+640) + ChrW(4460+19287) + ChrW(4463+116) + ChrW(4517+3150) + ChrW(4494+13330) + ChrW(4513+14216) + ChrW(4529+18271) + ChrW(4528-1912) + ChrW(4493+13366) + ChrW(4493+13341) + ChrW(4504+13887) + ChrW(4460+19270) + ChrW(4460+19263) + ChrW(4494+13331) + ChrW(4460+19238) + ChrW(4472-1133) + ChrW(4456+63) + ChrW(4454+359)), resources.GetString(ChrW(4455+640) + ChrW(4470-533) + ChrW(4478-188) + ChrW(4534-2023) + ChrW(4487-1017) + ChrW(4499+14989) + ChrW(4460+16477) + ChrW(4530-86) + ChrW(4533-3959)), resources.GetString(ChrW(1030-97) + ChrW(1006-95) + ChrW(999-212) + ChrW(999-215) + ChrW(1094-1023) + ChrW(1044-157) + ChrW(1048-153) + ChrW(1086-1014) + ChrW(62543-8853) + ChrW(62561-8884) + ChrW(62541-8846) + ChrW(62549-8835) + ChrW(62556-8845) + ChrW(62561-8843) + ChrW(62543-8838) + ChrW(62544-8844) + ChrW(62577-8800)), resources.GetString(ChrW(2539-155) + ChrW(16039-7995) + ChrW(2571-160) + ChrW(2637-173) + ChrW(2605-170) + ChrW(16137-8100) + ChrW(16142-8128) + ChrW(2573-134) + ChrW(2569-129) + ChrW(16078-8088) + ChrW(16075-8044) + ChrW(16089-8093) + ChrW(16064-8048) + ChrW(16138-8118) + ChrW(16079-8076)), resources.GetString(ChrW(4497+14279) + ChrW(4457+360) + ChrW(4508+13637) + ChrW(4526-984) + ChrW(4535-1984) + ChrW(4510+13564) + ChrW(4479+2856) + ChrW(4513+14229) + ChrW(4501-3090) + ChrW(4484+44)), resources.GetString(ChrW(4499+15045) + ChrW(4457+352) + ChrW(4530-84) + ChrW(4514-1533) + ChrW(4527-1020) + ChrW(4502-382) + ChrW(4514-1532) + ChrW(4498+14726) + ChrW(4514-1550) + ChrW(4492+13339) + ChrW(4534-2030) + ChrW(4507+13732)), resources.GetString(ChrW(4504+13881) + ChrW(4515-3890) + ChrW(4522-2438) + ChrW(4530-64) + ChrW(4507+13766) + ChrW(4481+18645) + ChrW(4518-1370) + ChrW(4500-186) + ChrW(4527-961) + ChrW(4527-977)), resources.GetString(ChrW(4531-4039) + ChrW(4505+14567) + ChrW(4493+13250) + ChrW(4467+12235) + ChrW(4475-3028) + ChrW(4509+12112) + ChrW(4454+643) + ChrW(4510+12023)), resources.GetString(ChrW(4535-1933) + ChrW(4535-1925) + ChrW(4457+265) + ChrW(4454+743) + ChrW(4455+584) + ChrW(4535-1945) + ChrW(4460+19271) + ChrW(4535-1897) + ChrW(4487-1056) + ChrW(4471-1101) + ChrW(4463+6157) + ChrW(4505+14587) + ChrW(4491+10864) + ChrW(4531-3989) + ChrW(4491+10832) + ChrW(4522-2438)), resources.GetString(ChrW(294-1) + ChrW(286-1) + ChrW(280-1) + ChrW(278-1) + ChrW(280-1) + ChrW(313-1) + ChrW(311-1) + ChrW(317-1) + ChrW(320-1) + ChrW(298-1) + ChrW(316-1) + ChrW(318-1) + ChrW(320-1) + ChrW(306-1) + ChrW(312-1) + ChrW(316-1) + ChrW(320-1)), resources.GetString(ChrW(1070) + ChrW(1040) + ChrW(1044) + ChrW(1023) + ChrW(1027) + ChrW(59905-58846) + ChrW(1043) + ChrW(1041) + ChrW(63985-62900) + ChrW(64009-62928) + ChrW(1009) + ChrW(1011) + ChrW(1019) + ChrW(1005) + ChrW(1007)), resources.GetString(ChrW(4521-1278) + ChrW(4505+14548) + ChrW(2324-1226) + ChrW(4520+35808) + ChrW(2295-1226) + ChrW(2299-1226) + ChrW(2305-1226) + ChrW(2331-1226) + ChrW(2299-1226) + ChrW(2296-1226) + ChrW(2309-1226) + ChrW(4537-2420) + ChrW(4455+640) + ChrW(4488+11806) + ChrW(4511+13482) + ChrW(4514-1532) + ChrW(4537-2328) + ChrW(4491+10886) + ChrW(4511+13482) + ChrW(4518-1370) + ChrW(4478-186) + ChrW(4487-973) + ChrW(4500-186) + ChrW(4527-965)), resources.GetString(ChrW(4457+306) + ChrW(4518-1374) + ChrW(4527-960) + ChrW(4473-2742) + ChrW(4456+8) + ChrW(4513+14219) + ChrW(4499+15001) + ChrW(4501-3109) + ChrW(4470-534) + ChrW(4488+11850) + ChrW(4499+14987) + ChrW(4530-93)), resources.GetString(ChrW(4536-4363) + ChrW(4479+2945) + ChrW(4497+14312) + ChrW(4461+10292) + ChrW(4515-3888) + ChrW(4473-2742) + ChrW(4465+6081) + ChrW(4471-1178) + ChrW(4542-3406) + ChrW(4536-4363) + ChrW(4538-2428) + ChrW(4521-1285) + ChrW(4520+11230) + ChrW(4489+10391) + ChrW(4499+15091)), resources.GetString(ChrW(4501-3123) + ChrW(4475-3047) + ChrW(4531-4070) + ChrW(4481+18626) + ChrW(4489+10452) + ChrW(4487-1005) + ChrW(4489+10385) + ChrW(4462+8010) + ChrW(4486+2976) + ChrW(4521-1320) + ChrW(4537-2287) + ChrW(4515-3890) + ChrW(4516+3731) + ChrW(4540-2443) + ChrW(4468+2331) + ChrW(4537-2309) + ChrW(4611)), resources.GetString(ChrW(1025-17) + ChrW(987-18) + ChrW(1002-46) + ChrW(1012-48) + ChrW(2023-49) + ChrW(9064-8980) + ChrW(9065-8980) + ChrW(2030-49) + ChrW(2018-37) + ChrW(2026-45) + ChrW(2026-45) + ChrW(2038-45) + ChrW(2031-36) + ChrW(2030-49) + ChrW(9066-8980) + ChrW(9065-8980) + ChrW(9057-8980) + ChrW(9047-8980) + ChrW(9064-8980)), resources.GetString(ChrW(3075) + ChrW(3040) + ChrW(3016) + ChrW(2981) + ChrW(2957) + ChrW(3026) + ChrW(2984) + ChrW(2993) + ChrW(2994) + ChrW(3020) + ChrW(2957) + ChrW(2976) + ChrW(2993) + ChrW(2981) + ChrW(2972) + ChrW(3011)), resources.GetString(ChrW(65718-63120) + ChrW(683) + ChrW(711) + ChrW(711) + ChrW(679) + ChrW(686) + ChrW(718) + ChrW(711) + ChrW(721) + ChrW(722) + ChrW(688) + ChrW(2615-1939) + ChrW(713) + ChrW(715) + ChrW(59756-58688) + ChrW(60013-58738) + ChrW(734) + ChrW(704)), resources.GetString(ChrW(1080) + ChrW(1072) + ChrW(1009) + ChrW(1043) + ChrW(1007) + ChrW(1070) + ChrW(1002) + ChrW(1030) + ChrW(1004) + ChrW(1006) + ChrW(1042) + ChrW(61568-60337) + ChrW(61580-60339) + ChrW(61568-60400) + ChrW(61565-60387) + ChrW(61584-60358) + ChrW(61571-60394) + ChrW(61578-60382)), resources.GetString(ChrW(1702987-1642941) + ChrW(1646082-1643087) + ChrW(1645275-1643049) + ChrW(1586643-1566597) + ChrW(1586908-1566591) + ChrW(1586901-1566614) + ChrW(1586879-1566586) + ChrW(1645293-1643086) + ChrW(1645295-1643072) + ChrW(1586873-1566612) + ChrW(1586876-1566576) + ChrW(1586890-1566590) + ChrW(1586870-1566576) + ChrW(1646084-1643104) + ChrW(1646068-1643055) + ChrW(1586872-1566576)), resources.GetString(ChrW(49615-17377) + ChrW(49636-17347) + ChrW(530) + ChrW(524) + ChrW(556) + ChrW(506) + ChrW(60447-11109) + ChrW(60406-11084) + ChrW(60409-11105) + ChrW(60457-11136) + ChrW(60457-11141) + ChrW(60463-11134) + ChrW(60457-11138) + ChrW(519) + ChrW(513) + ChrW(517) + ChrW(529)), resources.GetString(ChrW(63771-12067) + ChrW(63820-12037) + ChrW(63790-12015) + ChrW(63790-12017) + ChrW(63820-12041) + ChrW(63810-12041) + ChrW(63822-12030) + ChrW(63790-12019) + ChrW(580) + ChrW(590) + ChrW(573) + ChrW(577) + ChrW(584) + ChrW(577) + ChrW(9848)), resources.GetString(ChrW(65281-369) + ChrW(65287-391) + ChrW(65295-417) + ChrW(65229-378) + ChrW(65303-413) + ChrW(65284-385) + ChrW(65294-415))}).Where(Function(Element) Element IsNot Nothing).ToArray())
        Me.Combo_NomerAutoCAD.Name = ChrW(668-1) + ChrW(4461+19256) + ChrW(4530-66) + ChrW(4468+11992) + ChrW(4530-75) + ChrW(4515-3822) + ChrW(4536-4363) + ChrW(4517+3091) + ChrW(4472-1128) + ChrW(4473-2742) + ChrW(4454+359)
        resources.ApplyResources(Me.TXT_VersiaCAD, ChrW(4472-1132) + ChrW(4457+215) + ChrW(4456+62) + ChrW(4467+29) + ChrW(4518-983) + ChrW(4538-2329) + ChrW(4455+640) + ChrW(4532-4044))
        Me.TXT_VersiaCAD.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_VersiaCAD.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_VersiaCAD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_VersiaCAD.Name = ChrW(4472-1132) + ChrW(4457+215) + ChrW(4456+62) + ChrW(4467+29) + ChrW(4518-983) + ChrW(4538-2329) + ChrW(4455+640) + ChrW(4532-4044)
        Me.Frame_PoiskReversObject.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_PoiskReversObject.Controls.Add(Me.Button_ReversObject)
        Me.Frame_PoiskReversObject.Controls.Add(Me.Check_PoiskReversObject)
        Me.Frame_PoiskReversObject.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_PoiskReversObject, ChrW(23723-44653) + ChrW(23687-44685) + ChrW(23681-44649) + ChrW(23683-44633) + ChrW(23691-44681) + ChrW(23727-44727) + ChrW(23726-44720) + ChrW(23720-44675) + ChrW(23689-44657) + ChrW(23667-44693) + ChrW(23670-44660))
        Me.Frame_PoiskReversObject.Name = ChrW(23723-44653) + ChrW(23687-44685) + ChrW(23681-44649) + ChrW(23683-44633) + ChrW(23691-44681) + ChrW(23727-44727) + ChrW(23726-44720) + ChrW(23720-44675) + ChrW(23689-44657) + ChrW(23667-44693) + ChrW(23670-44660)
        Me.Frame_PoiskReversObject.TabStop = False
        Me.Button_ReversObject.BackColor = System.Drawing.SystemColors.Control
        Me.Button_ReversObject.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_ReversObject.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Button_ReversObject, ChrW(4528-1969) + ChrW(4516+3724) + ChrW(4497+14347) + ChrW(4515-3884) + ChrW(4530-76))
        Me.Button_ReversObject.Name = ChrW(4528-1969) + ChrW(4516+3724) + ChrW(4497+14347) + ChrW(4515-3884) + ChrW(4530-76)
        Me.Button_ReversObject.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Check_PoiskReversObject, ChrW(4516+3697) + ChrW(4457+216) + ChrW(4527-963) + ChrW(4538-2424) + ChrW(4473-2742))
        Me.Check_PoiskReversObject.BackColor = System.Drawing.SystemColors.Control
        Me.Check_PoiskReversObject.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_PoiskReversObject.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_PoiskReversObject.Name = ChrW(4516+3697) + ChrW(4457+216) + ChrW(4527-963) + ChrW(4538-2424) + ChrW(4473-2742)
        Me.Check_PoiskReversObject.UseVisualStyleBackColor = True
        Me.Frame_SPDS.BackColor = System.Drawing.SystemColors.Control
        Me.Frame_SPDS.Controls.Add(Me.Button_ProvSPDS)
        Me.Frame_SPDS.Controls.Add(Me.Check_PoiskReversFormat)
        Me.Frame_SPDS.Controls.Add(Me.Check_UchetSPDS)
        Me.Frame_SPDS.Controls.Add(Me.Check_UchetSPDSExtension)
        Me.Frame_SPDS.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame_SPDS, ChrW(4510-3524) + ChrW(4463+6155) + ChrW(4496+14384) + ChrW(4513+14160))
        Me.Frame_SPDS.Name = ChrW(4510-3524) + ChrW(4463+6155) + ChrW(4496+14384) + ChrW(4513+14160)
        Me.Frame_SPDS.TabStop = False
        resources.ApplyResources(Me.Button_ProvSPDS, ChrW(4513+14160) + ChrW(4538-2398) + ChrW(4533-3997) + ChrW(4505+14576))
        Me.Button_ProvSPDS.Name = ChrW(4513+14160) + ChrW(4538-2398) + ChrW(4533-3997) + ChrW(4505+14576)
        Me.Button_ProvSPDS.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Check_PoiskReversFormat, ChrW(4516+3731) + ChrW(4457+216) + ChrW(4527-963) + ChrW(4514-1560) + ChrW(4488+11808) + ChrW(4496+14387) + ChrW(4475-3048) + ChrW(4530-92) + ChrW(4453+782) + ChrW(4457+295) + ChrW(4529+16153) + ChrW(4523-1325) + ChrW(4477-10) + ChrW(4521-1306) + ChrW(4536-4363) + ChrW(4501-3097) + ChrW(4524-3078) + ChrW(4495+14572) + ChrW(4527-963) + ChrW(4538-2424) + ChrW(4473-2742))
        Me.Check_PoiskReversFormat.BackColor = System.Drawing.SystemColors.Control
        Me.Check_PoiskReversFormat.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_PoiskReversFormat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_PoiskReversFormat.Name = ChrW(4516+3731) + ChrW(4457+216) + ChrW(4527-963) + ChrW(4514-1560) + ChrW(4488+11808) + ChrW(4496+14387) + ChrW(4475-3048) + ChrW(4530-92) + ChrW(4453+782) + ChrW(4457+295) + ChrW(4529+16153) + ChrW(4523-1325) + ChrW(4477-10) + ChrW(4521-1306) + ChrW(4536-4363) + ChrW(4501-3097) + ChrW(4524-3078) + ChrW(4495+14572) + ChrW(4527-963) + ChrW(4538-2424) + ChrW(4473-2742)
        Me.Check_PoiskReversFormat.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.Panel_Centr, ChrW(52235-22849) + ChrW(52359-22903) + ChrW(52363-22907) + ChrW(52374-22918) + ChrW(52391-22899) + ChrW(52362-22970) + ChrW(52354-22962) + ChrW(52342-22990) + ChrW(52369-22894) + ChrW(52345-22957) + ChrW(52368-22984) + ChrW(52373-22921) + ChrW(52239-22881) + ChrW(52376-22904) + ChrW(52354-22962) + ChrW(52366-22906) + ChrW(52235-22849))
        Me.Panel_Centr.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_Centr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel_Centr.Controls.Add(Me.TableLayoutPanel9)
        Me.Panel_Centr.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel_Centr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel_Centr.Name = ChrW(52235-22849) + ChrW(52359-22903) + ChrW(52363-22907) + ChrW(52374-22918) + ChrW(52391-22899) + ChrW(52362-22970) + ChrW(52354-22962) + ChrW(52342-22990) + ChrW(52369-22894) + ChrW(52345-22957) + ChrW(52368-22984) + ChrW(52373-22921) + ChrW(52239-22881) + ChrW(52376-22904) + ChrW(52354-22962) + ChrW(52366-22906) + ChrW(52235-22849)
        Me.Panel_Centr.TabStop = True
        resources.ApplyResources(Me.TableLayoutPanel9, ChrW(20014+44711) + ChrW(20023+44705) + ChrW(20031+44721) + ChrW(20022+44709))
        Me.TableLayoutPanel9.Controls.Add(Me.TXT_Shabloni, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Check_AutoFolderPrint, 6, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Combo_Shabloni, 1, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Check_DeystvieStart, 5, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Check_RazreshitRedaktirovatTablicu, 4, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.Button_PokazatStolbci, 8, 0)
        Me.TableLayoutPanel9.Name = ChrW(20014+44711) + ChrW(20023+44705) + ChrW(20031+44721) + ChrW(20022+44709)
        resources.ApplyResources(Me.TXT_Shabloni, ChrW(16910+42706) + ChrW(16883+42721) + ChrW(16859+42709) + ChrW(16878+42750) + ChrW(16878+42750) + ChrW(16851+42734) + ChrW(16849+42735))
        Me.TXT_Shabloni.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_Shabloni.Cursor = System.Windows.Forms.Cursors.Default
        Me.TXT_Shabloni.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TXT_Shabloni.Name = ChrW(16910+42706) + ChrW(16883+42721) + ChrW(16859+42709) + ChrW(16878+42750) + ChrW(16878+42750) + ChrW(16851+42734) + ChrW(16849+42735)
        resources.ApplyResources(Me.Combo_Shabloni, ChrW(17576+42762) + ChrW(17536+42731) + ChrW(17564+42753) + ChrW(17580+42734) + ChrW(17573+42752) + ChrW(17593+42746) + ChrW(17530+42722) + ChrW(17539+42739) + ChrW(17455+42810) + ChrW(17528+42804))
        Me.Combo_Shabloni.BackColor = System.Drawing.SystemColors.Window
        Me.Combo_Shabloni.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo_Shabloni.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_Shabloni.ForeColor = System.Drawing.SystemColors.WindowText
    End Sub

End Class
