' Stand-in for Excel: the Excel enumerations the workbook code names, with the members it names
' and Excel's values for them.

Namespace Microsoft.Office.Interop.Excel

    Public Enum XlBorderWeight
        xlThin = 2
    End Enum

    Public Enum XlBordersIndex
        xlDiagonalDown = 5
        xlDiagonalUp = 6
        xlEdgeLeft = 7
        xlEdgeTop = 8
        xlEdgeBottom = 9
        xlEdgeRight = 10
        xlInsideVertical = 11
        xlInsideHorizontal = 12
    End Enum

    Public Enum XlCalculation
        xlCalculationAutomatic = -4105
        xlCalculationManual = -4135
    End Enum

    Public Enum XlColorIndex
        xlColorIndexAutomatic = -4105
    End Enum

    Public Enum XlDeleteShiftDirection
        xlShiftUp = -4162
    End Enum

    ''' <summary>
    ''' Only xlDown is declared, whereas Excel's XlDirection also has xlUp, xlToLeft and xlToRight;
    ''' Range.End in this stub still accepts their numeric values.
    ''' </summary>
    Public Enum XlDirection
        xlDown = -4121
    End Enum

    Public Enum XlFixedFormatQuality
        xlQualityStandard = 0
    End Enum

    Public Enum XlFixedFormatType
        xlTypePDF = 0
    End Enum

    Public Enum XlInsertFormatOrigin
        xlFormatFromRightOrBelow = 1
    End Enum

    Public Enum XlInsertShiftDirection
        xlShiftDown = -4121
    End Enum

    Public Enum XlLineStyle
        xlContinuous = 1
        xlDot = -4118
        xlLineStyleNone = -4142
    End Enum

    Public Enum XlPageOrientation
        xlLandscape = 2
    End Enum

    Public Enum XlPaperSize
        xlPaperA4 = 9
    End Enum

    Public Enum XlSheetVisibility
        xlSheetVisible = -1
        xlSheetHidden = 0
        xlSheetVeryHidden = 2
    End Enum

    Public Enum XlSortDataOption
        xlSortNormal = 0
    End Enum

    Public Enum XlSortMethod
        xlPinYin = 1
    End Enum

    Public Enum XlSortOn
        xlSortOnValues = 0
    End Enum

    Public Enum XlSortOrder
        xlDescending = 2
    End Enum

    Public Enum XlSortOrientation
        xlSortColumns = 1
    End Enum

    Public Enum XlYesNoGuess
        xlYes = 1
    End Enum

End Namespace
