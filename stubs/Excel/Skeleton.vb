Namespace Microsoft.Office.Interop.Excel
    Public Class Application
    End Class
    Public Class [Global]
    End Class
    Public Class Workbooks
    End Class
    Public Class Workbook
    End Class
    Public Interface _Workbook
    End Interface
    Public Class Sheets
    End Class
    Public Class Worksheet
    End Class
    Public Class Range
    End Class
    Public Class Window
    End Class
    Public Class Chart
    End Class
    Public Enum XlWindowState
        xlMinimized
    End Enum
    Public Enum XlFileFormat
        xlTextPrinter
    End Enum
    Public Enum XlCalculation
        xlCalculationManual
    End Enum
    Public Enum XlTextParsingType
        xlDelimited
    End Enum
    Public Enum XlTextQualifier
        xlTextQualifierDoubleQuote
    End Enum
    Public Enum XlPasteType
        xlPasteValues
    End Enum
    Public Enum Constants
        xlNone
    End Enum
End Namespace
