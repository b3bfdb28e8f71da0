' Stands in for Excel: the enumerations and constants the program passes to it, with Excel's values.
Namespace Microsoft.Office.Interop.Excel

    Public Enum XlWindowState
        xlMaximized = -4137
        xlMinimized = -4140
        xlNormal = -4143
    End Enum

    Public Enum XlFileFormat
        xlTextPrinter = 36
        xlOpenXMLWorkbookMacroEnabled = 52
    End Enum

    Public Enum XlCalculation
        xlCalculationManual = -4135
    End Enum

    Public Enum XlTextParsingType
        xlDelimited = 1
    End Enum

    Public Enum XlTextQualifier
        xlTextQualifierDoubleQuote = 1
    End Enum

    Public Enum XlPasteType
        xlPasteValues = -4163
    End Enum

    Public Enum Constants
        xlRight = -4152
    End Enum

End Namespace
