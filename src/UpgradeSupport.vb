''' <summary>
''' Holds one shared Excel Global object through which SheetExists reaches the active workbook.
''' </summary>
Module UpgradeSupport
	
    Friend ExcelGlobal_definst As Microsoft.Office.Interop.Excel.Global = New Microsoft.Office.Interop.Excel.Global
	
End Module
