' Shared, fixed values for Excel automation: the Excel ProgID, object-model values for calculation
' mode, sheet visibility, window state and file formats, and the captions and guidance shown when
' choosing a new or a running Excel. All are Friend, so the rest of the assembly uses them without
' setup.
Option Strict On
Option Explicit On

Imports System.Runtime.InteropServices.Marshal

Module modAboutExcel2

    Friend Const g_cnsExcelApplication As String = "Excel.Application"

    Friend Const xlCalculationAutomatic As Short = &HEFF7S
    Friend Const xlCalculationManual As Short = &HEFD9S  ': Excel-Option-Formulas-Manual

    ''' <summary>
    ''' Visible is -1, not 1, while very hidden is 2.
    ''' </summary>
    Friend Const xlSheetVisible As Short = -1
    Friend Const xlSheetHidden As Short = 0
    Friend Const xlSheetVeryHidden As Short = 2

    Friend Const xlMaximized As Short = &HEFD7S : Friend Const xlMinimized As Short = &HEFD4S : Friend Const xlNormal As Short = &HEFD1S

    Friend Const xlExcel8 As Short = 56
    ': Convert Filetype
    Friend Const xlTemplate8 As Short = 17

    '2007
    Friend Const xlOpenXMLWorkbook As Short = 51
    Friend Const xlOpenXMLWorkbookMacroEnabled As Short = 52
    Friend Const xlOpenXMLTemplate As Short = 54
    Friend Const xlOpenXMLTemplateMacroEnabled As Short = 53
    ': Convert Filetype
    Friend Const xlAddIn8 As Short = 18
    Friend Const xlOpenXMLAddIn As Short = 55

    ''' <summary>
    ''' The captions in order are: start a new Excel and output, output to the open Excel, and
    ''' cancel.
    ''' </summary>
    Friend ReadOnly g_tblExcelButtonText() As String = {"新規にExcelを起動して出力", "開いているExcelに出力", "キャンセル"}
    ''' <summary>
    ''' Tells the user that choosing the open Excel still starts a new one when none is running, and
    ''' not to touch Excel while output runs.
    ''' </summary>
    Friend ReadOnly g_cnsExcelMessageGuide As String = "新規にExcelを起動して出力するか、開いている(実行中)Excelに出力するかの指定です。" & vbCrLf &
                                                "｢開いているExcelに出力｣を選択してもExcelが起動していない場合は新規に起動して出力されます。" & vbCrLf &
                                                "※特に指定がない場合は｢新規にExcelを起動して出力｣を選択して下さい。" & vbCrLf &
                                                "※出力処理中はExcelを操作しないで下さい。"
    Friend Const g_cnsCellStringLengthMax As Integer = 911

End Module
