''' <summary>
''' Saves and restores the state of the settings forms, and keeps running counts of printed and
''' published sheets, all in INI files. For each settings form handled here, the save routine builds
''' a path from a base folder and a file-name constant. It creates that file if it is absent, then
''' passes the form, file and section to UniWrite. The matching load routine rebuilds the same path
''' and section and calls UniGet without creating anything. SubSohranitALLNastroiki runs every form
''' save routine in turn. The log routines add a sheet count to an all-time counter and to a per-day
''' counter tied to a stored date, and SubPoluchitLogPUBLISH reads the print and publish counters
''' back from the one shared file to show them with their sums; every routine runs under On Error
''' Resume Next, so a failing step is skipped and the next one still runs.
''' </summary>
Module FOknoNastrModulINI
    'Имена файлов, разделов и ключей настроек (скрытые строки): каждое стоит своим именем.
    'Чтение настроек формы берёт тот файл и раздел, в которые пишет её запись: имя при чтении = имени при записи.
    Private Const sCoun6178coun6179 As String = "sCoun6178coun6179"
    Private Const sCoun6179coun6180 As String = "sCoun6179coun6180"
    ''' <summary>
    ''' The load-side names alias the save-side pair just above them, so a save and its load resolve
    ''' to identical file and section strings. Every later group of four constants up to the log
    ''' block follows this pattern, except the stamp-block group.
    ''' </summary>
    Private Const sCoun6180coun6182 As String = sCoun6178coun6179
    Private Const sCoun6182coun6183 As String = sCoun6179coun6180
    Private Const sCoun6185coun6186 As String = "sCoun6185coun6186"
    Private Const sCoun6186coun6187 As String = "sCoun6186coun6187"
    Private Const sCoun6188coun6189 As String = sCoun6185coun6186
    Private Const sCoun6189coun6190 As String = sCoun6186coun6187
    Private Const sCoun6192coun6193 As String = "sCoun6192coun6193"
    Private Const sCoun6193coun6194 As String = "sCoun6193coun6194"
    Private Const sCoun6195coun6196 As String = sCoun6192coun6193
    Private Const sCoun6196coun6197 As String = sCoun6193coun6194
    Private Const sCoun6199coun6200 As String = "sCoun6199coun6200"
    Private Const sCoun6200coun6201 As String = "sCoun6200coun6201"
    Private Const sCoun6202coun6203 As String = sCoun6199coun6200
    Private Const sCoun6203coun6204 As String = sCoun6200coun6201
    Private Const sCoun6206coun6207 As String = "sCoun6206coun6207"
    Private Const sCoun6207coun6208 As String = "sCoun6207coun6208"
    Private Const sCoun6209coun6210 As String = sCoun6206coun6207
    Private Const sCoun6210coun6211 As String = sCoun6207coun6208
    Private Const sCoun6213coun6214 As String = "sCoun6213coun6214"
    Private Const sCoun6214coun6215 As String = "sCoun6214coun6215"
    Private Const sCoun6216coun6217 As String = sCoun6213coun6214
    Private Const sCoun6217coun6218 As String = sCoun6214coun6215
    Private Const sCoun6218coun6219 As String = "sCoun6218coun6219"
    Private Const sCoun6219coun6220 As String = "sCoun6219coun6220"
    Private Const sCoun6220coun6221 As String = sCoun6218coun6219
    Private Const sCoun6221coun6222 As String = sCoun6219coun6220
    Private Const sCoun6222coun6223 As String = "sCoun6222coun6223"
    Private Const sCoun6223coun6224 As String = "sCoun6223coun6224"
    Private Const sCoun6225coun6226 As String = sCoun6222coun6223
    Private Const sCoun6226coun6227 As String = sCoun6223coun6224
    Private Const sCoun6227coun6228 As String = "sCoun6227coun6228"
    Private Const sCoun6228coun6229 As String = "sCoun6228coun6229"
    Private Const sCoun6230coun6231 As String = sCoun6227coun6228
    Private Const sCoun6231coun6232 As String = sCoun6228coun6229
    Private Const sCoun6232coun6233 As String = "sCoun6232coun6233"
    Private Const sCoun6233coun6234 As String = "sCoun6233coun6234"
    Private Const sCoun6235coun6236 As String = sCoun6232coun6233
    Private Const sCoun6236coun6237 As String = sCoun6233coun6234
    Private Const sCoun6237coun6238 As String = "sCoun6237coun6238"
    Private Const sCoun6238coun6239 As String = "sCoun6238coun6239"
    Private Const sCoun6240coun6241 As String = sCoun6237coun6238
    Private Const sCoun6241coun6242 As String = sCoun6238coun6239
    Private Const sCoun6242coun6243 As String = "sCoun6242coun6243"
    Private Const sCoun6243coun6244 As String = "sCoun6243coun6244"
    Private Const sCoun6245coun6246 As String = sCoun6242coun6243
    Private Const sCoun6246coun6247 As String = sCoun6243coun6244
    Private Const sCoun6248coun6249 As String = "sCoun6248coun6249"
    Private Const sCoun6249coun6250 As String = "sCoun6249coun6250"
    Private Const sCoun6251coun6252 As String = sCoun6248coun6249
    Private Const sCoun6252coun6253 As String = sCoun6249coun6250
    Private Const sCoun6254coun6255 As String = "sCoun6254coun6255"
    Private Const sCoun6255coun6256 As String = "sCoun6255coun6256"
    Private Const sCoun6257coun6258 As String = sCoun6254coun6255
    Private Const sCoun6258coun6259 As String = sCoun6255coun6256
    Private Const sCoun6260coun6261 As String = "sCoun6260coun6261"
    Private Const sCoun6261coun6262 As String = "sCoun6261coun6262"
    Private Const sCoun6263coun6264 As String = sCoun6260coun6261
    Private Const sCoun6264coun6265 As String = sCoun6261coun6262
    Private Const sCoun6265coun6266 As String = "sCoun6265coun6266"
    Private Const sCoun6266coun6267 As String = "sCoun6266coun6267"
    Private Const sCoun6268coun6269 As String = sCoun6265coun6266
    Private Const sCoun6269coun6270 As String = sCoun6266coun6267
    Private Const sCoun6271coun6272 As String = "sCoun6271coun6272"
    Private Const sCoun6272coun6273 As String = "sCoun6272coun6273"
    Private Const sCoun6274coun6275 As String = sCoun6271coun6272
    Private Const sCoun6275coun6276 As String = sCoun6272coun6273
    ''' <summary>
    ''' File name and section for the stamp-block form.
    ''' </summary>
    Private Const sCoun6276coun6277 As String = "sCoun6276coun6277"
    Private Const sCoun6277coun6278 As String = "sCoun6277coun6278"
    ''' <summary>
    ''' Only the section of the stamp-block pair gets a load-side alias. The load routine reuses the
    ''' save-side file-name constant directly, so it still reaches the same file.
    ''' </summary>
    Private Const sCoun6284coun6285 As String = sCoun6277coun6278
    Private Const sCoun6280coun6281 As String = "sCoun6280coun6281"
    Private Const sCoun6281coun6282 As String = "sCoun6281coun6282"
    Private Const sCoun6283coun6284 As String = sCoun6280coun6281
    Private Const sCoun6285coun6286 As String = sCoun6281coun6282
    Private Const sCoun6286coun6287 As String = "sCoun6286coun6287"
    Private Const sCoun6287coun6288 As String = "sCoun6287coun6288"
    Private Const sCoun6289coun6290 As String = sCoun6286coun6287
    Private Const sCoun6290coun6291 As String = sCoun6287coun6288
    'Журнал печати: файл, разделы печати и публикации, ключ общего числа листов; число листов по умолчанию 0.
    'SubPoluchitLogPUBLISH читает оба раздела из одного файла, в который пишут SubSohranitLogPrint и SubSohranitLogPUBLISH.
    Private Const sCoun6291coun6292 As String = "sCoun6291coun6292"
    ''' <summary>
    ''' Section that holds the print log counters inside the shared log file.
    ''' </summary>
    Private Const sCoun6292coun6293 As String = "sCoun6292coun6293"
    ''' <summary>
    ''' Key of the all-time count of printed sheets, which is never reset by the code here.
    ''' </summary>
    Private Const sCoun6293coun6294 As String = "sCoun6293coun6294"
    ''' <summary>
    ''' Default for a print counter that is not in the file yet, so a new log starts counting from
    ''' zero.
    ''' </summary>
    Private Const sCoun6294 As String = "0"
    ''' <summary>
    ''' Value written to reset the per-day print counter when the first print of a new day is
    ''' logged.
    ''' </summary>
    Private Const sCoun6295 As String = "0"
    ''' <summary>
    ''' The publish log uses the same file name as the print log, so both sections live in one file
    ''' that SubPoluchitLogPUBLISH can read in one place.
    ''' </summary>
    Private Const sCoun6295coun6296 As String = sCoun6291coun6292
    ''' <summary>
    ''' Section for the publish log, kept apart from the print section so the two counts can be
    ''' shown separately and then summed.
    ''' </summary>
    Private Const sCoun6296coun6297 As String = "sCoun6296coun6297"
    Private Const sCoun6297coun6298 As String = "sCoun6297coun6298"
    ''' <summary>
    ''' Serves both as the default for a missing publish daily count and as its reset value on a new
    ''' day.
    ''' </summary>
    Private Const sCoun6298 As String = "0"
    ''' <summary>
    ''' Read-side aliases for the print log file, section and all-time key, matching what
    ''' SubSohranitLogPrint writes.
    ''' </summary>
    Private Const sCoun6298coun6299 As String = sCoun6291coun6292
    Private Const sCoun6299coun6300 As String = sCoun6292coun6293
    Private Const sCoun6300coun6301 As String = sCoun6293coun6294
    ''' <summary>
    ''' Shown for any print count that is missing, and for today's count when the stored date is not
    ''' today.
    ''' </summary>
    Private Const sCoun6301 As String = "0"
    ''' <summary>
    ''' Read-side aliases for the publish section and its all-time key, matching what
    ''' SubSohranitLogPUBLISH writes.
    ''' </summary>
    Private Const sCoun6302coun6303 As String = sCoun6296coun6297
    Private Const sCoun6303coun6304 As String = sCoun6297coun6298
    Private Const sCoun6304 As String = "0"
    ''' <summary>
    ''' Key, used in both sections, under which the date of the last logged run is stored. It is
    ''' compared with Today to decide whether the daily counter continues or restarts.
    ''' </summary>
    Private Const sDataLogPrint As String = "sDataLogPrint"
    'число листов за сегодня: запись хранит его под sKolicestvoListovVsego, чтение берёт под sKolicestvoListovSegodni
    Private Const sKolicestvoListovVsego As String = "sKolicestvoListovVsego"
    Private Const sKolicestvoListovSegodni As String = sKolicestvoListovVsego

    ''' <summary>
    ''' Runs each form save routine one after another. On Error Resume Next here, as well as inside
    ''' each routine, means a failed save does not stop the remaining forms from being written.
    ''' </summary>
    Public Sub SubSohranitALLNastroiki()
        On Error Resume Next
        SubSohranitNastroikiOknoNastrAutoFolderPrint()
        SubSohranitNastroikiOknoNastrShtampBlock()
        SubSohranitNastroikiOknoNastrDeystvie()
        SubSohranitNastroikiOknoNastrObshii()
        SubSohranitNastroikiOknoNastrOptionPrint()
        SubSohranitNastroikiOknoNastrOtrezkiVRamki()
        SubSohranitNastroikiOknoNastrPrintPDF()
        SubSohranitNastroikiOknoNastrPrintPUBLISH()
        SubSohranitNastroikiOknoNastrProgramm()
        SubSohranitNastroikiOknoNastrREVERSStringFormat()
        SubSohranitNastroikiOknoNastrShtamp()
        SubSohranitNastroikiOknoNastrShtampTitul()
        SubSohranitNastroikiOknoNastrShtampF3()
        SubSohranitNastroikiOknoNastrShtampF5()
        SubSohranitNastroikiOknoNastrShtampF6()
        SubSohranitNastroikiOknoNastrShtampUser1()
        SubSohranitNastroikiOknoNastrShtampUser2()
        SubSohranitNastroikiOknoNastrShtampTablica()
        SubSohranitNastroikiOknoNastrShtampSPDS()
        SubSohranitNastroikiOknoNastrUvedomlenie()

    End Sub
    ''' <summary>
    ''' Save pattern shared by every form routine below: base folder plus file-name constant gives
    ''' the INI path, and the second constant names the section. UniWrite then writes the form's
    ''' state there.
    ''' </summary>
    Public Sub SubSohranitNastroikiOknoNastrAutoFolderPrint()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6178coun6179
        Dim sPutReestr As String
        sPutReestr = sCoun6179coun6180


        ' The file is created first when missing, so UniWrite is handed a file that exists on a
        ' first save.
        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If

        UniWrite(FOknoNastrAutoFolderPrint, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Load pattern shared by every form routine below. It rebuilds the same path and section the
    ''' save uses and fills the form through UniGet. It never creates the file.
    ''' </summary>
    Public Sub SubPoluchitNastroikiOknoNastrAutoFolderPrint()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6180coun6182
        Dim sPutReestr As String
        sPutReestr = sCoun6182coun6183


        UniGet(FOknoNastrAutoFolderPrint, vFIle, sPutReestr)
    End Sub

    ''' <summary>
    ''' Saves the action settings form; the file and section are the second constant pair, which its
    ''' load reads through aliases.
    ''' </summary>
    Public Sub SubSohranitNastroikiOknoNastrDeystvie()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6185coun6186
        Dim sPutReestr As String
        sPutReestr = sCoun6186coun6187


        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If

        UniWrite(FOknoNastrDeystvie, vFIle, sPutReestr)
    End Sub

    ''' <summary>
    ''' Restores FOknoNastrDeystvie from the file and section its save routine writes.
    ''' </summary>
    Public Sub SubPoluchitNastroikiOknoNastrDeystvie()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6188coun6189
        Dim sPutReestr As String
        sPutReestr = sCoun6189coun6190


        UniGet(FOknoNastrDeystvie, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Saves the general settings form under its own file and section pair.
    ''' </summary>
    Public Sub SubSohranitNastroikiOknoNastrObshii()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6192coun6193
        Dim sPutReestr As String
        sPutReestr = sCoun6193coun6194


        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If

        UniWrite(FOknoNastrObshii, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Restores FOknoNastrObshii through the aliases of the pair its save uses.
    ''' </summary>
    Public Sub SubPoluchitNastroikiOknoNastrObshii()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6195coun6196
        Dim sPutReestr As String
        sPutReestr = sCoun6196coun6197


        UniGet(FOknoNastrObshii, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Saves the print options form; like the others, it creates its file before writing.
    ''' </summary>
    Public Sub SubSohranitNastroikiOknoNastrOptionPrint()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6199coun6200
        Dim sPutReestr As String
        sPutReestr = sCoun6200coun6201


        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If

        UniWrite(FOknoNastrOptionPrint, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Restores FOknoNastrOptionPrint from the same file and section its save writes.
    ''' </summary>
    Public Sub SubPoluchitNastroikiOknoNastrOptionPrint()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6202coun6203
        Dim sPutReestr As String
        sPutReestr = sCoun6203coun6204


        UniGet(FOknoNastrOptionPrint, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Saves FOknoNastrOtrezkiVRamki under its own file and section pair.
    ''' </summary>
    Public Sub SubSohranitNastroikiOknoNastrOtrezkiVRamki()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6206coun6207
        Dim sPutReestr As String
        sPutReestr = sCoun6207coun6208


        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If

        UniWrite(FOknoNastrOtrezkiVRamki, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Restores FOknoNastrOtrezkiVRamki; it relies on the aliases matching the save-side names.
    ''' </summary>
    Public Sub SubPoluchitNastroikiOknoNastrOtrezkiVRamki()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6209coun6210
        Dim sPutReestr As String
        sPutReestr = sCoun6210coun6211


        UniGet(FOknoNastrOtrezkiVRamki, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Saves the PDF print form under its own file and section pair.
    ''' </summary>
    Public Sub SubSohranitNastroikiOknoNastrPrintPDF()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6213coun6214
        Dim sPutReestr As String
        sPutReestr = sCoun6214coun6215


        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If

        UniWrite(FOknoNastrPrintPDF, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Restores FOknoNastrPrintPDF from the file and section its save writes.
    ''' </summary>
    Public Sub SubPoluchitNastroikiOknoNastrPrintPDF()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6216coun6217
        Dim sPutReestr As String
        sPutReestr = sCoun6217coun6218


        UniGet(FOknoNastrPrintPDF, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Saves the PUBLISH print form. Its load counterpart is named
    ''' SubPoluchitNastroikiOknoNastrPUBLISH, without "Print", so callers must use that name to
    ''' restore it.
    ''' </summary>
    Public Sub SubSohranitNastroikiOknoNastrPrintPUBLISH()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6218coun6219
        Dim sPutReestr As String
        sPutReestr = sCoun6219coun6220


        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If

        UniWrite(FOknoNastrPrintPUBLISH, vFIle, sPutReestr)
    End Sub

    ''' <summary>
    ''' Restores the PUBLISH print form and then enforces the link between two of its checkboxes.
    ''' The rule runs after UniGet, so it applies to the restored values instead of being
    ''' overwritten by them.
    ''' </summary>
    Public Sub SubPoluchitNastroikiOknoNastrPUBLISH()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6220coun6221
        Dim sPutReestr As String
        sPutReestr = sCoun6221coun6222

        UniGet(FOknoNastrPrintPUBLISH, vFIle, sPutReestr)
        ' F is just a short local reference to the same form that was loaded.
        Dim F = FOknoNastrPrintPUBLISH

        ' ЕСЛИ СТОИТ ГАЛОЧКА ПЕЧАТАТЬ МНОГОЛИСТОВЫЕ ЧЕРТЕЖИ В ОДИН ФАЙЛ то тогда разрешаем
        If F.Check_MultiPageFile.Checked = True Then
            F.Check_ZadanieOdinFile.Enabled = True
        Else
            ' Unticking before disabling makes sure a ticked value loaded from the file does not
            ' stay set on a greyed-out box when multi-page output is off.
            F.Check_ZadanieOdinFile.Checked = False
            F.Check_ZadanieOdinFile.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Program settings are stored under PutPapkaSaveOpenINI, the same base folder as the sheet
    ''' logs, instead of PutPapkaProfil like the other forms. Its load uses the same base, so the
    ''' two must be changed together.
    ''' </summary>
    Public Sub SubSohranitNastroikiOknoNastrProgramm()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaSaveOpenINI & sCoun6222coun6223
        Dim sPutReestr As String
        sPutReestr = sCoun6223coun6224


        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If

        UniWrite(FOknoNastrProgramm, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Restores FOknoNastrProgramm from the PutPapkaSaveOpenINI folder, matching its save.
    ''' </summary>
    Public Sub SubPoluchitNastroikiOknoNastrProgramm()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaSaveOpenINI & sCoun6225coun6226
        Dim sPutReestr As String
        sPutReestr = sCoun6226coun6227


        UniGet(FOknoNastrProgramm, vFIle, sPutReestr)
    End Sub


    ''' <summary>
    ''' Saves the form FOknoNastrREVERSFORMAT, whose name differs from this routine's name.
    ''' </summary>
    Public Sub SubSohranitNastroikiOknoNastrREVERSStringFormat()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6227coun6228
        Dim sPutReestr As String
        sPutReestr = sCoun6228coun6229


        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If

        UniWrite(FOknoNastrREVERSFORMAT, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Restores FOknoNastrREVERSFORMAT from the file and section its save writes.
    ''' </summary>
    Public Sub SubPoluchitNastroikiOknoNastrREVERSStringFormat()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6230coun6231
        Dim sPutReestr As String
        sPutReestr = sCoun6231coun6232


        UniGet(FOknoNastrREVERSFORMAT, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Saves the main stamp form under its own file and section pair.
    ''' </summary>
    Public Sub SubSohranitNastroikiOknoNastrShtamp()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6232coun6233
        Dim sPutReestr As String
        sPutReestr = sCoun6233coun6234


        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If

        UniWrite(FOknoNastrShtamp, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Restores FOknoNastrShtamp through the aliases of its save-side pair.
    ''' </summary>
    Public Sub SubPoluchitNastroikiOknoNastrShtamp()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6235coun6236
        Dim sPutReestr As String
        sPutReestr = sCoun6236coun6237
        UniGet(FOknoNastrShtamp, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Saves FOknoNastrShtampFTitul. The load counterpart is named
    ''' SubPoluchitNastroikiOknoNastrShtampFTitul, with an extra F.
    ''' </summary>
    Public Sub SubSohranitNastroikiOknoNastrShtampTitul()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6237coun6238
        Dim sPutReestr As String
        sPutReestr = sCoun6238coun6239


        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If

        UniWrite(FOknoNastrShtampFTitul, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Restores FOknoNastrShtampFTitul from the file and section its save writes.
    ''' </summary>
    Public Sub SubPoluchitNastroikiOknoNastrShtampFTitul()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6240coun6241
        Dim sPutReestr As String
        sPutReestr = sCoun6241coun6242


        UniGet(FOknoNastrShtampFTitul, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Saves the F3 stamp form under its own file and section pair.
    ''' </summary>
    Public Sub SubSohranitNastroikiOknoNastrShtampF3()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6242coun6243
        Dim sPutReestr As String
        sPutReestr = sCoun6243coun6244


        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If

        UniWrite(FOknoNastrShtampF3, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Restores FOknoNastrShtampF3 through the aliases of its save-side pair.
    ''' </summary>
    Public Sub SubPoluchitNastroikiOknoNastrShtampF3()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6245coun6246
        Dim sPutReestr As String
        sPutReestr = sCoun6246coun6247


        UniGet(FOknoNastrShtampF3, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Saves the F5 stamp form under its own file and section pair.
    ''' </summary>
    Public Sub SubSohranitNastroikiOknoNastrShtampF5()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6248coun6249
        Dim sPutReestr As String
        sPutReestr = sCoun6249coun6250


        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If

        UniWrite(FOknoNastrShtampF5, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Restores FOknoNastrShtampF5 from the file and section its save writes.
    ''' </summary>
    Public Sub SubPoluchitNastroikiOknoNastrShtampF5()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6251coun6252
        Dim sPutReestr As String
        sPutReestr = sCoun6252coun6253


        UniGet(FOknoNastrShtampF5, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Saves the F6 stamp form under its own file and section pair.
    ''' </summary>
    Public Sub SubSohranitNastroikiOknoNastrShtampF6()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6254coun6255
        Dim sPutReestr As String
        sPutReestr = sCoun6255coun6256


        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If

        UniWrite(FOknoNastrShtampF6, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Restores FOknoNastrShtampF6 through the aliases of its save-side pair.
    ''' </summary>
    Public Sub SubPoluchitNastroikiOknoNastrShtampF6()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6257coun6258
        Dim sPutReestr As String
        sPutReestr = sCoun6258coun6259


        UniGet(FOknoNastrShtampF6, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Saves FOknoNastrShtampFUser1. The load counterpart's name has FUser1 where this one has
    ''' User1.
    ''' </summary>
    Public Sub SubSohranitNastroikiOknoNastrShtampUser1()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6260coun6261
        Dim sPutReestr As String
        sPutReestr = sCoun6261coun6262


        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If

        UniWrite(FOknoNastrShtampFUser1, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Restores FOknoNastrShtampFUser1 from the file and section its save writes.
    ''' </summary>
    Public Sub SubPoluchitNastroikiOknoNastrShtampFUser1()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6263coun6264
        Dim sPutReestr As String
        sPutReestr = sCoun6264coun6265

        UniGet(FOknoNastrShtampFUser1, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Saves FOknoNastrShtampFUser2. The load counterpart's name has FUser2 where this one has
    ''' User2.
    ''' </summary>
    Public Sub SubSohranitNastroikiOknoNastrShtampUser2()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6265coun6266
        Dim sPutReestr As String
        sPutReestr = sCoun6266coun6267


        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If

        UniWrite(FOknoNastrShtampFUser2, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Restores FOknoNastrShtampFUser2 through the aliases of its save-side pair.
    ''' </summary>
    Public Sub SubPoluchitNastroikiOknoNastrShtampFUser2()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6268coun6269
        Dim sPutReestr As String
        sPutReestr = sCoun6269coun6270
        UniGet(FOknoNastrShtampFUser2, vFIle, sPutReestr)
    End Sub

    ''' <summary>
    ''' Saves the stamp table form under its own file and section pair.
    ''' </summary>
    Public Sub SubSohranitNastroikiOknoNastrShtampTablica()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6271coun6272
        Dim sPutReestr As String
        sPutReestr = sCoun6272coun6273


        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If

        UniWrite(FOknoNastrShtampTablica, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Restores FOknoNastrShtampTablica from the file and section its save writes.
    ''' </summary>
    Public Sub SubPoluchitNastroikiOknoNastrShtampTablica()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6274coun6275
        Dim sPutReestr As String
        sPutReestr = sCoun6275coun6276


        UniGet(FOknoNastrShtampTablica, vFIle, sPutReestr)
    End Sub

    ''' <summary>
    ''' Saves the stamp-block form; SubSohranitALLNastroiki calls this second, right after the
    ''' auto-folder form.
    ''' </summary>
    Public Sub SubSohranitNastroikiOknoNastrShtampBlock()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6276coun6277
        Dim sPutReestr As String
        sPutReestr = sCoun6277coun6278


        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If

        UniWrite(FOknoNastrShtampBlock, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' The file name comes straight from the save-side constant, and the section comes from its
    ''' single alias; both resolve to what the save wrote.
    ''' </summary>
    Public Sub SubPoluchitNastroikiOknoNastrShtampBlock()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6276coun6277
        Dim sPutReestr As String
        sPutReestr = sCoun6284coun6285

        UniGet(FOknoNastrShtampBlock, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Saves the SPDS stamp form under its own file and section pair.
    ''' </summary>
    Public Sub SubSohranitNastroikiOknoNastrShtampSPDS()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6280coun6281
        Dim sPutReestr As String
        sPutReestr = sCoun6281coun6282


        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If

        UniWrite(FOknoNastrShtampSPDS, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Restores FOknoNastrShtampSPDS through the aliases of its save-side pair.
    ''' </summary>
    Public Sub SubPoluchitNastroikiOknoNastrShtampSPDS()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6283coun6284
        Dim sPutReestr As String
        sPutReestr = sCoun6285coun6286


        UniGet(FOknoNastrShtampSPDS, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Saves the notification settings form under its own file and section pair.
    ''' </summary>
    Public Sub SubSohranitNastroikiOknoNastrUvedomlenie()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6286coun6287
        Dim sPutReestr As String
        sPutReestr = sCoun6287coun6288


        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If

        UniWrite(FOknoNastrUvedomlenie, vFIle, sPutReestr)
    End Sub
    ''' <summary>
    ''' Restores FOknoNastrUvedomlenie from the file and section its save writes.
    ''' </summary>
    Public Sub SubPoluchitNastroikiOknoNastrUvedomlenie()
        On Error Resume Next

        Dim vFIle As String

        vFIle = PutPapkaProfil & sCoun6289coun6290
        Dim sPutReestr As String
        sPutReestr = sCoun6290coun6291

        UniGet(FOknoNastrUvedomlenie, vFIle, sPutReestr)
    End Sub


    ''' <summary>
    ''' Adds KolvoListov to two counters in the print section: an all-time count that only grows,
    ''' and a daily count that restarts when the stored date is not today. Example: with a total of
    ''' 10, today's date stored, a daily count of 3 and KolvoListov = 2, the total becomes 12 and
    ''' the daily count 5.
    ''' </summary>
    Public Sub SubSohranitLogPrint(KolvoListov As Integer)
        On Error Resume Next

        Dim KolicestvoListov As String
        Dim DataLogPrint As String
        Dim vFIle As String

        vFIle = PutPapkaSaveOpenINI & sCoun6291coun6292
        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If
        'проверяем есть ли такой файл если нет то создаем его


        KolicestvoListov = UniGetINI(vFIle, sCoun6292coun6293, sCoun6293coun6294, sCoun6294)
        ' The stored text is turned into a number with CInt, added to, and put back into the
        ' String variable for writing. A missing key reads as the "0" default, so the first log of
        ' 2 sheets stores 2.
        KolicestvoListov = CInt(KolicestvoListov) + KolvoListov
        UniWriteINI(vFIle, sCoun6292coun6293, sCoun6293coun6294, KolicestvoListov)


        ' Date.MinValue as the default lets a log with no stored date still parse, and it never
        ' equals Today, so that case takes the new-day branch.
        DataLogPrint = UniGetINI(vFIle, sCoun6292coun6293, sDataLogPrint, Date.MinValue.ToString)
        If CDate(DataLogPrint) = Today Then
            ' сегодня уже распечатывали
            KolicestvoListov = UniGetINI(vFIle, sCoun6292coun6293, sKolicestvoListovVsego, sCoun6294)
            KolicestvoListov = CInt(KolicestvoListov) + KolvoListov
            UniWriteINI(vFIle, sCoun6292coun6293, sKolicestvoListovVsego, KolicestvoListov)

        Else
            ' сегодня первый раз распечатывали
            UniWriteINI(vFIle, sCoun6292coun6293, sDataLogPrint, Today.ToString)
            UniWriteINI(vFIle, sCoun6292coun6293, sKolicestvoListovVsego, sCoun6295)
            KolicestvoListov = UniGetINI(vFIle, sCoun6292coun6293, sKolicestvoListovVsego, sCoun6295)
            KolicestvoListov = CInt(KolicestvoListov) + KolvoListov
            UniWriteINI(vFIle, sCoun6292coun6293, sKolicestvoListovVsego, KolicestvoListov)
        End If
    End Sub
    ''' <summary>
    ''' Same two-counter logic as SubSohranitLogPrint, but kept in the publish section of the same
    ''' log file, so the print and publish counts never mix.
    ''' </summary>
    Public Sub SubSohranitLogPUBLISH(KolvoListov As Integer)
        On Error Resume Next

        Dim KolicestvoListov As String
        Dim DataLogPrint As String
        Dim vFIle As String

        vFIle = PutPapkaSaveOpenINI & sCoun6295coun6296
        If UnicodeNaitiFail(vFIle) = False Then
            UnicodeSozdatFile(vFIle)
        End If
        'проверяем есть ли такой файл если нет то создаем его


        KolicestvoListov = UniGetINI(vFIle, sCoun6296coun6297, sCoun6297coun6298, 0)
        KolicestvoListov = CInt(KolicestvoListov) + KolvoListov
        UniWriteINI(vFIle, sCoun6296coun6297, sCoun6297coun6298, KolicestvoListov)


        ' A missing date reads as Date.MinValue, which takes the new-day branch and resets the
        ' daily publish count.
        DataLogPrint = UniGetINI(vFIle, sCoun6296coun6297, sDataLogPrint, Date.MinValue.ToString)
        If CDate(DataLogPrint) = Today Then
            ' сегодня уже распечатывали
            KolicestvoListov = UniGetINI(vFIle, sCoun6296coun6297, sKolicestvoListovVsego, sCoun6298)
            KolicestvoListov = CInt(KolicestvoListov) + KolvoListov
            UniWriteINI(vFIle, sCoun6296coun6297, sKolicestvoListovVsego, KolicestvoListov)

        Else
            ' сегодня первый раз распечатывали
            UniWriteINI(vFIle, sCoun6296coun6297, sDataLogPrint, Today.ToString)
            ' The reset uses the same constant that serves as the read default, so the following
            ' read-add-write starts from zero.
            UniWriteINI(vFIle, sCoun6296coun6297, sKolicestvoListovVsego, sCoun6298)
            KolicestvoListov = UniGetINI(vFIle, sCoun6296coun6297, sKolicestvoListovVsego, sCoun6298)
            KolicestvoListov = CInt(KolicestvoListov) + KolvoListov
            UniWriteINI(vFIle, sCoun6296coun6297, sKolicestvoListovVsego, KolicestvoListov)
        End If
    End Sub

    ''' <summary>
    ''' Reads the print and publish counters back from the one log file and shows them, along with
    ''' their sums, in a single message box. It only reads; nothing is written or created here.
    ''' </summary>
    Public Sub SubPoluchitLogPUBLISH()
        On Error Resume Next

        Dim KolicestvoListov As String
        Dim KolicestvoListovSegodni As String
        Dim KolicestvoListovVsego As String

        Dim vFIle As String

        vFIle = PutPapkaSaveOpenINI & sCoun6298coun6299

        ' All-time printed sheets, taken from the key that SubSohranitLogPrint increases.
        KolicestvoListov = UniGetINI(vFIle, sCoun6299coun6300, sCoun6300coun6301, sCoun6301)

        Dim DataLogPrint As String
        DataLogPrint = UniGetINI(vFIle, sCoun6299coun6300, sDataLogPrint, "")
        ' The stored daily count is trusted only when its date is today. Otherwise it belongs to
        ' an earlier day, and the zero constant is shown instead.
        If CDate(DataLogPrint) = Today Then
            ' сегодня уже распечатывали
            KolicestvoListovSegodni = UniGetINI(vFIle, sCoun6299coun6300, sKolicestvoListovSegodni, sCoun6301)
        Else
            ' сегодня первый раз распечатывали
            KolicestvoListovSegodni = sCoun6301
        End If

        Dim StringVse As String

        ' The message text is built from label texts held on FOknoMSG, with each number set
        ' between " ~" markers.
        StringVse = FOknoMSG.TXT_OtpravlenoNaPrinter.Text + Environment.NewLine
        StringVse = StringVse + Environment.NewLine
        StringVse = StringVse + FOknoMSG.TXT_VsegoOtpravlenoNaPrinter.Text + " ~" + KolicestvoListov + " ~"
        StringVse = StringVse + FOknoMSG.TXT_ListovOtpravlenoNaPrinter.Text + Environment.NewLine
        StringVse = StringVse + Environment.NewLine

        StringVse = StringVse + FOknoMSG.TXT_SegodniaOtpravlenoNaPrinter.Text + " ~" + KolicestvoListovSegodni + " ~"
        StringVse = StringVse + FOknoMSG.TXT_ListovOtpravlenoNaPrinter.Text + Environment.NewLine
        StringVse = StringVse + Environment.NewLine

        Dim KolicestvoListov2 As String
        Dim KolicestvoListovSegodni2 As String

        ' Publish figures are read the same way from the publish section, giving a second total
        ' and daily pair.
        KolicestvoListov2 = UniGetINI(vFIle, sCoun6302coun6303, sCoun6303coun6304, sCoun6304)

        DataLogPrint = UniGetINI(vFIle, sCoun6302coun6303, sDataLogPrint, "")
        If CDate(DataLogPrint) = Today Then
            ' сегодня уже распечатывали
            KolicestvoListovSegodni2 = UniGetINI(vFIle, sCoun6302coun6303, sKolicestvoListovSegodni, sCoun6304)
        Else
            ' сегодня первый раз распечатывали
            KolicestvoListovSegodni2 = sCoun6304
        End If


        StringVse = StringVse + Environment.NewLine
        StringVse = StringVse + Environment.NewLine

        StringVse = StringVse + FOknoMSG.TXT_OtpravlenoNaPublish.Text + Environment.NewLine
        StringVse = StringVse + Environment.NewLine
        StringVse = StringVse + FOknoMSG.TXT_VsegoOtpravlenoNaPrinter.Text + " ~" + KolicestvoListov2 + " ~"
        StringVse = StringVse + FOknoMSG.TXT_ListovOtpravlenoNaPrinter.Text + Environment.NewLine
        StringVse = StringVse + Environment.NewLine

        StringVse = StringVse + FOknoMSG.TXT_SegodniaOtpravlenoNaPrinter.Text + " ~" + KolicestvoListovSegodni2 + " ~"
        StringVse = StringVse + FOknoMSG.TXT_ListovOtpravlenoNaPrinter.Text + Environment.NewLine
        StringVse = StringVse + Environment.NewLine
        ' Totals add the print and publish counts: a print total of 12 and a publish total of 30
        ' give 42; today's 5 and 4 give 9. The Integer sums are stored back into String variables
        ' for concatenation.
        KolicestvoListovVsego = CInt(KolicestvoListov) + CInt(KolicestvoListov2)
        KolicestvoListovSegodni = CInt(KolicestvoListovSegodni) + CInt(KolicestvoListovSegodni2)
        StringVse = StringVse + Environment.NewLine
        StringVse = StringVse + Environment.NewLine

        ' The heading of the combined block comes from a label on FOknoVsegoA4, not from FOknoMSG.
        StringVse = StringVse + FOknoVsegoA4.TXT_Itogo.Text + Environment.NewLine
        StringVse = StringVse + Environment.NewLine

        StringVse = StringVse + FOknoMSG.TXT_VsegoOtpravlenoNaPrinter.Text + " ~" + KolicestvoListovVsego + " ~"
        StringVse = StringVse + FOknoMSG.TXT_ListovOtpravlenoNaPrinter.Text + Environment.NewLine
        StringVse = StringVse + Environment.NewLine

        StringVse = StringVse + FOknoMSG.TXT_SegodniaOtpravlenoNaPrinter.Text + " ~" + KolicestvoListovSegodni + " ~"
        StringVse = StringVse + FOknoMSG.TXT_ListovOtpravlenoNaPrinter.Text + Environment.NewLine
        StringVse = StringVse + Environment.NewLine
        ' Shown through TopMostMessageBox with the program name as the caption and a single OK
        ' button.
        TopMostMessageBox.Show(StringVse, NamePrograma, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Module
