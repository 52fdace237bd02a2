''' <summary>
''' Prints the Excel choice guide, then each button caption numbered from one, then several Excel
''' constants.
''' </summary>
Module Program

    Sub Main()
        Console.WriteLine(g_cnsExcelMessageGuide)
        For i As Integer = 0 To g_tblExcelButtonText.Length - 1
            Console.WriteLine((i + 1) & ": " & g_tblExcelButtonText(i))
        Next
        ' The Short constants print as negative numbers, for example -4135 for manual calculation.
        Console.WriteLine(g_cnsExcelApplication & " " & xlCalculationManual & " " & xlMaximized & " " & xlOpenXMLWorkbook)
    End Sub

End Module
