''' <summary>
''' Saves the settings of the FOknoVedomost controls to an INI file under the profile folder and
''' reads them back. The save routine builds a path and a section name, creates the file if it is
''' not found, then writes one key per control with UniWriteINI. The load routine builds the same
''' path and section and sets each control from UniGetINI, passing the control's current value as
''' the last argument. Key names come from ProtectedStrings.StringHolder.GetString. Both routines
''' run under On Error Resume Next, so a step that fails is skipped and the rest still run.
''' </summary>
Module FOknoVedomostModulINI
    ''' <summary>
    ''' Writes every setting of the form into one section, one control per key. Each value is taken
    ''' as the control holds it: Checked for check boxes and option buttons, Text for text and combo
    ''' boxes, Value for the slider. SubPoluchitNastroikiVedomost reads the keys back in a different
    ''' order, which does not matter because INI entries are looked up by section and key name, not
    ''' by position.
    ''' </summary>
    Public Sub SubSohranitNastroikiVedomost()
        ' With Resume Next in force, a failure in one write does not stop the routine. If the
        ' profile folder is missing or the file cannot be written, every call still runs and fails
        ' silently, and the caller gets no sign that nothing was stored.
        On Error Resume Next
        ' The path is joined by plain concatenation, so PutPapkaProfil must end with a path
        ' separator unless the GetString result starts with one. The load routine builds its path
        ' from the same second argument, 1879159789, which keeps both routines on the same file.
        Dim FAYLNAME$ = PutPapkaProfil & ProtectedStrings.StringHolder.GetString(13455, 1879159789, "") 'FCSV.INI
        ' The section name uses the same second argument, 1879159825, as the load routine's
        ' section name. A mismatch here would make the load find none of the keys written below.
        Dim SECTION$ = ProtectedStrings.StringHolder.GetString(13456, 1879159825, "") 'VEDOMOST
        ' The file is created before the first write, and only when UnicodeNaitiFail reports it
        ' missing. An existing file is left in place, so keys in other sections survive and keys
        ' in this section are overwritten one by one. If creation fails, Resume Next lets the
        ' writes below run anyway.
        If ModulAPIUnicode.UnicodeNaitiFail(FAYLNAME) = False Then ModulAPIUnicode.UnicodeSozdatFile(FAYLNAME)
        ' Every member below refers to FOknoVedomost, so that object must hold these controls when
        ' the routine is called.
        With FOknoVedomost
            'Сохранение настроек
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13457, 1879159851, ""), .Check_UchetBezNomer.Checked) 
            ' The load routine reads this check box with the same second argument, 1879159889, and
            ' the same third argument to GetString. Any change to either must be made in both
            ' places, or the saved value will no longer be found.
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13458, 1879159889, "힉힣" & ChrW(&HD7A9) & ChrW(&HD7AE) & ChrW(&HD7A5) & "힚ힳힹힷ" & ChrW(&HD7A7) & "힖ힰ" & ChrW(&HD7AC) & "힙ힹힰힷힾힲힲ" & ChrW(&HD7A8) & "ힾ힎히힃"), .Check_UchetBezNaimenovania.Checked) 
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13459, 1879159941, ""), .Check_UchetVseh.Checked) 
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13460, 1879159971, ""), .Check_UchetShifr.Checked)

            ' The load routine reads this key with the same arguments apart from the first number,
            ' 13526 instead of 13461.
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13461, 1879160003, "⭽⭗⬥⬢⬩⬗⬭⬱⬳⬫⬉⬺⬌⬤⬾⬠⭽"), .Check_TitulAsForm3.Checked)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13462, 1879160039, "ꭤꭀꭌꭉꭀꭼꭈꭜꭊꭞꭞꭁꭠꭀꭇꭙꭜ"), .Check_PerenosStrok.Checked)

            ' The scale box's text is stored as typed, with no check that it holds a number.
            ' Whatever the box contains, even blank, comes back unchanged on the next load.
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13463, 1879160075, ""), .Text_Mashtab.Text) 
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13464, 1879160099, ""), .Check_UchetPosleduusihListov.Checked)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13465, 1879160155, ""), .Check_RazdelitStroku.Checked)
            ' The slider is stored as its numeric Value, not as text. On load the returned value
            ' is assigned straight back to Value, so its conversion and range are checked at that
            ' point.
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13466, 1879160195, ""), .Slider_RazdelitStroku.Value) 
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13467, 1879160237, ""), .Check_Razriv.Checked) 
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13468, 1879160261, "ӒӺӶӷӾӄӶӢӫӳӭӌӲӨӫӏӓӴӆӖӍ"), .Check_RazrivPovtorVerh.Checked)
            ' Each of the three option buttons for this group gets its own key, so all three
            ' Checked states are stored separately rather than as one chosen index.
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13469, 1879160305, ""), .Option_RazrivVlevo.Checked) 
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13470, 1879160341, "ṧṙṞṂṃṃṼṎṊṃṛṅṷṐṘṃṊ"), .Option_RazrivCentr.Checked) 
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13471, 1879160377, "㏄㏼㏹㏧㏠㏾㏃㏳㏩㏦㏼㏠㏁㏨㏫㏻㏭㏳"), .Option_RazrivVpravo.Checked) 
            ' Interval and height are stored as raw text, so a value that is not a number is kept
            ' as it is and returned unchanged on the next load.
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13472, 1879160415, ""), .Text_RazrivInterval.Text) 
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13473, 1879160453, ""), .Text_RazrivVisota.Text) 
            
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13474, 1879160487, ""), .Check_VstavitText.Checked) 
            ' The header text is written in full as the key's value. Text that contains characters
            ' the INI line format cannot hold, such as a line break, may not read back the same.
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13475, 1879160521, "⼝⼯⼳⼸⼞⼦⼮⼠⼺⼳"), .Text_Shapka.Text)

            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13476, 1879160543, ""), .Text_StolbecList.Text)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13477, 1879160575, ""), .Text_StolbecName.Text)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13478, 1879160607, "ኢኒኀኍኩ" & ChrW(&H128F) & "ናኑኜኚ፣ፑ፰፪፩"), .Text_StolbecPrim.Text)
            ' The load routine reads this check box twice. The later read, with second argument
            ' 1879160639 as here, is the one that pairs with this write.
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13479, 1879160639, ""), .Check_AddShifr.Checked)

            ' Column widths are kept as the boxes' text and are never parsed here, so the units
            ' and validity are whatever the form accepts.
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13480, 1879160667, ""), .Text_ShirinaStolbecList.Text)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13481, 1879160713, ""), .Text_ShirinaStolbecName.Text)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13482, 1879160759, ""), .Text_ShirinaStolbecPrim.Text)

            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13483, 1879160805, ""), .Text_VisotaStrokNazvanie.Text)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13484, 1879160853, ""), .Text_VisotaStrokZagolovok.Text)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13485, 1879160903, "ᗐᗠᗾᗳᗞᗠᗹᗤᗸᗬᗝᗻᗢᗾᗹᗀᗠᗧᗹᗼᗱ"), .Text_VisotaStrokStroki.Text)
            ' This key is written between the row heights and the alignment options, but the load
            ' routine reads it near the end. The order does not matter, since lookup is by key
            ' name.
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13486, 1879160947, ""), .Check_ViravnivanieCol.Checked) 
            ' List, name and note columns each have three alignment buttons, and each button is
            ' stored as its own Boolean key.
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13487, 1879160989, ""), .Option_ViravListLevo.Checked)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13488, 1879161029, "ﵣﵝﵚ﵆ﵟﵟﵤﵚ﵆ﵔ﵀ﵻﵑ﵊﵎ﵸﵙﵓ﵊﵍"), .Option_ViravListCentr.Checked) 
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13489, 1879161071, ""), .Option_ViravListPrav.Checked)

            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13490, 1879161111, ""), .Option_ViravNameLevo.Checked)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13491, 1879161151, ""), .Option_ViravNameCentr.Checked) 
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13492, 1879161193, ""), .Option_ViravNamePrav.Checked)

            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13493, 1879161233, ""), .Option_ViravPrimLevo.Checked)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13494, 1879161273, ""), .Option_ViravPrimCentr.Checked) 
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13495, 1879161315, ""), .Option_ViravPrimPrav.Checked)

            ' Text heights for the title, heading and rows follow the same pattern as the row
            ' heights above: each box's text is stored as it stands.
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13496, 1879161355, ""), .Text_VisotaTextNazvanie.Text)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13497, 1879161401, "झयळसछध़िथळइऱभढऍहावषळफऱऴ"), .Text_VisotaTextZagolovok.Text)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13498, 1879161449, ""), .Text_VisotaTextStroki.Text)
            ' Each indent setting is a pair: a check box and a text box, written one after the
            ' other under separate keys.
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13499, 1879161491, "麹麓麙麞麕麰齴齲齶齶齴齂齩齵齡齳齥齥齸"), .Check_OtstupGorizont.Checked)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13500, 1879161531, ""), .Text_OtstupGorizont.Text)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13501, 1879161569, ""), .Check_OtstupVertical.Checked)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13502, 1879161609, "ゔイズシるケサコソス゜ギゾスェガケソ"), .Text_OtstupVertical.Text)

            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13503, 1879161647, ""), .Check_Granici.Checked) 
            ' Both border combo boxes are saved as their displayed Text, not as a selected index.
            ' On load they fall back to fixed strings instead of their current text.
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13504, 1879161673, ""), .Combo_GraniciVneshnie.Text)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13505, 1879161715, ""), .Combo_GraniciVnutr.Text)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13506, 1879161751, ""), .Check_TextStyle.Checked)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13507, 1879161781, ""), .Check_TextFont.Checked)
            ' Style and font names are stored as free text next to their enabling check boxes, so
            ' disabling a check box does not clear the stored name.
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13508, 1879161809, ""), .Text_TextStyle.Text)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13509, 1879161837, ""), .Text_TextFont.Text) 
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13510, 1879161863, ""), .Check_TextKursiv.Checked) 
            
            ' Angle and compression each have a flag and a text value. All four are written
            ' whatever the flags' states are.
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13511, 1879161895, ""), .Check_UgolNaklon.Checked) 
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13512, 1879161927, ""), .Check_StepenSzatia.Checked)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13513, 1879161963, ""), .Text_UgolNaklon.Text) 
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13514, 1879161993, ""), .Text_StepenSzatia.Text) 

            ' The inserted string, the attribute name and the three flags that follow complete the
            ' section. The last key is the page-number flag below.
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13515, 1879162027, "⫖⫦⫼⫱⫐⫴⫼⫨⫼⫢⫸⫞⫺⫽⫿⫺⫳"), .Text_VstavitStroka.Text)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13516, 1879162063, ""), .Text_ImiaAtribut.Text)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13517, 1879162095, ""), .Check_OchistitAtribut.Checked)
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13518, 1879162137, ""), .Check_DobavitTolkoEstSledusii.Checked)
            ' This is the last key written. The load routine reads the same key last, with the
            ' same second argument, 1879162195.
            UniWriteINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13519, 1879162195, "︡" & ChrW(&HFE0B) & ChrW(&HFE01) & ChrW(&HFE06) & ChrW(&HFE0D) & "︣" & ChrW(&HFE07) & ChrW(&HFE0B) & ChrW(&HFE0B) & ChrW(&HFE1D) & ChrW(&HFE05) & "︙︠" & ChrW(&HFE00) & ChrW(&HFE1D) & "︔" & ChrW(&HFE00) & "︿" & ChrW(&HFE1D) & ChrW(&HFE06) & ChrW(&HFE02) & "︖"), .Check_DobavitNomerLista.Checked)
        End With
    End Sub
    ''' <summary>
    ''' Reads every key of the section back into the control it came from, passing the control's
    ''' current state as the fourth argument to UniGetINI. Unlike the save routine, it does not
    ''' check that the file exists or create it.
    ''' </summary>
    Public Sub SubPoluchitNastroikiVedomost()
        ' Resume Next also covers conversions. If a returned value cannot be assigned to a
        ' control's property, for example text that cannot become a Boolean for Checked, that
        ' statement is skipped and the control keeps its previous value.
        On Error Resume Next
        ' The second argument, 1879159789, is the same as in the save routine's path line, which
        ' puts both routines on the same file.
        Dim FAYLNAME$ = PutPapkaProfil & ProtectedStrings.StringHolder.GetString(13520, 1879159789, "") 'FCSV.INI
        With FOknoVedomost
            ' Unlike the save routine, the section is set up inside the With block. It is still
            ' assigned before the first read that uses it.
            Dim SECTION$ = ProtectedStrings.StringHolder.GetString(13521, 1879159825, "") 'VEDOMOST
            ' For every control except the two border combo boxes, the fourth argument is the
            ' control's own current value. Whatever UniGetINI returns is assigned back to that
            ' same property.
            .Check_UchetBezNomer.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13522, 1879159851, ""), .Check_UchetBezNomer.Checked) 
            .Check_UchetBezNaimenovania.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13523, 1879159889, "힉힣" & ChrW(&HD7A9) & ChrW(&HD7AE) & ChrW(&HD7A5) & "힚ힳힹힷ" & ChrW(&HD7A7) & "힖ힰ" & ChrW(&HD7AC) & "힙ힹힰힷힾힲힲ" & ChrW(&HD7A8) & "ힾ힎히힃"), .Check_UchetBezNaimenovania.Checked) 
            .Check_UchetVseh.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13524, 1879159941, ""), .Check_UchetVseh.Checked) 
            .Check_UchetShifr.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13525, 1879159971, ""), .Check_UchetShifr.Checked)

            .Check_TitulAsForm3.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13526, 1879160003, "⭽⭗⬥⬢⬩⬗⬭⬱⬳⬫⬉⬺⬌⬤⬾⬠⭽"), .Check_TitulAsForm3.Checked)
            .Check_PerenosStrok.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13527, 1879160039, "ꭤꭀꭌꭉꭀꭼꭈꭜꭊꭞꭞꭁꭠꭀꭇꭙꭜ"), .Check_PerenosStrok.Checked)

            ' The scale text is copied back as stored, with no range or format check.
            .Text_Mashtab.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13528, 1879160075, ""), .Text_Mashtab.Text) 
            .Check_UchetPosleduusihListov.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13529, 1879160099, ""), .Check_UchetPosleduusihListov.Checked)
            .Check_RazdelitStroku.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13530, 1879160155, ""), .Check_RazdelitStroku.Checked)
            ' A number outside the slider's Minimum to Maximum range, or a value that cannot
            ' convert, raises an error on this assignment. Resume Next then skips it and the
            ' slider keeps its previous position.
            .Slider_RazdelitStroku.Value = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13531, 1879160195, ""), .Slider_RazdelitStroku.Value) 
            .Check_Razriv.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13532, 1879160237, ""), .Check_Razriv.Checked) 
            ' The second arguments in this block, 1879162241 to 1879162377, appear nowhere in the
            ' save routine. The next block sets the same four controls using the save routine's
            ' arguments, and because it runs later, its results are the ones the controls keep.
            .Check_RazrivPovtorVerh.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13533, 1879162241, ""), .Check_RazrivPovtorVerh.Checked)
            .Option_RazrivVlevo.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13534, 1879162277, "ἚἦἣἱἶἴἉἽἧἬἶ" & ChrW(&H1F16) & "Ἧἃἓ" & ChrW(&H1F16) & "ἄἐἋἍἇἃἎ" & ChrW(&H1F5C)), .Option_RazrivVlevo.Checked) 
            .Option_RazrivCentr.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13535, 1879162327, ""), .Option_RazrivCentr.Checked) 
            .Option_RazrivVpravo.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13536, 1879162377, ""), .Option_RazrivVpravo.Checked)

            ' These four reads match the save routine's second arguments, 1879160261 to
            ' 1879160377. Each one receives the value the block above left in its control as its
            ' fourth argument.
            .Check_RazrivPovtorVerh.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13537, 1879160261, "ӒӺӶӷӾӄӶӢӫӳӭӌӲӨӫӏӓӴӆӖӍ"), .Check_RazrivPovtorVerh.Checked)
            .Option_RazrivVlevo.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13538, 1879160305, ""), .Option_RazrivVlevo.Checked) 
            .Option_RazrivCentr.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13539, 1879160341, "ṧṙṞṂṃṃṼṎṊṃṛṅṷṐṘṃṊ"), .Option_RazrivCentr.Checked) 
            .Option_RazrivVpravo.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13540, 1879160377, "㏄㏼㏹㏧㏠㏾㏃㏳㏩㏦㏼㏠㏁㏨㏫㏻㏭㏳"), .Option_RazrivVpravo.Checked)

            ' The interval and height come back as the stored text, with no parsing.
            .Text_RazrivInterval.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13541, 1879160415, ""), .Text_RazrivInterval.Text) 
            .Text_RazrivVisota.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13542, 1879160453, ""), .Text_RazrivVisota.Text) 

            .Check_VstavitText.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13543, 1879160487, ""), .Check_VstavitText.Checked) 
            ' The header text is restored as stored, so any length or content the save wrote
            ' reaches the box unchanged.
            .Text_Shapka.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13544, 1879160521, "⼝⼯⼳⼸⼞⼦⼮⼠⼺⼳"), .Text_Shapka.Text)

            .Text_StolbecList.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13545, 1879160543, ""), .Text_StolbecList.Text)
            .Text_StolbecName.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13546, 1879160575, ""), .Text_StolbecName.Text)
            .Text_StolbecPrim.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13547, 1879160607, "ኢኒኀኍኩ" & ChrW(&H128F) & "ናኑኜኚ፣ፑ፰፪፩"), .Text_StolbecPrim.Text)
            ' Check_AddShifr is set here with second argument 1879162427, then set again on the
            ' next read with 1879160639. The later read, which matches the save routine, decides
            ' the final state.
            .Check_AddShifr.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13548, 1879162427, "ゕタソズケよエゲゲソゅもビアむめサわめわ" & ChrW(&H3098)), .Check_AddShifr.Checked)

            .Check_AddShifr.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13549, 1879160639, ""), .Check_AddShifr.Checked)

            ' These six reads use second arguments 1879162471 to 1879162561, which the save
            ' routine never uses. The widths and row heights are read again below with the save
            ' routine's arguments, and those later results stay in the boxes.
            .Text_ShirinaStolbecList.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13550, 1879162471, "ᶞᶮᶴᶹᶍᶠᶼᷠ"), .Text_ShirinaStolbecList.Text)
            .Text_ShirinaStolbecName.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13551, 1879162489, ""), .Text_ShirinaStolbecName.Text)
            .Text_ShirinaStolbecPrim.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13552, 1879162507, ""), .Text_ShirinaStolbecPrim.Text)

            .Text_VisotaStrokNazvanie.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13553, 1879162525, ""), .Text_VisotaStrokNazvanie.Text)
            .Text_VisotaStrokZagolovok.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13554, 1879162543, ""), .Text_VisotaStrokZagolovok.Text)
            .Text_VisotaStrokStroki.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13555, 1879162561, "ይዟዃወዯዑወዳ"), .Text_VisotaStrokStroki.Text)

            ' Widths read with 1879160667, 1879160713 and 1879160759, the same arguments the save
            ' routine writes them with.
            .Text_ShirinaStolbecList.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13556, 1879160667, ""), .Text_ShirinaStolbecList.Text)
            .Text_ShirinaStolbecName.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13557, 1879160713, ""), .Text_ShirinaStolbecName.Text)
            .Text_ShirinaStolbecPrim.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13558, 1879160759, ""), .Text_ShirinaStolbecPrim.Text)

            ' Row heights read with the save routine's arguments, 1879160805 to 1879160903. These
            ' assignments run after the block above and replace what it set.
            .Text_VisotaStrokNazvanie.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13559, 1879160805, ""), .Text_VisotaStrokNazvanie.Text)
            .Text_VisotaStrokZagolovok.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13560, 1879160853, ""), .Text_VisotaStrokZagolovok.Text)
            .Text_VisotaStrokStroki.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13561, 1879160903, "ᗐᗠᗾᗳᗞᗠᗹᗤᗸᗬᗝᗻᗢᗾᗹᗀᗠᗧᗹᗼᗱ"), .Text_VisotaStrokStroki.Text)
            ' The alignment options and text heights in this stretch use second arguments
            ' 1879162579 to 1879163161, which are absent from the save routine. The same controls
            ' are read again below with the save routine's arguments, and those later values are
            ' the ones kept.
            .Option_ViravListLevo.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13562, 1879162579, "殩殗殜殀殅殅殺殄殜殎殆殟殛殅殕殛殟殒殬殜殂殏殿殒殒毎氰"), .Option_ViravListLevo.Checked)
            .Option_ViravListCentr.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13563, 1879162635, ""), .Option_ViravListCentr.Checked) 
            .Option_ViravListPrav.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13564, 1879162691, "玴玌玉玗玐瑮瑗瑫瑱瑥瑳瑨瑮瑾瑨瑤瑢瑩瑙瑫瑷瑤瑒瑽瑿琥琧"), .Option_ViravListPrav.Checked)

            .Option_ViravNameLevo.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13565, 1879162747, ""), .Option_ViravNameLevo.Checked)
            .Option_ViravNameCentr.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13566, 1879162803, ""), .Option_ViravNameCentr.Checked) 
            .Option_ViravNamePrav.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13567, 1879162859, "ΊζγΡΦΤΝΥοίιξθΤβκμγ" & ChrW(&H383) & "νΡήΘγαϬϭ"), .Option_ViravNamePrav.Checked)

            .Option_ViravPrimLevo.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13568, 1879162915, ""), .Option_ViravPrimLevo.Checked)
            .Option_ViravPrimCentr.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13569, 1879162971, ""), .Option_ViravPrimCentr.Checked) 
            .Option_ViravPrimPrav.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13570, 1879163027, ""), .Option_ViravPrimPrav.Checked)

            .Text_VisotaTextNazvanie.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13571, 1879163083, ""), .Text_VisotaTextNazvanie.Text)
            .Text_VisotaTextZagolovok.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13572, 1879163121, "ﶗﶡﶽﶲ﶑ﶡﶺﶥﶿﶭﶗﶯﶨﶿﶽﶽﶥﶻﶾ"), .Text_VisotaTextZagolovok.Text)
            .Text_VisotaTextStroki.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13573, 1879163161, ""), .Text_VisotaTextStroki.Text)

            ' The alignment buttons are read one at a time, in the same left, centre, right order
            ' as they were saved. Each Checked state is assigned on its own.
            .Option_ViravListLevo.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13574, 1879160989, ""), .Option_ViravListLevo.Checked)
            .Option_ViravListCentr.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13575, 1879161029, "ﵣﵝﵚ﵆ﵟﵟﵤﵚ﵆ﵔ﵀ﵻﵑ﵊﵎ﵸﵙﵓ﵊﵍"), .Option_ViravListCentr.Checked) 
            .Option_ViravListPrav.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13576, 1879161071, ""), .Option_ViravListPrav.Checked)

            .Option_ViravNameLevo.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13577, 1879161111, ""), .Option_ViravNameLevo.Checked)
            .Option_ViravNameCentr.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13578, 1879161151, ""), .Option_ViravNameCentr.Checked) 
            .Option_ViravNamePrav.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13579, 1879161193, ""), .Option_ViravNamePrav.Checked)

            .Option_ViravPrimLevo.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13580, 1879161233, ""), .Option_ViravPrimLevo.Checked)
            .Option_ViravPrimCentr.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13581, 1879161273, ""), .Option_ViravPrimCentr.Checked) 
            .Option_ViravPrimPrav.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13582, 1879161315, ""), .Option_ViravPrimPrav.Checked)

            ' Text heights read with the save routine's arguments, 1879161355 to 1879161449. These
            ' come after the reads above and replace their results.
            .Text_VisotaTextNazvanie.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13583, 1879161355, ""), .Text_VisotaTextNazvanie.Text)
            .Text_VisotaTextZagolovok.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13584, 1879161401, "झयळसछध़िथळइऱभढऍहावषळफऱऴ"), .Text_VisotaTextZagolovok.Text)
            .Text_VisotaTextStroki.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13585, 1879161449, ""), .Text_VisotaTextStroki.Text)

            ' Each indent flag is restored just before its text value, matching the order the
            ' pairs were saved in.
            .Check_OtstupGorizont.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13586, 1879161491, "麹麓麙麞麕麰齴齲齶齶齴齂齩齵齡齳齥齥齸"), .Check_OtstupGorizont.Checked) 
            .Text_OtstupGorizont.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13587, 1879161531, ""), .Text_OtstupGorizont.Text)
            .Check_OtstupVertical.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13588, 1879161569, ""), .Check_OtstupVertical.Checked)
            .Text_OtstupVertical.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13589, 1879161609, "ゔイズシるケサコソス゜ギゾスェガケソ"), .Text_OtstupVertical.Text) 

            .Check_Granici.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13590, 1879161647, ""), .Check_Granici.Checked) 
            ' Here the fourth argument is a fixed string from GetString (13592, 1879163195), not
            ' the combo's current text. The inner border below works the same way, using 13594 and
            ' 1879163203.
            .Combo_GraniciVneshnie.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13591, 1879161673, ""), ProtectedStrings.StringHolder.GetString(13592, 1879163195, "፥፸፤"))
            .Combo_GraniciVnutr.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13593, 1879161715, ""), ProtectedStrings.StringHolder.GetString(13594, 1879163203, "晩晴晩"))
            ' The style and font check boxes and their text boxes are restored separately, so a
            ' stored name comes back even when its check box is off.
            .Check_TextStyle.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13595, 1879161751, ""), .Check_TextStyle.Checked) 
            .Check_TextFont.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13596, 1879161781, ""), .Check_TextFont.Checked) 
            .Text_TextStyle.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13597, 1879161809, ""), .Text_TextStyle.Text) 
            .Text_TextFont.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13598, 1879161837, ""), .Text_TextFont.Text)
            .Check_TextKursiv.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13599, 1879161863, ""), .Check_TextKursiv.Checked) 

            ' This flag is read here, after the font settings, although the save routine writes it
            ' next to the row heights. It is matched by its second argument, 1879160947.
            .Check_ViravnivanieCol.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13600, 1879160947, ""), .Check_ViravnivanieCol.Checked) 
            .Check_UgolNaklon.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13601, 1879161895, ""), .Check_UgolNaklon.Checked) 
            .Check_StepenSzatia.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13602, 1879161927, ""), .Check_StepenSzatia.Checked) 
            .Text_UgolNaklon.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13603, 1879161963, ""), .Text_UgolNaklon.Text)
            .Text_StepenSzatia.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13604, 1879161993, ""), .Text_StepenSzatia.Text) 
            ' The inserted string and the attribute name come back as stored text. The three flags
            ' that follow complete the section.
            .Text_VstavitStroka.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13605, 1879162027, "⫖⫦⫼⫱⫐⫴⫼⫨⫼⫢⫸⫞⫺⫽⫿⫺⫳"), .Text_VstavitStroka.Text) 
            .Text_ImiaAtribut.Text = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13606, 1879162063, ""), .Text_ImiaAtribut.Text) 
            .Check_OchistitAtribut.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13607, 1879162095, ""), .Check_OchistitAtribut.Checked) 
            .Check_DobavitTolkoEstSledusii.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13608, 1879162137, ""), .Check_DobavitTolkoEstSledusii.Checked) 
            ' The last read uses the same second and third arguments as the save routine's last
            ' write, closing the set of keys the form restores.
            .Check_DobavitNomerLista.Checked = UniGetINI(FAYLNAME, SECTION, ProtectedStrings.StringHolder.GetString(13609, 1879162195, "︡" & ChrW(&HFE0B) & ChrW(&HFE01) & ChrW(&HFE06) & ChrW(&HFE0D) & "︣" & ChrW(&HFE07) & ChrW(&HFE0B) & ChrW(&HFE0B) & ChrW(&HFE1D) & ChrW(&HFE05) & "︙︠" & ChrW(&HFE00) & ChrW(&HFE1D) & "︔" & ChrW(&HFE00) & "︿" & ChrW(&HFE1D) & ChrW(&HFE06) & ChrW(&HFE02) & "︖"), .Check_DobavitNomerLista.Checked) 
        End With
    End Sub
End Module
