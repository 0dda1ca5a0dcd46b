Partial Class FAOknoPrint
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FAOknoPrint))
        resources.ApplyResources(TXT_Process, "")
        TXT_Process.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TXT_Process.Name = ""
        resources.ApplyResources(TXT_ProfilSelectNewName, "瞯瞤瞩瞡瞯硲确硤硪硨硖硣硫硭硪硾硅硩硺础确硽硴")
        TXT_ProfilSelectNewName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TXT_ProfilSelectNewName.Name = "瞯瞤瞩瞡瞯硲确硤硪硨硖硣硫硭硪硾硅硩硺础确硽硴"
        resources.ApplyResources(TXT_ProfilSozdat, "")
        TXT_ProfilSozdat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TXT_ProfilSozdat.Name = ""
        resources.ApplyResources(TXT_ProfilSuchestvuet, "")
        TXT_ProfilSuchestvuet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TXT_ProfilSuchestvuet.Name = ""
        resources.ApplyResources(TXT_ProfilDelete, "")
        TXT_ProfilDelete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TXT_ProfilDelete.Name = ""
        resources.ApplyResources(TXT_ProfilNotDelete, "")
        TXT_ProfilNotDelete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TXT_ProfilNotDelete.Name = ""
        Picture_PokazatRamku.BackColor = System.Drawing.SystemColors.Control
        Picture_PokazatRamku.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Picture_PokazatRamku.Cursor = System.Windows.Forms.Cursors.Default
        Picture_PokazatRamku.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Picture_PokazatRamku, "")
        Picture_PokazatRamku.Name = ""
        Picture_PokazatRamku.TabStop = False
        Combo_PerevorotLista.BackColor = System.Drawing.SystemColors.Window
        Combo_PerevorotLista.Cursor = System.Windows.Forms.Cursors.Default
        Combo_PerevorotLista.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Combo_PerevorotLista.ForeColor = System.Drawing.SystemColors.WindowText
        Combo_PerevorotLista.Items.AddRange(New Object() {resources.GetString(""), resources.GetString("")})
        resources.ApplyResources(Combo_PerevorotLista, "")
        Combo_PerevorotLista.Name = ""
        resources.ApplyResources(TXT_TablPokazat, "")
        TXT_TablPokazat.BackColor = System.Drawing.SystemColors.Control
        TXT_TablPokazat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        TXT_TablPokazat.Cursor = System.Windows.Forms.Cursors.Default
        TXT_TablPokazat.ForeColor = System.Drawing.SystemColors.ControlText
        TXT_TablPokazat.Name = ""
        Print1Tablica.AllowDrop = True
        Print1Tablica.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Print1Tablica.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Column1})
        resources.ApplyResources(Print1Tablica, "ඡ" & ChrW(&HD80) & "කකඁ" & ChrW(&HDC7) & "ඣ" & ChrW(&HD99) & "ඛඖඒඟග")
        Print1Tablica.Name = "ඡ" & ChrW(&HD80) & "කකඁ" & ChrW(&HDC7) & "ඣ" & ChrW(&HD99) & "ඛඖඒඟග"
        resources.ApplyResources(Column1, "")
        Column1.Name = ""
        resources.ApplyResources(Menu_CopyPaste, "")
        Menu_CopyPaste.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Menu_CopyPasteCopy, Menu_CopyPastePaste})
        Menu_CopyPaste.Name = ""
        resources.ApplyResources(Menu_CopyPasteCopy, "")
        Menu_CopyPasteCopy.Name = ""
        resources.ApplyResources(Menu_CopyPastePaste, "ᵫᵂᵆᵜᵵᵨᵃᵝᵗᵿᵑᵂᵆᵖᵤᵔᵅᵃᵝ")
        Menu_CopyPastePaste.Name = "ᵫᵂᵆᵜᵵᵨᵃᵝᵗᵿᵑᵂᵆᵖᵤᵔᵅᵃᵝ"
        Timer_AutoFolderPrint.Interval = 1
        resources.ApplyResources(NotifyIcon1, "")
        resources.ApplyResources(Menu_ZColumn, "")
        Menu_ZColumn.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Menu_ZCopy, Menu_ZPaste, ToolStripSeparator7, Menu_ZRazdelit})
        Menu_ZColumn.Name = ""
        resources.ApplyResources(Menu_ZCopy, "")
        Menu_ZCopy.Name = ""
        resources.ApplyResources(Menu_ZPaste, "⥌⥧⥭⥱⥚⥜⥗⥩⥺⥾⥮")
        Menu_ZPaste.Name = "⥌⥧⥭⥱⥚⥜⥗⥩⥺⥾⥮"
        ToolStripSeparator7.Name = ""
        resources.ApplyResources(ToolStripSeparator7, "")
        resources.ApplyResources(Menu_ZRazdelit, "")
        Menu_ZRazdelit.Name = ""
        resources.ApplyResources(Me, "滞溏溔溔溍")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(ListBox_Sloi)
        Me.Controls.Add(Panel_Tablica)
        Me.Controls.Add(Panel_Niz)
        Me.Controls.Add(Panel_Centr)
        Me.Controls.Add(Panel_Verh)
        Me.Controls.Add(Panel_Knopki)
        Me.Controls.Add(MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        MainMenuStrip = Menu_DopFunction
        Me.Name = ""
        MainMenu1.ResumeLayout(False)
        MainMenu1.PerformLayout()
        Panel_Knopki.ResumeLayout(False)
        Panel_Knopki.PerformLayout()
        TableLayoutPanel8.ResumeLayout(False)
        TableLayoutPanel8.PerformLayout()
        Menu_DopFunction.ResumeLayout(False)
        Menu_DopFunction.PerformLayout()
        Panel_Verh.ResumeLayout(False)
        Frame_PolniiPoisk.ResumeLayout(False)
        Frame_PolniiPoisk.PerformLayout()
        Frame_Sort.ResumeLayout(False)
        Frame_Sort.PerformLayout()
        CType(Picture_SortirovkaXY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Picture_SortirovkaXY2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Picture_SortirovkaYX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Picture_SortirovkaYX2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Picture_Dopusk, System.ComponentModel.ISupportInitialize).EndInit()
        Frame_Osnovnoe.ResumeLayout(False)
        Frame_Osnovnoe.PerformLayout()
        Frame_Poisk.ResumeLayout(False)
        Frame_Poisk.PerformLayout()
        Frame_Block.ResumeLayout(False)
        Frame_Block.PerformLayout()
        Frame_Poliline.ResumeLayout(False)
        Frame_Poliline.PerformLayout()
        Frame_TolkoVSloe.ResumeLayout(False)
        Frame_TolkoVSloe.PerformLayout()
        Frame_VersiaCAD.ResumeLayout(False)
        Frame_VersiaCAD.PerformLayout()
        Frame_PoiskReversObject.ResumeLayout(False)
        Frame_PoiskReversObject.PerformLayout()
        Frame_SPDS.ResumeLayout(False)
        Frame_SPDS.PerformLayout()
        Panel_Centr.ResumeLayout(False)
        Panel_Centr.PerformLayout()
        TableLayoutPanel9.ResumeLayout(False)
        TableLayoutPanel9.PerformLayout()
        Panel_Niz.ResumeLayout(False)
        Panel_Niz.PerformLayout()
        TableLayoutPanel1.ResumeLayout(False)
        TableLayoutPanel1.PerformLayout()
        TableLayoutPanel2.ResumeLayout(False)
        TableLayoutPanel2.PerformLayout()
        TableLayoutPanel4.ResumeLayout(False)
        TableLayoutPanel4.PerformLayout()
        TableLayoutPanel3.ResumeLayout(False)
        TableLayoutPanel3.PerformLayout()
        TableLayoutPanel5.ResumeLayout(False)
        TableLayoutPanel5.PerformLayout()
        TableLayoutPanel6.ResumeLayout(False)
        TableLayoutPanel6.PerformLayout()
        TableLayoutPanel7.ResumeLayout(False)
        TableLayoutPanel7.PerformLayout()
        Panel_Tablica.ResumeLayout(False)
        Panel_Tablica.PerformLayout()
        FlowLayoutPanelMSG.ResumeLayout(False)
        FlowLayoutPanelMSG.PerformLayout()
        CType(Picture_PokazatRamku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Print1Tablica, System.ComponentModel.ISupportInitialize).EndInit()
        Menu_CopyPaste.ResumeLayout(False)
        Menu_ZColumn.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
End Class
