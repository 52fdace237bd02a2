Public Class modAboutExcel2Tests

    ''' <summary>
    ''' The S-suffix hex literals wrap to the negative codes that Excel's object model takes.
    ''' </summary>
    <Fact>
    Public Sub HexConstantsAreExcelsNegativeCodes()
        Assert.Equal("Excel.Application", g_cnsExcelApplication)
        Assert.Equal(New Short() {-4105, -4135, -4137, -4140, -4143},
                     New Short() {xlCalculationAutomatic, xlCalculationManual, xlMaximized, xlMinimized, xlNormal})
    End Sub

    ''' <summary>
    ''' The captions of the "new or running Excel" choice, in order, and the guide that names the first two.
    ''' </summary>
    <Fact>
    Public Sub GuideNamesTheFirstTwoCaptions()
        Assert.Equal(New String() {"新規にExcelを起動して出力", "開いているExcelに出力", "キャンセル"}, g_tblExcelButtonText)
        Assert.Contains("｢" & g_tblExcelButtonText(0) & "｣", g_cnsExcelMessageGuide)
        Assert.Contains("｢" & g_tblExcelButtonText(1) & "｣", g_cnsExcelMessageGuide)
    End Sub

End Class
