' Stands in for Excel: the application, its workbooks, their windows and the Global object.
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>
    ''' The running application. CreateObject("Excel.Application") makes one; the last one made
    ''' and not quit is the one Global reaches. Its settings are only kept, nothing is shown.
    ''' </summary>
    <ComVisible(True), ProgId("Excel.Application")>
    Public Class Application
        Friend Shared Running As Application
        Friend BookCount As Integer
        ' The range last copied without a destination, read again by PasteSpecial.
        Friend Clipboard As Range
        Private ReadOnly mWorkbooks As Workbooks

        Public Property Visible As Boolean
        Public Property WindowState As XlWindowState = XlWindowState.xlNormal
        Public Property DisplayAlerts As Boolean = True
        Public Property ScreenUpdating As Boolean = True
        Public Property EnableEvents As Boolean = True
        Public Property DisplayFormulaBar As Boolean = True
        Public Property DisplayStatusBar As Boolean = True
        Public Property ShowWindowsInTaskbar As Boolean = True
        Public Property Calculation As XlCalculation

        Public Sub New()
            mWorkbooks = New Workbooks(Me)
            Running = Me
        End Sub

        ''' <summary>The running application; throws, as a vanished server would, when there is none.</summary>
        Friend Shared ReadOnly Property Current As Application
            Get
                If Running Is Nothing Then Throw New COMException("Excel is not running.")
                Return Running
            End Get
        End Property

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return mWorkbooks
            End Get
        End Property

        Public ReadOnly Property ActiveWorkbook As Workbook
            Get
                Return mWorkbooks.Active
            End Get
        End Property

        Public ReadOnly Property ActiveSheet As Worksheet
            Get
                If ActiveWorkbook Is Nothing Then Return Nothing
                Return ActiveWorkbook.ActiveSheet
            End Get
        End Property

        Public ReadOnly Property Sheets As Sheets
            Get
                Return ActiveWorkbook.Sheets
            End Get
        End Property

        Public ReadOnly Property ActiveWindow As Window
            Get
                If ActiveWorkbook Is Nothing Then Return Nothing
                Return ActiveWorkbook.Window
            End Get
        End Property

        Public ReadOnly Property Windows As Window()
            Get
                Return mWorkbooks.Items.ConvertAll(Function(b) b.Window).ToArray()
            End Get
        End Property

        ''' <summary>Toolbars are not kept; nothing reaches this at run time.</summary>
        Public ReadOnly Property CommandBars As Object
            Get
                Return Nothing
            End Get
        End Property

        ''' <summary>False (0) when nothing is copied; setting False, 0 or Nothing forgets the copy.</summary>
        Public Property CutCopyMode As Object
            Get
                Return If(Clipboard Is Nothing, CObj(False), CObj(1))
            End Get
            Set(ByVal value As Object)
                If value Is Nothing OrElse Not CBool(value) Then Clipboard = Nothing
            End Set
        End Property

        ''' <summary>Cells hold values only, so there is nothing to recalculate.</summary>
        Public Sub Calculate()
        End Sub

        Public Sub Quit()
            For Each b As Workbook In mWorkbooks.Items.ToArray()
                b.Close()
            Next
            Clipboard = Nothing
            If Running Is Me Then Running = Nothing
        End Sub
    End Class

    ''' <summary>Reaches the running application's workbooks, as Excel's unqualified names do.</summary>
    Public Class [Global]
        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return Application.Current.Workbooks
            End Get
        End Property

        Public ReadOnly Property ActiveWorkbook As Workbook
            Get
                Return Application.Current.ActiveWorkbook
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The open workbooks, in opening order, found by 1-based number or by name without regard to
    ''' case. The last one activated is the active one.
    ''' </summary>
    Public Class Workbooks
        Implements IEnumerable
        Private ReadOnly App As Application
        Friend ReadOnly Items As New List(Of Workbook)
        ' Activation order; the active workbook is last.
        Private ReadOnly Order As New List(Of Workbook)

        Friend Sub New(ByVal app As Application)
            Me.App = app
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Index As Object) As Workbook
            Get
                If TypeOf Index Is String Then
                    Dim s As String = CStr(Index)
                    For Each b As Workbook In Items
                        If String.Equals(b.Name, s, StringComparison.OrdinalIgnoreCase) OrElse
                           String.Equals(IO.Path.GetFileNameWithoutExtension(b.Name), s, StringComparison.OrdinalIgnoreCase) Then Return b
                    Next
                ElseIf IsNumeric(Index) AndAlso CInt(Index) >= 1 AndAlso CInt(Index) <= Items.Count Then
                    Return Items(CInt(Index) - 1)
                End If
                Throw New COMException("Subscript out of range", &H8002000B)
            End Get
        End Property

        Friend ReadOnly Property Active As Workbook
            Get
                If Order.Count = 0 Then Return Nothing
                Return Order(Order.Count - 1)
            End Get
        End Property

        Friend Sub Activate(ByVal b As Workbook)
            Order.Remove(b)
            Order.Add(b)
        End Sub

        Friend Sub Remove(ByVal b As Workbook)
            Items.Remove(b)
            Order.Remove(b)
        End Sub

        Private Function NewBook(ByVal file As String) As Workbook
            Dim b As New Workbook(App, file)
            Items.Add(b)
            Activate(b)
            Return b
        End Function

        ''' <summary>A new workbook "BookN" with one sheet "Sheet1"; it becomes the active one.</summary>
        Public Function Add() As Workbook
            Dim b As Workbook = NewBook("")
            b.AddSheet("Sheet1")
            Return b
        End Function

        ''' <summary>
        ''' Opens a workbook file (the stand-in's text format, or comma-separated text for .csv
        ''' and any other plain text); a file already open is only activated.
        ''' </summary>
        Public Function Open(ByVal Filename As String, Optional ByVal UpdateLinks As Object = Nothing, Optional ByVal [ReadOnly] As Object = Nothing) As Workbook
            Dim full As String = WorkbookFile.FullName(Filename)
            For Each b As Workbook In Items
                If String.Equals(b.Path, full, StringComparison.OrdinalIgnoreCase) Then
                    b.Activate()
                    Return b
                End If
            Next
            Dim text As String = WorkbookFile.ReadText(full)
            Dim nb As Workbook = NewBook(full)
            Try
                If WorkbookFile.IsBook(text) Then
                    WorkbookFile.ReadBook(nb, text)
                Else
                    WorkbookFile.ReadDelimited(nb.AddSheet(IO.Path.GetFileNameWithoutExtension(nb.Name)), text, New Char() {","c}, True, 1)
                End If
            Catch
                Remove(nb)
                Throw
            End Try
            nb.IsReadOnly = [ReadOnly] IsNot Nothing AndAlso CBool([ReadOnly])
            Return nb
        End Function

        ''' <summary>
        ''' Opens delimited text as a one-sheet workbook: fields split on the chosen delimiters
        ''' (tab when none is chosen), double quotes around text when that qualifier is chosen,
        ''' reading from StartRow.
        ''' </summary>
        Public Function OpenText(ByVal Filename As String, Optional ByVal Origin As Object = Nothing, Optional ByVal StartRow As Object = Nothing,
                                 Optional ByVal DataType As Object = Nothing, Optional ByVal TextQualifier As Object = Nothing,
                                 Optional ByVal ConsecutiveDelimiter As Object = Nothing, Optional ByVal Tab As Object = Nothing,
                                 Optional ByVal Semicolon As Object = Nothing, Optional ByVal Comma As Object = Nothing) As Workbook
            Dim full As String = WorkbookFile.FullName(Filename)
            Dim text As String = WorkbookFile.ReadText(full)
            Dim d As New List(Of Char)
            If Tab IsNot Nothing AndAlso CBool(Tab) Then d.Add(ControlChars.Tab)
            If Semicolon IsNot Nothing AndAlso CBool(Semicolon) Then d.Add(";"c)
            If Comma IsNot Nothing AndAlso CBool(Comma) Then d.Add(","c)
            If d.Count = 0 Then d.Add(ControlChars.Tab)
            Dim quoted As Boolean = TextQualifier IsNot Nothing AndAlso CInt(TextQualifier) = XlTextQualifier.xlTextQualifierDoubleQuote
            Dim nb As Workbook = NewBook(full)
            WorkbookFile.ReadDelimited(nb.AddSheet(IO.Path.GetFileNameWithoutExtension(nb.Name)), text, d.ToArray(), quoted, If(StartRow Is Nothing, 1, CInt(StartRow)))
            Return nb
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Items.ToArray().GetEnumerator()
        End Function
    End Class

    ''' <summary>A workbook's window; its display settings are only kept.</summary>
    Public Class Window
        Private ReadOnly Book As Workbook
        Public Property DisplayGridlines As Boolean = True
        Public Property DisplayWorkbookTabs As Boolean = True
        Public Property DisplayHeadings As Boolean = True
        Public Property FreezePanes As Boolean

        Friend Sub New(ByVal book As Workbook)
            Me.Book = book
        End Sub

        Public Sub Activate()
            Book.Activate()
        End Sub
    End Class

End Namespace
