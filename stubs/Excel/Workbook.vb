' Stands in for Excel: workbooks and their sheets collections.
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Excel

    Public Interface _Workbook
        Sub SaveAs(Optional ByVal Filename As Object = Nothing, Optional ByVal FileFormat As Object = Nothing, Optional ByVal Password As Object = Nothing,
                   Optional ByVal WriteResPassword As Object = Nothing, Optional ByVal ReadOnlyRecommended As Object = Nothing, Optional ByVal CreateBackup As Object = Nothing)
    End Interface

    ''' <summary>
    ''' A workbook held in memory. Its file is read once when opened and written only by Save and
    ''' SaveAs; closing never saves. A closed workbook throws on use.
    ''' </summary>
    Public Class Workbook
        Implements _Workbook
        Friend ReadOnly App As Application
        Friend ReadOnly Items As New List(Of Worksheet)
        ' Full file name, or "" until first saved.
        Friend Path As String
        Friend IsReadOnly As Boolean
        Friend Closed As Boolean
        Friend SheetCount As Integer
        Private Printer As Boolean
        Private mName As String
        Private mActive As Worksheet
        Private mWindow As Window

        Public Property Saved As Boolean = True
        Public Property EnableAutoRecover As Boolean = True

        Friend Sub New(ByVal app As Application, ByVal file As String)
            Me.App = app
            Path = file
            If file = "" Then
                app.BookCount += 1
                mName = "Book" & app.BookCount
            Else
                mName = IO.Path.GetFileName(file)
            End If
            mWindow = New Window(Me)
        End Sub

        Friend Sub CheckOpen()
            If Closed Then Throw New COMException("The workbook has been closed.")
        End Sub

        Public ReadOnly Property Name As String
            Get
                CheckOpen()
                Return mName
            End Get
        End Property

        Public ReadOnly Property Sheets As Sheets
            Get
                CheckOpen()
                Return New Sheets(Me)
            End Get
        End Property

        Public ReadOnly Property Worksheets As Sheets
            Get
                Return Sheets
            End Get
        End Property

        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                CheckOpen()
                Return mActive
            End Get
        End Property

        Friend ReadOnly Property Window As Window
            Get
                Return mWindow
            End Get
        End Property

        Friend Sub SetActive(ByVal s As Worksheet)
            mActive = s
        End Sub

        ''' <summary>Appends a sheet; a new workbook's first sheet becomes its active one.</summary>
        Friend Function AddSheet(ByVal sheetName As String) As Worksheet
            Dim s As New Worksheet(Me, sheetName)
            Items.Add(s)
            SheetCount += 1
            If mActive Is Nothing Then mActive = s
            Return s
        End Function

        Public Sub Activate()
            CheckOpen()
            App.Workbooks.Activate(Me)
        End Sub

        ''' <summary>Closes without saving; the workbook activated before it becomes active.</summary>
        Public Sub Close()
            If Closed Then Return
            Closed = True
            App.Workbooks.Remove(Me)
        End Sub

        ''' <summary>Writes the workbook to its file in the format it was last saved or opened in.</summary>
        Public Sub Save()
            CheckOpen()
            If IsReadOnly Then Throw New COMException("The workbook is read-only: " & mName)
            If Path = "" Then Path = WorkbookFile.FullName(mName & ".xlsx")
            If Printer Then
                WorkbookFile.WritePrinter(mActive, Path)
            ElseIf Path.EndsWith(".csv", StringComparison.OrdinalIgnoreCase) Then
                WorkbookFile.WriteCsv(mActive, Path)
            Else
                WorkbookFile.WriteBook(Me, Path)
            End If
            Saved = True
        End Sub

        ''' <summary>
        ''' Writes to a new file and renames the workbook after it: xlTextPrinter writes the active
        ''' sheet as fixed-width text, a .csv name the active sheet as comma-separated text, and
        ''' anything else the whole workbook in the stand-in's text format.
        ''' </summary>
        Public Sub SaveAs(Optional ByVal Filename As Object = Nothing, Optional ByVal FileFormat As Object = Nothing, Optional ByVal Password As Object = Nothing,
                          Optional ByVal WriteResPassword As Object = Nothing, Optional ByVal ReadOnlyRecommended As Object = Nothing, Optional ByVal CreateBackup As Object = Nothing) Implements _Workbook.SaveAs
            CheckOpen()
            If Filename IsNot Nothing Then
                Path = WorkbookFile.FullName(CStr(Filename))
                mName = IO.Path.GetFileName(Path)
            End If
            Printer = FileFormat IsNot Nothing AndAlso CInt(FileFormat) = XlFileFormat.xlTextPrinter
            IsReadOnly = False
            Save()
        End Sub
    End Class

    ''' <summary>
    ''' A workbook's sheets, found by 1-based number or by name without regard to case; a missing
    ''' one throws.
    ''' </summary>
    Public Class Sheets
        Implements IEnumerable
        Private ReadOnly Book As Workbook

        Friend Sub New(ByVal book As Workbook)
            Me.Book = book
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Book.CheckOpen()
                Return Book.Items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Index As Object) As Worksheet
            Get
                Book.CheckOpen()
                If TypeOf Index Is String Then
                    For Each s As Worksheet In Book.Items
                        If String.Equals(s.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return s
                    Next
                ElseIf IsNumeric(Index) AndAlso CInt(Index) >= 1 AndAlso CInt(Index) <= Book.Items.Count Then
                    Return Book.Items(CInt(Index) - 1)
                End If
                Throw New COMException("Subscript out of range", &H8002000B)
            End Get
        End Property

        ''' <summary>Adds "SheetN" before the active sheet and activates it.</summary>
        Public Function Add() As Worksheet
            Book.CheckOpen()
            Dim s As Worksheet = Book.AddSheet("Sheet" & (Book.SheetCount + 1))
            Book.Items.Remove(s)
            Book.Items.Insert(Math.Max(0, Book.Items.IndexOf(Book.ActiveSheet)), s)
            s.Activate()
            Return s
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Book.CheckOpen()
            Return Book.Items.ToArray().GetEnumerator()
        End Function
    End Class

    ''' <summary>Declared by the program; the stand-in draws no charts.</summary>
    Public Class Chart
    End Class

End Namespace
