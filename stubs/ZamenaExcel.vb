' Stand-in for Excel's automation object, registered under the ProgId the program creates
' ("Excel.Application"), with the members the program calls: Workbooks.Add, a workbook's Worksheets(n),
' a sheet's Cells(row, column).Value and the application's Visible. When Excel is made visible, each
' workbook not yet written is saved as a real .xlsx file (DocumentFormat.OpenXml) into the folder that
' REVERS_EXCEL_DIR names (default <temp>/revers_excel), as Kniga1.xlsx, Kniga2.xlsx, ... in turn.
Imports System.IO
Imports System.Runtime.InteropServices
Imports DocumentFormat.OpenXml.Packaging
Imports DocumentFormat.OpenXml.Spreadsheet

<ComVisible(True), ProgId("Excel.Application")>
Public Class ExcelApplication
    Private ReadOnly Knigi As New ExcelWorkbooks
    Private Vidimo As Boolean

    Public ReadOnly Property Workbooks As Object
        Get
            Return Knigi
        End Get
    End Property

    Public Property Visible As Boolean
        Get
            Return Vidimo
        End Get
        Set(value As Boolean)
            Vidimo = value
            If value Then
                Dim Papka = Environ("REVERS_EXCEL_DIR")
                If Papka = "" Then Papka = Path.Combine(Path.GetTempPath(), "revers_excel")
                Directory.CreateDirectory(Papka)
                For Each k In Knigi.Spisok.Where(Function(x) x.Fail = "")
                    Dim n = 1
                    While File.Exists(Path.Combine(Papka, "Kniga" & n & ".xlsx"))
                        n += 1
                    End While
                    k.Zapisat(Path.Combine(Papka, "Kniga" & n & ".xlsx"))
                Next
            End If
        End Set
    End Property
End Class

Public Class ExcelWorkbooks
    Friend ReadOnly Spisok As New List(Of ExcelWorkbook)

    ''' <summary>
    ''' Template is ignored, so every call gives an empty workbook, whereas Excel builds the new
    ''' workbook from the template file when one is named.
    ''' </summary>
    Public Function Add(Optional Template As Object = Nothing) As Object
        Dim k As New ExcelWorkbook
        Spisok.Add(k)
        Return k
    End Function
End Class

' One sheet per workbook: the program writes to Worksheets(1).
Public Class ExcelWorkbook
    Friend Fail As String = ""
    Private ReadOnly List As New ExcelWorksheet

    ''' <summary>
    ''' Index is ignored and every call gives the same single sheet, unlike Excel, where each index
    ''' names its own sheet of the workbook.
    ''' </summary>
    Public Function Worksheets(Index As Object) As Object
        Return List
    End Function

    Friend Sub Zapisat(Put As String)
        Using d = SpreadsheetDocument.Create(Put, DocumentFormat.OpenXml.SpreadsheetDocumentType.Workbook)
            Dim wb = d.AddWorkbookPart()
            wb.Workbook = New Workbook()
            Dim ws = wb.AddNewPart(Of WorksheetPart)()
            Dim Dannye As New SheetData()
            For Each r In List.Yacheiki.GroupBy(Function(y) y.Key.Item1).OrderBy(Function(g) g.Key)
                Dim Stroka As New Row With {.RowIndex = CUInt(r.Key)}
                For Each y In r.OrderBy(Function(x) x.Key.Item2)
                    Stroka.Append(New Cell With {.CellReference = ImiaStolbca(y.Key.Item2) & r.Key, .DataType = CellValues.InlineString,
                                                 .InlineString = New InlineString(New Text(CStr(y.Value)))})
                Next
                Dannye.Append(Stroka)
            Next
            ws.Worksheet = New Worksheet(Dannye)
            wb.Workbook.AppendChild(New Sheets()).Append(New Sheet With {.Id = wb.GetIdOfPart(ws), .SheetId = 1UI, .Name = "Sheet1"})
        End Using
        Fail = Put
    End Sub

    Private Shared Function ImiaStolbca(n As Integer) As String
        Return If(n > 26, ImiaStolbca((n - 1) \ 26), "") & ChrW(AscW("A"c) + (n - 1) Mod 26)
    End Function
End Class

Public Class ExcelWorksheet
    Friend ReadOnly Yacheiki As New Dictionary(Of System.Tuple(Of Integer, Integer), Object)

    Public Function Cells(Row As Integer, Column As Integer) As Object
        Return New ExcelRange With {.List = Me, .Kluch = System.Tuple.Create(Row, Column)}
    End Function
End Class

Public Class ExcelRange
    Friend List As ExcelWorksheet
    Friend Kluch As System.Tuple(Of Integer, Integer)

    Public Property Value As Object
        Get
            Dim v As Object = Nothing
            List.Yacheiki.TryGetValue(Kluch, v)
            Return v
        End Get
        Set(v As Object)
            List.Yacheiki(Kluch) = v
        End Set
    End Property
End Class
