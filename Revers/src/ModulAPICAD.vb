Imports System
Imports System.Runtime.InteropServices

Imports System.Security.Cryptography
Imports System.Reflection
Imports System.IO
Imports System.Web

Imports Kompas6API5
Imports Kompas6Constants
Imports KAPITypes
Imports Kompas6Constants3D


Imports kdmNanoVer.StampLib
Imports kDmNews

Imports kDmUpDate
Imports HelpCommands.WinApi
Imports HelpCommands.API
Imports HelpCommands.KompasVariables
Imports HelpCommands.KOMPASConstants3D
Imports HelpCommands.HelpMath
Imports HelpCommands.HelpClass
Imports HelpCommands.HelpFindAndFilter
Imports HelpCommands.HelpListAttachments


Partial Module ModulAPICAD

    '====================================================================================================================================================================
    '
    'Активировать
    '
    '====================================================================================================================================================================

    '====================================================================================================================================================================
    '
    'КОМПАС-3D 
    '
    '====================================================================================================================================================================

#Region "КОМПАС-3D"
    ''' <summary>
    ''' StartCAD fills PID with the active document, not a process id, and PID is not used
    ''' afterwards. AppActivate is called twice with AppCAD.Version as its argument, with message
    ''' pumping around each call.
    ''' </summary>
    Sub SubActivateCAD()
        On Error Resume Next

        Dim PID As Object = Nothing 'ID процесса

        If StartCAD(PID) = False Then Exit Sub

        Application.DoEvents()
        AppActivate(AppCAD.Version)
        Application.DoEvents()
        Application.DoEvents()
        AppActivate(AppCAD.Version)
        Application.DoEvents()
        Application.DoEvents()

    End Sub
#End Region

    '====================================================================================================================================================================
    '
    'Документ
    '
    '====================================================================================================================================================================

#Region "Документ"

    '----------------------------------------------------------------------------------------------------------------------------------------------------------
    'Активировать чертёж
    '----------------------------------------------------------------------------------------------------------------------------------------------------------

    Function DocActivate(DrawingFullPut As String) As Boolean
        On Error Resume Next
        ' Assigning Nothing makes the default result False. Each open document's folder and name
        ' are joined per brand and compared with the argument. On a match, ThisDrawing is switched
        ' to that document and activated.
        DocActivate = Nothing

        For Each doc In AppCAD.Documents

            Dim DocwName As String = doc.Name
            Dim DocwWay As String = doc.pathname
            Dim DocFullPut As String = ""

            Select Case AppCADMarka

                Case "K3D_MC"

                    DocFullPut = DocwWay & "\" & DocwName

                Case "K3D"

                    ' For K3D below version 100, pathname may already contain the file. Example:
                    ' "C:\A\p.m3d" becomes "C:\A", then "C:\A\p.m3d" after joining the name.
                    If AppCADVersia < 100 Then
                        If DocwWay.Contains(".m3d") Or DocwWay.Contains(".m2d") Then
                            DocwWay = System.IO.Path.GetDirectoryName(DocwWay)
                        End If
                        DocFullPut = DocwWay & "\" & DocwName
                    Else
                        DocFullPut = DocwWay & "\" & DocwName
                    End If

                Case "VNK"

                    DocFullPut = DocwWay & "\" & DocwName

                Case "T_FLEX"

                    ' Removing the trailing backslash avoids a doubled separator: "C:\A\" plus
                    ' name gives "C:\A\name".
                    DocwWay = DocwWay.TrimEnd("\")

                    DocFullPut = DocwWay & "\" & DocwName

                Case "PV"

                    DocFullPut = DocwWay & "\" & DocwName

                Case "BRL"

                    DocwWay = DocwWay

                    DocFullPut = DocwWay & "\" & DocwName

                Case "E4"

                    DocFullPut = DocwWay & "\" & DocwName

                Case Else

                    DocFullPut = DocwWay & "\" & DocwName

            End Select

            ' Plain string equality, so a difference in letter case or in slash style means no
            ' match.
            If DocFullPut = DrawingFullPut Then

                ThisDrawing = doc
                ThisDrawing.Activate

                Application.DoEvents()

                Return True
            End If
        Next

        ' 0 converts to False when no document matches; ThisDrawing is left unchanged.
        Return 0
    End Function

    '----------------------------------------------------------------------------------------------------------------------------------------------------------
    'Получить документ по пути и названию 
    '----------------------------------------------------------------------------------------------------------------------------------------------------------

    Function GetAppDocument(DrawingFullPut As String)
        ' Builds paths exactly as DocActivate does, but only returns the matching document (or
        ' Nothing). ThisDrawing is not changed.
        On Error Resume Next

        For Each doc In AppCAD.Documents

            Dim DocwName As String = doc.Name
            Dim DocwWay As String = doc.pathname
            Dim DocFullPut As String = ""

            Select Case AppCADMarka

                Case "K3D_MC"

                    DocFullPut = DocwWay & "\" & DocwName

                Case "K3D"

                    If AppCADVersia < 100 Then
                        If DocwWay.Contains(".m3d") Or DocwWay.Contains(".m2d") Then
                            DocwWay = System.IO.Path.GetDirectoryName(DocwWay)
                        End If
                        DocFullPut = DocwWay & "\" & DocwName
                    Else
                        DocFullPut = DocwWay & "\" & DocwName
                    End If

                Case "VNK"

                    DocFullPut = DocwWay & "\" & DocwName

                Case "T_FLEX"

                    DocwWay = DocwWay.TrimEnd("\")

                    DocFullPut = DocwWay & "\" & DocwName

                Case "PV"

                    DocFullPut = DocwWay & "\" & DocwName

                Case "BRL"

                    DocwWay = DocwWay

                    DocFullPut = DocwWay & "\" & DocwName

                Case "E4"

                    DocFullPut = DocwWay & "\" & DocwName

                Case Else

                    DocFullPut = DocwWay & "\" & DocwName

            End Select

            If DocFullPut = DrawingFullPut Then
                Return doc
            End If
        Next

        Return Nothing
    End Function

    '----------------------------------------------------------------------------------------------------------------------------------------------------------
    'Получить путь активного чертежа
    '----------------------------------------------------------------------------------------------------------------------------------------------------------

    Function DocGetFolder() As String
        ' Returns ThisDrawing's folder. Only K3D below version 100 strips a file name ending in
        ' .m3d or .m2d, and only T_FLEX trims the trailing backslash.
        On Error Resume Next

        Dim doc As String = ThisDrawing.pathname

        Select Case AppCADMarka

            Case "K3D_MC"

                Return doc

            Case "K3D"

                If AppCADVersia < 100 Then
                    If doc.Contains(".m3d") Or doc.Contains(".m2d") Then
                        doc = System.IO.Path.GetDirectoryName(doc)
                    End If

                    Return doc
                Else

                    Return doc
                End If

            Case "VNK"

                Return doc

            Case "T_FLEX"

                doc = doc.TrimEnd("\")

                Return doc

            Case Else

                Return doc

        End Select

    End Function


    '----------------------------------------------------------------------------------------------------------------------------------------------------------
    'Получить путь и название активного чертежа
    '----------------------------------------------------------------------------------------------------------------------------------------------------------

    Function DocGetFullPut() As String
        On Error Resume Next

        Dim doc As String = ""
        Dim DocWay As String = ""
        Dim DocName As String = ""
        DocWay = ThisDrawing.pathname
        DocName = ThisDrawing.Name
        ' The default result is folder, backslash and name; the brand cases below only adjust it.
        doc = DocWay & "\" & DocName

        Select Case AppCADMarka

            Case "K3D_MC"

                Return doc

            Case "K3D"

                If AppCADVersia < 100 Then
                    ' For K3D below version 100, pathname alone is returned as the full path,
                    ' without appending Name.
                    DocWay = ThisDrawing.pathname
                    doc = DocWay

                    Return doc
                Else
                    Return doc
                End If

            Case "VNK"

                Return doc

            Case "T_FLEX"

                ' T_FLEX trims the folder's trailing backslash before joining, so a folder "C:\A\"
                ' gives "C:\A\name".
                DocWay = DocWay.TrimEnd("\")
                doc = DocWay & "\" & DocName

                Return doc

            Case "PV"

                Return doc

            Case "BRL"

                Return doc

            Case "E4"

                Return doc

            Case Else

                Return doc

        End Select

    End Function


    '----------------------------------------------------------------------------------------------------------------------------------------------------------
    'Сохранить активный чертёж
    '----------------------------------------------------------------------------------------------------------------------------------------------------------

    Sub DocSaveActiveDoc()
        On Error Resume Next

        ' Saves only when at least one document is open.
        If AppCAD.Documents.Count > 0 Then

            ThisDrawing.Save
        End If

    End Sub


    '----------------------------------------------------------------------------------------------------------------------------------------------------------
    'Сохранить все чертежи
    '----------------------------------------------------------------------------------------------------------------------------------------------------------

    Sub DocSaveAllDoc()
        On Error Resume Next

        If AppCAD.Documents.Count > 0 Then

            For Each doc In AppCAD.Documents
                ' Each document is saved through ThisDrawing, so afterwards ThisDrawing refers to
                ' the last document in the collection, not the one active before the call.
                ThisDrawing = doc
                ThisDrawing.Save
            Next

        End If

    End Sub


    '----------------------------------------------------------------------------------------------------------------------------------------------------------
    'Закрыть все чертежи     
    '----------------------------------------------------------------------------------------------------------------------------------------------------------

    Sub DocCloseAllDoc(SaveDoc As Boolean)
        On Error Resume Next

        If AppCAD.Documents.Count > 0 Then

            For Each doc In AppCAD.Documents
                ' SaveDoc is passed to each Close. ThisDrawing is not reset afterwards.
                doc.Close(SaveDoc)
            Next

        End If

    End Sub

#End Region


    ''' <summary>
    ''' Used only as the first argument of ThisDrawing.Documents in GetLayoutActive and in
    ''' LayoutActivate(Short).
    ''' </summary>
    Const ghkw8 As String = "ghkw8"

    '----------------------------------------------------------------------------------------------------------------------------------------------------------
    'Получить номер открытого листа (вкладки)
    '----------------------------------------------------------------------------------------------------------------------------------------------------------

    Function GetLayoutActive() As Short ';  НОМЕР ВКЛАДКИ АКТИВНОГО РЕЖИМА
        On Error Resume Next

        Dim MODE As Short
        ' An error leaves MODE at 0, so 0 is returned on failure.
        MODE = ThisDrawing.Documents(ghkw8) 'Номер активной вкладки определение номера

        Return MODE

    End Function


    '----------------------------------------------------------------------------------------------------------------------------------------------------------
    'Активировать лист (вкладку) номер
    '----------------------------------------------------------------------------------------------------------------------------------------------------------

    Sub LayoutActivate(MODE As Short)
        On Error Resume Next

        ' The tab number is passed as the second argument, alongside the same constant used by
        ' GetLayoutActive.
        ThisDrawing.Documents(ghkw8, MODE)
        Application.DoEvents()

    End Sub


End Module
