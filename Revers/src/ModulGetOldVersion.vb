Imports System.Threading

Module ModulGetOldVersion
    Public Sub SubProverkaOldVersion()
        On Error Resume Next

        Dim putDirMainOld As String, putQwery As String

        If UnicodeNaitiFail(PutPapkaSaveOpenINI & "\NewReboot.ini") Then Exit Sub

        'ПРОВЕРЯЕМ В ПАПКЕ ТЕКУЩЕГО ЮЗЕРА
        putDirMainOld = Environ$("UserProfile")

        'путь до ИНИ файла РЕВЕРС ИЗ СТАРОЙ ВЕРСИИ
        putQwery = putDirMainOld + "\NewReboot\NewReboot.ini"

        'ЕСЛИ ТАКОЙ ПАПКИ НЕТ И В ПРОФИЛЕ ПОЛЬЗОВАТЕЛЯ ЕСТЬ ИНИ ФАЙЛ ПРОГРАММЫ, СПРАШИВАЕМ
        If UnicodeNaitiFail(putQwery) Then

            If TopMostMessageBox.Show(FZapusk.TXT_OldVersion.Text, NamePrograma,
                     MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
                SubCopyOldVersion()
            End If

        End If

    End Sub


    Private Sub SubCopyOldVersion()
        On Error Resume Next

        'проверяем папка профиля пользователя есть от новой версии
        If Not (UnicodeNaitiPapku(PutPapkaSaveOpenINI)) Then UnicodeSozdatFolder(PutPapkaSaveOpenINI)

        'путь к старой папке профиля
        Dim putDirMainOld As String, Source As String

        putDirMainOld = Environ$("UserProfile")

        'путь откуда копируем
        Source = putDirMainOld + "\NewReboot"

        UnicodeCopyFolder(Source, PutPapkaSaveOpenINI)

        'задержка
        Thread.Sleep(3000)

    End Sub

End Module
