' Writes a sheet number, total sheet count or page number into an object obtained from a COM
' automation server. Each sub formats both coordinates as text, creates a new server instance,
' runs the text through its Lisp call and assigns the value to variables of the result; On Error
' Resume Next lets any failed step pass silently.
Option Compare Text
Option Strict Off
Option Explicit On

Module FOknoNumerationSPDSCSOFT
    Sub IzmenitNomerListaSPDSCSOFT(ByVal NomerListaSPDS As String, ByVal MinPointX As Double, ByVal MinPointY As Double)
        ' Изменение СОДЕРЖИМОГО номера ЛИСТА на листах спецификации или ведомости документов по основному комлекту
        On Error Resume Next

        Dim XStr, YStr As String
        ' Double interpolation follows the current culture, so a comma decimal separator becomes a
        ' dot: 12,5 gives "(pt 1 12.5)".
        XStr = Replace$($"{"(pt 1 "}{MinPointX}" + $"{")"}", ",", ".")
        YStr = Replace$($"{"(pt 1 "}{MinPointY}" + $"{")"}", ",", ".")

        Dim KOMPAS As Object
        Dim ObektSPDS As Object

        KOMPAS = CreateObject("KOMPAS.Application.5")
        ' The X and Y forms are joined by a line break; the returned object receives the
        ' assignments below.
        ObektSPDS = KOMPAS.ksRunLisp("(progn ", XStr + vbCrLf + YStr)
        ' The same number is stored under two variable names.
        ObektSPDS.ksSetVariable(1).ksSaveVariable("Лист ") = NomerListaSPDS
        ObektSPDS.ksSetVariable(1).ksSaveVariable("СРВ-Л ") = NomerListaSPDS

    End Sub

    Sub IzmenitVsegoListovSPDSCSOFT(ByVal NomerVsegoListov As String, ByVal MinPointX As Double, ByVal MinPointY As Double)
        On Error Resume Next

        Dim XStr, YStr As String
        XStr = Replace$($"{"(pt 1 "}{MinPointX}" + $"{")"}", ",", ".")
        YStr = Replace$($"{"(pt 1 "}{MinPointY}" + $"{")"}", ",", ".")

        Dim KOMPAS As Object
        Dim ObektSPDS As Object

        KOMPAS = CreateObject("KOMPAS.Application.5")
        ObektSPDS = KOMPAS.ksRunLisp("(progn ", XStr + vbCrLf + YStr)
        ObektSPDS.ksSetVariable(1).ksSaveVariable("") = NomerVsegoListov

    End Sub
    Sub IzmenitNomerStraniciSPDSCSOFT(ByVal NomerStraniciSPDS As String, ByVal MinPointX As Double, ByVal MinPointY As Double)
        On Error Resume Next

        Dim XStr, YStr As String
        XStr = Replace$($"{"(pt 1 "}{MinPointX}" + $"{")"}", ",", ".")
        YStr = Replace$($"{"(pt 1 "}{MinPointY}" + $"{")"}", ",", ".")

        Dim KOMPAS As Object
        Dim ObektSPDS As Object

        KOMPAS = CreateObject("KOMPAS.Application.5")
        ObektSPDS = KOMPAS.ksRunLisp("(progn ", XStr + vbCrLf + YStr)
        ' Both names get the page number, as for the sheet number.
        ObektSPDS.ksSetVariable(1).ksSaveVariable("Лист ") = NomerStraniciSPDS
        ObektSPDS.ksSetVariable(1).ksSaveVariable("СРВ-Л ") = NomerStraniciSPDS

    End Sub

End Module
