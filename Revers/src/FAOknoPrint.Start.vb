Option Strict Off
Option Explicit On

Partial Public Class FAOknoPrint
    Inherits System.Windows.Forms.Form


    Sub SubStartFormOknoPrint()
        ' With On Error Resume Next, any statement that fails, such as a lookup on a column index
        ' that does not exist, is skipped silently and the method goes on to the next line, so a
        ' partial setup raises no error to the caller.
        On Error Resume Next
        ' This default caption is set first and is kept only when ActivLang matches none of the
        ' codes below. The Ifs are independent rather than ElseIf, so if more than one matched,
        ' the last one would win.
        Mnu_LangCombo.Text = "ÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂ"
        ' Each pair here must be the exact inverse of the matching pair in
        ' Mnu_LangCombo_SelectedIndexChanged. Assigning Text to a combo box whose items contain
        ' that text selects the item and can raise that handler, which would then map the caption
        ' back to ActivLang.
        If ActivLang = "ÐÂÐÂ" Then Mnu_LangCombo.Text = "ÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂ"
        If ActivLang = "°¨" Then Mnu_LangCombo.Text = "°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨"
        If ActivLang = "ÆÉ" Then Mnu_LangCombo.Text = "ÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉ"
        If ActivLang = "ÆÎÆÇÎÆ" Then Mnu_LangCombo.Text = "ÆÎÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎ"
        If ActivLang = "ÆÈ" Then Mnu_LangCombo.Text = "ÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈ"
        If ActivLang = "ÇÅ" Then Mnu_LangCombo.Text = "ÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐ"
        If ActivLang = "ÇÖÇÑ" Then Mnu_LangCombo.Text = "ÇÃÇÄÇÆÇÀÇÂÇÅÇÁÇ½ÇÄÇ½ÇÀÇÂÇÊÇÁÇÍÇÙÇÀÇÂÇ¿ÇÜÇ½ÇÄÇ½ÇÀÇ¿"
        If ActivLang = "ÈÈ" Then Mnu_LangCombo.Text = "ÈÉÈÌÈÓÈÉÈÈÈÌÈÎÈÉÈÌÈÍÈÒÈÎÈÉÈÇÈÌÈÉ"
        If ActivLang = "ÈÊÈÊ" Then Mnu_LangCombo.Text = "ÈÉÈÎÈÉÈÀÈÐÈÕÈ¿ÈÒÈÀÈÃÈÊÈÇÈÉÈÁÈÐÈÙÈÉ"
        If ActivLang = "ÊÍÊÆ" Then Mnu_LangCombo.Text = "ÊÀÊÐÊÀÊÆÊÁÊÉÊÏÊÅÊÐÊÇÊÄÊÑÊÀ"
        If ActivLang = "ËÃËÈ" Then Mnu_LangCombo.Text = "ËÀËÁËÀËÃËÅËÃËÉËÀËÉËÌ"
        If ActivLang = "ÌÀÌÂ" Then Mnu_LangCombo.Text = "ÎÊÎËÎ®ÎÌÎªÎ¯Ï¤ÎÌ"
        If ActivLang = "ÌÉÌÆ" Then Mnu_LangCombo.Text = "ÊÆÊÍÊÓÊÙÊÊÊÆÊÀ"
        ' The checkbox state depends only on ActivLang, so it is set here after the caption has
        ' been chosen from the same value. It is set again whenever the language changes.
        Call SubBlockPoGabaritu()

        ' Builds the grid's column layout: header texts, names, editability, colours and sorting.
        ' Each Stolbec value is used as a positional index, so the order of the structural steps
        ' below matters more than the order of the plain header assignments.
        With Print1Tablica
            ' This creates 101 plain text columns at indexes 0 through 100. Every Stolbec index
            ' used below must fall in that range; an index outside it only fails silently because
            ' of Resume Next.
            .ColumnCount = 101
            ' The row-number column and the task column both get a fixed narrow width of 30
            ' pixels. The task column is then hidden, but it still keeps its index and stays
            ' editable in the loop further down.
            .Columns(StolbecNomerStroka).Width = 30
            .Columns(StolbecZadanie).Width = 30
            .Columns(StolbecZadanie).Visible = False
            ' Every header is copied from the caption of the matching checkbox on FOknoStolbci, so
            ' renaming a checkbox there renames the grid column. Name is set from the same Stolbec
            ' value that serves as the index.
            .Columns(StolbecNomerStroka).HeaderText = FOknoStolbci.Check_StolbecNomerStroka.Text
            .Columns(StolbecNomerStroka).Name = StolbecNomerStroka
            .Columns(StolbecZadanie).HeaderText = FOknoStolbci.Check_StolbecZadanie.Text
            .Columns(StolbecZadanie).Name = StolbecZadanie
            .Columns(StolbecNameDoc).HeaderText = FOknoStolbci.Check_StolbecNameDoc.Text
            .Columns(StolbecNameDoc).Name = StolbecNameDoc
            .Columns(StolbecNameVkladka).HeaderText = FOknoStolbci.Check_StolbecNameVkladka.Text
            .Columns(StolbecNameVkladka).Name = StolbecNameVkladka
            .Columns(StolbecFormatLista).HeaderText = FOknoStolbci.Check_StolbecFormatLista.Text
            .Columns(StolbecFormatLista).Name = StolbecFormatLista
            .Columns(StolbecNomerLista).HeaderText = FOknoStolbci.Check_StolbecNomerLista.Text
            .Columns(StolbecNomerLista).Name = StolbecNomerLista
            .Columns(StolbecRevizia).HeaderText = FOknoStolbci.Check_StolbecRevizia.Text
            .Columns(StolbecRevizia).Name = StolbecRevizia
            .Columns(StolbecPechatIliNet).HeaderText = FOknoStolbci.Check_StolbecPechatIliNet.Text
            .Columns(StolbecPechatIliNet).Name = StolbecPechatIliNet
            ' The plain text column at this index is removed so that a checkbox column can take
            ' its place. The header and name set just above belong to the removed column and are
            ' assigned again on the new one.
            .Columns.RemoveAt(StolbecPechatIliNet)

            'dobavlenie CheckBoxa
            Dim НовыйCheckBoxКolonka As New DataGridViewCheckBoxColumn With {
                .Name = StolbecPechatIliNet,
                .HeaderText = FOknoStolbci.Check_StolbecPechatIliNet.Text
            }
            ' The new column is inserted at the same index that was removed. Because of this,
            ' every column after it keeps its position and all later Stolbec indexes still point
            ' to the intended columns. Inserting it anywhere else would shift all of them by one.
            .Columns.Insert(StolbecPechatIliNet, НовыйCheckBoxКolonka)

            ' The header and name assignments continue in the same pattern. Each column takes its
            ' caption from the checkbox of the same name on FOknoStolbci.
            .Columns(StolbecPrinter).HeaderText = FOknoStolbci.Check_StolbecPrinter.Text
            .Columns(StolbecPrinter).Name = StolbecPrinter
            .Columns(StolbecPechatNaListe).HeaderText = FOknoStolbci.Check_StolbecPechatNaListe.Text
            .Columns(StolbecPechatNaListe).Name = StolbecPechatNaListe
            .Columns(StolbecStilPechati).HeaderText = FOknoStolbci.Check_StolbecStilPechati.Text
            .Columns(StolbecStilPechati).Name = StolbecStilPechati
            .Columns(StolbecKolichestvo).HeaderText = FOknoStolbci.Check_StolbecKolichestvo.Text
            .Columns(StolbecKolichestvo).Name = StolbecKolichestvo
            .Columns(StolbecNaimenovanie).HeaderText = FOknoStolbci.Check_StolbecNaimenovanie.Text
            .Columns(StolbecNaimenovanie).Name = StolbecNaimenovanie
            .Columns(StolbecShifr).HeaderText = FOknoStolbci.Check_StolbecShifr.Text
            .Columns(StolbecShifr).Name = StolbecShifr
            .Columns(StolbecNomerStranici).HeaderText = FOknoStolbci.Check_StolbecNomerStranici.Text
            .Columns(StolbecNomerStranici).Name = StolbecNomerStranici
            .Columns(StolbecVsegoListov).HeaderText = FOknoStolbci.Check_StolbecVsegoListov.Text
            .Columns(StolbecVsegoListov).Name = StolbecVsegoListov
            .Columns(StolbecShtampForma).HeaderText = FOknoStolbci.Check_StolbecShtampForma.Text
            .Columns(StolbecShtampForma).Name = StolbecShtampForma

            .Columns(StolbecPokazatRamku).HeaderText = FOknoStolbci.Check_StolbecPokazatRamku.Text
            .Columns(StolbecPokazatRamku).Name = StolbecPokazatRamku
            ' The same remove-and-insert swap is used as for the print column, this time replacing
            ' the text column with a button column at the same index.
            .Columns.RemoveAt(StolbecPokazatRamku)
            Dim btnPokazat_Ramky As New DataGridViewButtonColumn
            btnPokazat_Ramky.Name = StolbecPokazatRamku
            btnPokazat_Ramky.HeaderText = FOknoStolbci.Check_StolbecPokazatRamku.Text
            btnPokazat_Ramky.Text = ""
            ' As before, the insert at the original index keeps the following Stolbec indexes
            ' aligned with their columns. The button column's Text is blank, and no setting here
            ' makes the buttons show the column's text.
            .Columns.Insert(StolbecPokazatRamku, btnPokazat_Ramky)

            .Columns(StolbecMashtabPechati).HeaderText = FOknoStolbci.Check_StolbecMashtabPechati.Text
            .Columns(StolbecMashtabPechati).Name = StolbecMashtabPechati
            .Columns(StolbecSmecheniePechati).HeaderText = FOknoStolbci.Check_StolbecSmecheniePechati.Text
            .Columns(StolbecSmecheniePechati).Name = StolbecSmecheniePechati
            .Columns(StolbecOrientaciaLista).HeaderText = FOknoStolbci.Check_StolbecOrientaciaLista.Text
            .Columns(StolbecOrientaciaLista).Name = StolbecOrientaciaLista
            .Columns(StolbecPerevorotLista).HeaderText = FOknoStolbci.Check_StolbecPerevorotLista.Text
            .Columns(StolbecPerevorotLista).Name = StolbecPerevorotLista
            .Columns(StolbecPrirostLista).HeaderText = FOknoStolbci.Check_StolbecPrirostLista.Text
            .Columns(StolbecPrirostLista).Name = StolbecPrirostLista
            .Columns(StolbecAtribut1).HeaderText = FOknoStolbci.Check_StolbecAtribut1.Text
            .Columns(StolbecAtribut1).Name = StolbecAtribut1
            .Columns(StolbecAtribut2).HeaderText = FOknoStolbci.Check_StolbecAtribut2.Text
            .Columns(StolbecAtribut2).Name = StolbecAtribut2
            .Columns(StolbecAtribut3).HeaderText = FOknoStolbci.Check_StolbecAtribut3.Text
            .Columns(StolbecAtribut3).Name = StolbecAtribut3
            .Columns(StolbecAtribut4).HeaderText = FOknoStolbci.Check_StolbecAtribut4.Text
            .Columns(StolbecAtribut4).Name = StolbecAtribut4
            .Columns(StolbecAtribut5).HeaderText = FOknoStolbci.Check_StolbecAtribut5.Text
            .Columns(StolbecAtribut5).Name = StolbecAtribut5
            .Columns(StolbecAtribut6).HeaderText = FOknoStolbci.Check_StolbecAtribut6.Text
            .Columns(StolbecAtribut6).Name = StolbecAtribut6
            .Columns(StolbecAtribut7).HeaderText = FOknoStolbci.Check_StolbecAtribut7.Text
            .Columns(StolbecAtribut7).Name = StolbecAtribut7
            .Columns(StolbecAtribut8).HeaderText = FOknoStolbci.Check_StolbecAtribut8.Text
            .Columns(StolbecAtribut8).Name = StolbecAtribut8
            .Columns(StolbecAtribut9).HeaderText = FOknoStolbci.Check_StolbecAtribut9.Text
            .Columns(StolbecAtribut9).Name = StolbecAtribut9
            .Columns(StolbecAtribut10).HeaderText = FOknoStolbci.Check_StolbecAtribut10.Text
            .Columns(StolbecAtribut10).Name = StolbecAtribut10


            ' This block names the columns that hold per-row data about the block, layer, object
            ' and the sort and print coordinates. None of these columns is in the editable list
            ' below, so all of them end up read-only in the grid.
            .Columns(StolbecNameBlok).HeaderText = FOknoStolbci.Check_StolbecNameBlok.Text
            .Columns(StolbecNameBlok).Name = StolbecNameBlok
            .Columns(StolbecNameBlokU).HeaderText = FOknoStolbci.Check_StolbecNameBlokU.Text
            .Columns(StolbecNameBlokU).Name = StolbecNameBlokU
            .Columns(StolbecRamkaSloi).HeaderText = FOknoStolbci.Check_StolbecRamkaSloi.Text
            .Columns(StolbecRamkaSloi).Name = StolbecRamkaSloi
            .Columns(StolbecRamkaObject).HeaderText = FOknoStolbci.Check_StolbecRamkaObject.Text
            .Columns(StolbecRamkaObject).Name = StolbecRamkaObject
            .Columns(StolbecSortMinCoordX).HeaderText = FOknoStolbci.Check_StolbecSortMinCoordX.Text
            .Columns(StolbecSortMinCoordX).Name = StolbecSortMinCoordX
            .Columns(StolbecSortMinCoordY).HeaderText = FOknoStolbci.Check_StolbecSortMinCoordY.Text
            .Columns(StolbecSortMinCoordY).Name = StolbecSortMinCoordY
            .Columns(StolbecPrintPointX1).HeaderText = FOknoStolbci.Check_StolbecPrintPointX1.Text
            .Columns(StolbecPrintPointX1).Name = StolbecPrintPointX1
            .Columns(StolbecPrintPointY1).HeaderText = FOknoStolbci.Check_StolbecPrintPointY1.Text
            .Columns(StolbecPrintPointY1).Name = StolbecPrintPointY1
            .Columns(StolbecPrintPointX2).HeaderText = FOknoStolbci.Check_StolbecPrintPointX2.Text
            .Columns(StolbecPrintPointX2).Name = StolbecPrintPointX2
            .Columns(StolbecPrintPointY2).HeaderText = FOknoStolbci.Check_StolbecPrintPointY2.Text
            .Columns(StolbecPrintPointY2).Name = StolbecPrintPointY2
            .Columns(StolbecTochnoMaxUgolTochkaX).HeaderText = FOknoStolbci.Check_StolbecTochnoMaxUgolTochkaX.Text
            .Columns(StolbecTochnoMaxUgolTochkaX).Name = StolbecTochnoMaxUgolTochkaX
            .Columns(StolbecTochnoMaxUgolTochkaY).HeaderText = FOknoStolbci.Check_StolbecTochnoMaxUgolTochkaY.Text
            .Columns(StolbecTochnoMaxUgolTochkaY).Name = StolbecTochnoMaxUgolTochkaY
            .Columns(StolbecTochnoMinUgolTochkaX).HeaderText = FOknoStolbci.Check_StolbecTochnoMinUgolTochkaX.Text
            .Columns(StolbecTochnoMinUgolTochkaX).Name = StolbecTochnoMinUgolTochkaX
            .Columns(StolbecTochnoMinUgolTochkaY).HeaderText = FOknoStolbci.Check_StolbecTochnoMinUgolTochkaY.Text
            .Columns(StolbecTochnoMinUgolTochkaY).Name = StolbecTochnoMinUgolTochkaY
            .Columns(StolbecPoiskKopiaCeloeMaxZnacX).HeaderText = FOknoStolbci.Check_StolbecPoiskKopiaCeloeMaxZnacX.Text
            .Columns(StolbecPoiskKopiaCeloeMaxZnacX).Name = StolbecPoiskKopiaCeloeMaxZnacX
            .Columns(StolbecPoiskKopiaCeloeMaxZnacY).HeaderText = FOknoStolbci.Check_StolbecPoiskKopiaCeloeMaxZnacY.Text
            .Columns(StolbecPoiskKopiaCeloeMaxZnacY).Name = StolbecPoiskKopiaCeloeMaxZnacY
            .Columns(StolbecPoiskKopiaCeloeMinZnacX).HeaderText = FOknoStolbci.Check_StolbecPoiskKopiaCeloeMinZnacX.Text
            .Columns(StolbecPoiskKopiaCeloeMinZnacX).Name = StolbecPoiskKopiaCeloeMinZnacX
            .Columns(StolbecPoiskKopiaCeloeMinZnacY).HeaderText = FOknoStolbci.Check_StolbecPoiskKopiaCeloeMinZnacY.Text
            .Columns(StolbecPoiskKopiaCeloeMinZnacY).Name = StolbecPoiskKopiaCeloeMinZnacY
            .Columns(StolbecPoiskKopiaCeloeRamkaDlina).HeaderText = FOknoStolbci.Check_StolbecPoiskKopiaCeloeRamkaDlina.Text
            .Columns(StolbecPoiskKopiaCeloeRamkaDlina).Name = StolbecPoiskKopiaCeloeRamkaDlina
            .Columns(StolbecPoiskKopiaCeloeRamkaVisota).HeaderText = FOknoStolbci.Check_StolbecPoiskKopiaCeloeRamkaVisota.Text
            .Columns(StolbecPoiskKopiaCeloeRamkaVisota).Name = StolbecPoiskKopiaCeloeRamkaVisota

            ' The following groups use a repeating six-column pattern (text id, block id, block
            ' name, attribute name, style, height), one group each for sheet number, total sheets,
            ' name, code and page number. Revision is the exception and has only three columns.
            .Columns(StolbecIDtextaNomerLista).HeaderText = FOknoStolbci.Check_StolbecIDtextaNomerLista.Text
            .Columns(StolbecIDtextaNomerLista).Name = StolbecIDtextaNomerLista
            .Columns(StolbecIDblokaNomerLista).HeaderText = FOknoStolbci.Check_StolbecIDblokaNomerLista.Text
            .Columns(StolbecIDblokaNomerLista).Name = StolbecIDblokaNomerLista
            .Columns(StolbecNameBlokaNomerLista).HeaderText = FOknoStolbci.Check_StolbecNameBlokaNomerLista.Text
            .Columns(StolbecNameBlokaNomerLista).Name = StolbecNameBlokaNomerLista
            .Columns(StolbecNameAtributaNomerLista).HeaderText = FOknoStolbci.Check_StolbecNameAtributaNomerLista.Text
            .Columns(StolbecNameAtributaNomerLista).Name = StolbecNameAtributaNomerLista
            .Columns(StolbecStilNomerLista).HeaderText = FOknoStolbci.Check_StolbecStilNomerLista.Text
            .Columns(StolbecStilNomerLista).Name = StolbecStilNomerLista
            .Columns(StolbecVisotaNomerLista).HeaderText = FOknoStolbci.Check_StolbecVisotaNomerLista.Text
            .Columns(StolbecVisotaNomerLista).Name = StolbecVisotaNomerLista

            .Columns(StolbecIDblokaRevizia).HeaderText = FOknoStolbci.Check_StolbecIDblokaRevizia.Text
            .Columns(StolbecIDblokaRevizia).Name = StolbecIDblokaRevizia
            .Columns(StolbecNameBlokaRevizia).HeaderText = FOknoStolbci.Check_StolbecNameBlokaRevizia.Text
            .Columns(StolbecNameBlokaRevizia).Name = StolbecNameBlokaRevizia
            .Columns(StolbecNameAtributaRevizia).HeaderText = FOknoStolbci.Check_StolbecNameAtributaRevizia.Text
            .Columns(StolbecNameAtributaRevizia).Name = StolbecNameAtributaRevizia
            '----------171--------------
            .Columns(StolbecIDtextaVsegoListov).HeaderText = FOknoStolbci.Check_StolbecIDtextaVsegoListov.Text
            .Columns(StolbecIDtextaVsegoListov).Name = StolbecIDtextaVsegoListov
            .Columns(StolbecIDblokaVsegoListov).HeaderText = FOknoStolbci.Check_StolbecIDblokaVsegoListov.Text
            .Columns(StolbecIDblokaVsegoListov).Name = StolbecIDblokaVsegoListov
            .Columns(StolbecNameBlokaVsegoListov).HeaderText = FOknoStolbci.Check_StolbecNameBlokaVsegoListov.Text
            .Columns(StolbecNameBlokaVsegoListov).Name = StolbecNameBlokaVsegoListov
            .Columns(StolbecNameAtributaVsegoListov).HeaderText = FOknoStolbci.Check_StolbecNameAtributaVsegoListov.Text
            .Columns(StolbecNameAtributaVsegoListov).Name = StolbecNameAtributaVsegoListov
            .Columns(StolbecStilVsegoListov).HeaderText = FOknoStolbci.Check_StolbecStilVsegoListov.Text
            .Columns(StolbecStilVsegoListov).Name = StolbecStilVsegoListov
            .Columns(StolbecVisotaVsegoListov).HeaderText = FOknoStolbci.Check_StolbecVisotaVsegoListov.Text
            .Columns(StolbecVisotaVsegoListov).Name = StolbecVisotaVsegoListov
            '----------171--------------
            .Columns(StolbecIDtextaNaimenovanie).HeaderText = FOknoStolbci.Check_StolbecIDtextaNaimenovanie.Text
            .Columns(StolbecIDtextaNaimenovanie).Name = StolbecIDtextaNaimenovanie
            .Columns(StolbecIDblokaNaimenovanie).HeaderText = FOknoStolbci.Check_StolbecIDblokaNaimenovanie.Text
            .Columns(StolbecIDblokaNaimenovanie).Name = StolbecIDblokaNaimenovanie
            .Columns(StolbecNameBlokaNaimenovanie).HeaderText = FOknoStolbci.Check_StolbecNameBlokaNaimenovanie.Text
            .Columns(StolbecNameBlokaNaimenovanie).Name = StolbecNameBlokaNaimenovanie
            .Columns(StolbecNameAtributaNaimenovanie).HeaderText = FOknoStolbci.Check_StolbecNameAtributaNaimenovanie.Text
            .Columns(StolbecNameAtributaNaimenovanie).Name = StolbecNameAtributaNaimenovanie
            .Columns(StolbecStilNaimenovanie).HeaderText = FOknoStolbci.Check_StolbecStilNaimenovanie.Text
            .Columns(StolbecStilNaimenovanie).Name = StolbecStilNaimenovanie
            .Columns(StolbecVisotaNaimenovanie).HeaderText = FOknoStolbci.Check_StolbecVisotaNaimenovanie.Text
            .Columns(StolbecVisotaNaimenovanie).Name = StolbecVisotaNaimenovanie
            '----------171--------------
            .Columns(StolbecIDtextaShifr).HeaderText = FOknoStolbci.Check_StolbecIDtextaShifr.Text
            .Columns(StolbecIDtextaShifr).Name = StolbecIDtextaShifr
            .Columns(StolbecIDblokaShifr).HeaderText = FOknoStolbci.Check_StolbecIDblokaShifr.Text
            .Columns(StolbecIDblokaShifr).Name = StolbecIDblokaShifr
            .Columns(StolbecNameBlokaShifr).HeaderText = FOknoStolbci.Check_StolbecNameBlokaShifr.Text
            .Columns(StolbecNameBlokaShifr).Name = StolbecNameBlokaShifr
            .Columns(StolbecNameAtributaShifr).HeaderText = FOknoStolbci.Check_StolbecNameAtributaShifr.Text
            .Columns(StolbecNameAtributaShifr).Name = StolbecNameAtributaShifr
            .Columns(StolbecStilShifr).HeaderText = FOknoStolbci.Check_StolbecStilShifr.Text
            .Columns(StolbecStilShifr).Name = StolbecStilShifr
            .Columns(StolbecVisotaShifr).HeaderText = FOknoStolbci.Check_StolbecVisotaShifr.Text
            .Columns(StolbecVisotaShifr).Name = StolbecVisotaShifr
            '----------171--------------
            .Columns(StolbecIDtextaNomerStranici).HeaderText = FOknoStolbci.Check_StolbecIDtextaNomerStranici.Text
            .Columns(StolbecIDtextaNomerStranici).Name = StolbecIDtextaNomerStranici
            .Columns(StolbecIDblokaNomerStranici).HeaderText = FOknoStolbci.Check_StolbecIDblokaNomerStranici.Text
            .Columns(StolbecIDblokaNomerStranici).Name = StolbecIDblokaNomerStranici
            .Columns(StolbecNameBlokaNomerStranici).HeaderText = FOknoStolbci.Check_StolbecNameBlokaNomerStranici.Text
            .Columns(StolbecNameBlokaNomerStranici).Name = StolbecNameBlokaNomerStranici
            .Columns(StolbecNameAtributaNomerStranici).HeaderText = FOknoStolbci.Check_StolbecNameAtributaNomerStranici.Text
            .Columns(StolbecNameAtributaNomerStranici).Name = StolbecNameAtributaNomerStranici
            .Columns(StolbecStilNomerStranici).HeaderText = FOknoStolbci.Check_StolbecStilNomerStranici.Text
            .Columns(StolbecStilNomerStranici).Name = StolbecStilNomerStranici
            .Columns(StolbecVisotaNomerStranici).HeaderText = FOknoStolbci.Check_StolbecVisotaNomerStranici.Text
            .Columns(StolbecVisotaNomerStranici).Name = StolbecVisotaNomerStranici
            ' These frame-related columns come after the page-number group. Like the groups above,
            ' they are not in the editable list and so are read-only.
            .Columns(StolbecIDRamkaSPDSCSOFT).HeaderText = FOknoStolbci.Check_StolbecIDRamkaSPDSCSOFT.Text
            .Columns(StolbecIDRamkaSPDSCSOFT).Name = StolbecIDRamkaSPDSCSOFT
            .Columns(StolbecOtstupSnizuRamki).HeaderText = FOknoStolbci.Check_StolbecOtstupSnizuRamki.Text
            .Columns(StolbecOtstupSnizuRamki).Name = StolbecOtstupSnizuRamki
            .Columns(StolbecMashtabRamki).HeaderText = FOknoStolbci.Check_StolbecMashtabRamki.Text
            .Columns(StolbecMashtabRamki).Name = StolbecMashtabRamki
            .Columns(StolbecMashtabSPDSCSOFT).HeaderText = FOknoStolbci.Check_StolbecMashtabSPDSCSOFT.Text
            .Columns(StolbecMashtabSPDSCSOFT).Name = StolbecMashtabSPDSCSOFT
            .Columns(StolbecIDRamkaBlock).HeaderText = FOknoStolbci.Check_StolbecIDRamkaBlock.Text
            .Columns(StolbecIDRamkaBlock).Name = StolbecIDRamkaBlock
            '----------171--------------
            .Columns(StolbecNomerNameDoc).HeaderText = FOknoStolbci.Check_StolbecNomerNameDoc.Text
            .Columns(StolbecNomerNameDoc).Name = StolbecNomerNameDoc
            .Columns(StolbecNomerVkladka).HeaderText = FOknoStolbci.Check_StolbecNomerVkladka.Text
            .Columns(StolbecNomerVkladka).Name = StolbecNomerVkladka
            .Columns(StolbecIDRamka).HeaderText = FOknoStolbci.Check_StolbecIDRamka.Text
            .Columns(StolbecIDRamka).Name = StolbecIDRamka
            .Columns(StolbecIDRamkaREVERSFORMAT).HeaderText = FOknoStolbci.Check_StolbecIDRamkaREVERSFORMAT.Text
            .Columns(StolbecIDRamkaREVERSFORMAT).Name = StolbecIDRamkaREVERSFORMAT
            .Columns(StolbecDrawingSave).HeaderText = FOknoStolbci.Check_StolbecDrawingSave.Text
            .Columns(StolbecDrawingSave).Name = StolbecDrawingSave
            .Columns(StolbecDrawingFolder).HeaderText = FOknoStolbci.Check_StolbecDrawingFolder.Text
            .Columns(StolbecDrawingFolder).Name = StolbecDrawingFolder
            .Columns(StolbecDrawingFullPut).HeaderText = FOknoStolbci.Check_StolbecDrawingFullPut.Text
            .Columns(StolbecDrawingFullPut).Name = StolbecDrawingFullPut
            .Columns(StolbecDrawingNameRashirenie).HeaderText = FOknoStolbci.Check_StolbecDrawingNameRashirenie.Text
            .Columns(StolbecDrawingNameRashirenie).Name = StolbecDrawingNameRashirenie
            .Columns(StolbecDrawingName).HeaderText = FOknoStolbci.Check_StolbecDrawingName.Text
            .Columns(StolbecDrawingName).Name = StolbecDrawingName
            .Columns(StolbecDrawingRashirenie).HeaderText = FOknoStolbci.Check_StolbecDrawingRashirenie.Text
            .Columns(StolbecDrawingRashirenie).Name = StolbecDrawingRashirenie
            '----------171--------------
            .AllowUserToAddRows = False
            ' Column headers are centred, and users cannot resize the height of rows.
            .ColumnHeadersDefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
            .AllowUserToResizeRows = False


            ' This loop runs after both column swaps, so it also covers the inserted checkbox and
            ' button columns. It sets ReadOnly on every column according to a fixed whitelist.
            For Each Разрешение As DataGridViewColumn In .Columns
                ' Only seven columns stay editable: quantity, task, sheet number, name, code, page
                ' number and total sheets. Every other column, including the checkbox column and
                ' the button column, is made read-only. Because the match uses Index, it holds no
                ' matter what names or headers the columns have.
                If Разрешение.Index = StolbecKolichestvo Or Разрешение.Index = StolbecZadanie Or Разрешение.Index = StolbecNomerLista Or Разрешение.Index = StolbecNaimenovanie Or Разрешение.Index = StolbecShifr Or Разрешение.Index = StolbecNomerStranici Or Разрешение.Index = StolbecVsegoListov Then
                    Разрешение.ReadOnly = False
                Else
                    Разрешение.ReadOnly = True
                End If
            Next

            ' The built-in row header is hidden, so the row-number column is the only row label
            ' left. It is shaded with the system control colour so that it looks like a header.
            .RowHeadersVisible = False
            ' Selected cells get a NavajoWhite background with black text, so a selection stays
            ' readable against the default cell colours.
            .DefaultCellStyle.SelectionBackColor = Color.NavajoWhite
            .DefaultCellStyle.SelectionForeColor = Color.Black
            .Columns(StolbecNomerStroka).DefaultCellStyle.BackColor = SystemColors.Control

            ' All columns are made non-sortable, so clicking a header never reorders the rows. The
            ' row order stays as the code sets it.
            For Each Сортировка As DataGridViewColumn In .Columns
                Сортировка.SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub

    'Поиск блоков по габариту - по языку программы
    Private Sub SubBlockPoGabaritu()
        ' If an error occurs, it is ignored and the checkbox keeps its previous state.
        On Error Resume Next
        ' Only these three language codes clear the checkbox. Any other value of ActivLang,
        ' including an empty or unrecognised one, ticks it. This runs at startup and after every
        ' language change, so it overrides whatever the user had set by hand.
        If ActivLang = "ÎõÎö" Or ActivLang = "ÌÉÌÆ" Or ActivLang = "ÏÇÏÊ" Then
            Check_BlockPoGabaritu.Checked = False
        Else
            Check_BlockPoGabaritu.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Maps the caption the user picks back to its language code in ActivLang, and then refreshes
    ''' the dependent checkbox.
    ''' </summary>
    Private Sub Mnu_LangCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Mnu_LangCombo.SelectedIndexChanged
        On Error Resume Next
        ' Each caption is compared exactly, using the same strings that SubStartFormOknoPrint
        ' writes. If the text matches none of them, ActivLang keeps its previous value.
        If Mnu_LangCombo.Text = "ÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂÐÂ" Then ActivLang = "ÐÂÐÂ"
        If Mnu_LangCombo.Text = "°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨°¨" Then ActivLang = "°¨"
        If Mnu_LangCombo.Text = "ÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉÆÉ" Then ActivLang = "ÆÉ"
        If Mnu_LangCombo.Text = "ÆÎÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎÆÆÇÎ" Then ActivLang = "ÆÎÆÇÎÆ"
        If Mnu_LangCombo.Text = "ÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈÆÈ" Then ActivLang = "ÆÈ"
        If Mnu_LangCombo.Text = "ÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐÇÐ" Then ActivLang = "ÇÅ"
        If Mnu_LangCombo.Text = "ÇÃÇÄÇÆÇÀÇÂÇÅÇÁÇ½ÇÄÇ½ÇÀÇÂÇÊÇÁÇÍÇÙÇÀÇÂÇ¿ÇÜÇ½ÇÄÇ½ÇÀÇ¿" Then ActivLang = "ÇÖÇÑ"
        If Mnu_LangCombo.Text = "ÈÉÈÌÈÓÈÉÈÈÈÌÈÎÈÉÈÌÈÍÈÒÈÎÈÉÈÇÈÌÈÉ" Then ActivLang = "ÈÈ"
        If Mnu_LangCombo.Text = "ÈÉÈÎÈÉÈÀÈÐÈÕÈ¿ÈÒÈÀÈÃÈÊÈÇÈÉÈÁÈÐÈÙÈÉ" Then ActivLang = "ÈÊÈÊ"
        If Mnu_LangCombo.Text = "ÊÀÊÐÊÀÊÆÊÁÊÉÊÏÊÅÊÐÊÇÊÄÊÑÊÀ" Then ActivLang = "ÊÍÊÆ"
        If Mnu_LangCombo.Text = "ËÀËÁËÀËÃËÅËÃËÉËÀËÉËÌ" Then ActivLang = "ËÃËÈ"
        If Mnu_LangCombo.Text = "ÎÊÎËÎ®ÎÌÎªÎ¯Ï¤ÎÌ" Then ActivLang = "ÌÀÌÂ"
        If Mnu_LangCombo.Text = "ÊÆÊÍÊÓÊÙÊÊÊÆÊÀ" Then ActivLang = "ÌÉÌÆ"
        ' This runs even when no caption matched, in which case it simply reapplies the rule for
        ' the current, unchanged ActivLang.
        Call SubBlockPoGabaritu()
    End Sub
    ''' <summary>
    ''' Both the toolbar button and the menu item are routed to this single handler.
    ''' </summary>
    Private Sub Button_RenameTab_Click(sender As Object, e As EventArgs) Handles Button_RenameTab.Click, Mnu_RenameTab.Click
        On Error Resume Next
        ' If StartCAD returns False, the handler exits before any window is opened. Every button
        ' handler below uses the same guard.
        If StartCAD() = False Then Exit Sub
        ' Show(Me) opens the window without blocking and makes this form its owner. The owned
        ' window stays above this form and is minimised and closed together with it.
        FOknoPereimenovatLeyout.Show(Me)
    End Sub

    ''' <summary>
    ''' Opens the sheet-creation window. It uses the same StartCAD guard and owned, non-blocking
    ''' Show as the rename handler.
    ''' </summary>
    Private Sub Button_SozdatListi_Click(sender As Object, e As EventArgs) Handles Button_SozdatListi.Click
        On Error Resume Next
        If StartCAD() = False Then Exit Sub
        FOknoSozdatListi.Show(Me)
    End Sub

    ''' <summary>
    ''' Opens the sheet export window, after the same StartCAD check.
    ''' </summary>
    Private Sub Button_ExportListov_Click(sender As Object, e As EventArgs) Handles Button_ExportListov.Click
        On Error Resume Next
        If StartCAD() = False Then Exit Sub
        FOknoExportListov.Show(Me)
    End Sub

    ''' <summary>
    ''' Opens the format export window, after the same StartCAD check.
    ''' </summary>
    Private Sub Button_ExportFormatov_Click(sender As Object, e As EventArgs) Handles Button_ExportFormatov.Click
        On Error Resume Next
        If StartCAD() = False Then Exit Sub
        FOknoExportFormatov.Show(Me)
    End Sub

    ''' <summary>
    ''' The button and the menu item share this handler, which runs the viewport routine with False
    ''' as its first argument.
    ''' </summary>
    Private Sub Button_VieportOFF_Click(sender As Object, e As EventArgs) Handles Button_VieportOFF.Click, Mnu_VieportOFF.Click
        On Error Resume Next
        If StartCAD() = False Then Exit Sub
        SubOnOffVewporti(False, True)
    End Sub

    ''' <summary>
    ''' This handler mirrors the one above, passing True as the first argument. The second argument
    ''' is True in both handlers.
    ''' </summary>
    Private Sub Button_VieportON_Click(sender As Object, e As EventArgs) Handles Button_VieportON.Click, Mnu_VieportON.Click
        On Error Resume Next
        If StartCAD() = False Then Exit Sub
        SubOnOffVewporti(True, True)
    End Sub
End Class
