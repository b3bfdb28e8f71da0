' Stands in for Excel: ranges of cells, their values, copying and formats.
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>
    ''' A block of cells on one sheet, rows R1 to R2 and columns C1 to C2 (1-based). Value is a
    ''' scalar for one cell and a 1-based two-dimensional array for several. Item(row, column),
    ''' Offset and Range(address) count from the block's top-left cell and may reach outside it.
    ''' </summary>
    Public Class Range
        Implements IEnumerable
        Friend ReadOnly Sheet As Worksheet
        Friend ReadOnly R1, C1, R2, C2 As Integer
        ' 0 a block of cells, 1 its rows, 2 its columns: what Count, Item and For Each step over.
        Private ReadOnly Kind As Integer

        Friend Sub New(ByVal sheet As Worksheet, ByVal r1 As Integer, ByVal c1 As Integer, ByVal r2 As Integer, ByVal c2 As Integer, Optional ByVal kind As Integer = 0)
            If r1 < 1 OrElse c1 < 1 OrElse r2 > Worksheet.MaxRows OrElse c2 > Worksheet.MaxCols OrElse r2 < r1 OrElse c2 < c1 Then
                Throw New COMException("Application-defined or object-defined error")
            End If
            Me.Sheet = sheet : Me.R1 = r1 : Me.C1 = c1 : Me.R2 = r2 : Me.C2 = c2 : Me.Kind = kind
        End Sub

        Private ReadOnly Property NRows As Integer
            Get
                Return R2 - R1 + 1
            End Get
        End Property

        Private ReadOnly Property NCols As Integer
            Get
                Return C2 - C1 + 1
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal RowIndex As Object, Optional ByVal ColumnIndex As Object = Nothing) As Range
            Get
                Dim n As Integer = CInt(RowIndex) - 1
                If ColumnIndex IsNot Nothing Then
                    Return New Range(Sheet, R1 + n, C1 + CInt(ColumnIndex) - 1, R1 + n, C1 + CInt(ColumnIndex) - 1)
                End If
                Select Case Kind
                    Case 1 : Return New Range(Sheet, R1 + n, C1, R1 + n, C2)
                    Case 2 : Return New Range(Sheet, R1, C1 + n, R2, C1 + n)
                    Case Else : Return New Range(Sheet, R1 + n \ NCols, C1 + n Mod NCols, R1 + n \ NCols, C1 + n Mod NCols)
                End Select
            End Get
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Sheet, R1, C1, R2, C2)
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(Sheet, R1, C1, R2, C2, 1)
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return New Range(Sheet, R1, C1, R2, C2, 2)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Select Case Kind
                    Case 1 : Return NRows
                    Case 2 : Return NCols
                    Case Else : Return NRows * NCols
                End Select
            End Get
        End Property

        Public ReadOnly Property Offset(Optional ByVal RowOffset As Integer = 0, Optional ByVal ColumnOffset As Integer = 0) As Range
            Get
                Return New Range(Sheet, R1 + RowOffset, C1 + ColumnOffset, R2 + RowOffset, C2 + ColumnOffset)
            End Get
        End Property

        Public ReadOnly Property Resize(Optional ByVal RowSize As Object = Nothing, Optional ByVal ColumnSize As Object = Nothing) As Range
            Get
                Return New Range(Sheet, R1, C1, R1 + If(RowSize Is Nothing, NRows, CInt(RowSize)) - 1, C1 + If(ColumnSize Is Nothing, NCols, CInt(ColumnSize)) - 1)
            End Get
        End Property

        ''' <summary>A cell or block by A1 address relative to this range, by a name defined on the
        ''' sheet, or spanning two cells or ranges.</summary>
        Public ReadOnly Property Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As Range
            Get
                Dim a As Range = Corner(Cell1)
                If Cell2 Is Nothing Then Return a
                Dim b As Range = Corner(Cell2)
                Return New Range(Sheet, Math.Min(a.R1, b.R1), Math.Min(a.C1, b.C1), Math.Max(a.R2, b.R2), Math.Max(a.C2, b.C2))
            End Get
        End Property

        Private Function Corner(ByVal x As Object) As Range
            If TypeOf x Is Range Then Return DirectCast(x, Range)
            Dim s As String = CStr(x).Replace("$", "").Trim()
            Dim named As Range = Nothing
            If Sheet.Names.TryGetValue(s, named) Then Return named
            Dim p() As String = s.Split(":"c)
            Dim a() As Integer = WorkbookFile.ParseCell(p(0))
            Dim b() As Integer = If(p.Length = 2, WorkbookFile.ParseCell(p(1)), a)
            If a Is Nothing OrElse b Is Nothing OrElse p.Length > 2 Then Throw New COMException("Method 'Range' of object failed: " & s)
            Return New Range(Sheet, R1 - 1 + Math.Min(a(0), b(0)), C1 - 1 + Math.Min(a(1), b(1)), R1 - 1 + Math.Max(a(0), b(0)), C1 - 1 + Math.Max(a(1), b(1)))
        End Function

        Public Property Value As Object
            Get
                Dim c As Cell = Nothing
                If NRows = 1 AndAlso NCols = 1 Then
                    If Sheet.Data.TryGetValue(Worksheet.Key(R1, C1), c) Then Return c.Value
                    Return Nothing
                End If
                Dim a As Array = Array.CreateInstance(GetType(Object), New Integer() {NRows, NCols}, New Integer() {1, 1})
                For Each k As Long In Sheet.KeysIn(R1, C1, R2, C2)
                    a.SetValue(Sheet.Data(k).Value, CInt(k \ 32768) - R1 + 1, CInt(k Mod 32768) - C1 + 1)
                Next
                Return a
            End Get
            Set(ByVal value As Object)
                If TypeOf value Is Array Then
                    ' Elements go to cells in order from the array's first element; elements
                    ' beyond the range are ignored and cells beyond the array are emptied.
                    Dim a As Array = DirectCast(value, Array)
                    If a.Rank > 2 Then Throw New COMException("Type mismatch")
                    ' Cells beyond the array's rows or columns are emptied in this stub, unlike
                    ' Excel, which fills them with #N/A.
                    Dim n0 As Integer = If(a.Rank = 2, a.GetLength(0), 1), n1 As Integer = a.GetLength(a.Rank - 1)
                    For i As Integer = 0 To NRows - 1
                        For j As Integer = 0 To NCols - 1
                            Dim v As Object = Nothing
                            If a.Rank = 1 AndAlso j < n1 Then
                                v = a.GetValue(a.GetLowerBound(0) + j)
                            ElseIf i < n0 AndAlso j < n1 Then
                                v = a.GetValue(a.GetLowerBound(0) + i, a.GetLowerBound(1) + j)
                            End If
                            Put(Sheet, R1 + i, C1 + j, v)
                        Next
                    Next
                ElseIf Store(value) Is Nothing Then
                    ClearContents()
                Else
                    For r As Integer = R1 To R2
                        For c As Integer = C1 To C2
                            Put(Sheet, r, c, value)
                        Next
                    Next
                End If
            End Set
        End Property

        ''' <summary>What a cell keeps of a value: numbers as Double; strings, dates and booleans as
        ''' they are; Nothing for Nothing and "".</summary>
        Friend Shared Function Store(ByVal v As Object) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
            If TypeOf v Is Range Then Return Store(DirectCast(v, Range).Value)
            Select Case Type.GetTypeCode(v.GetType())
                Case TypeCode.String : If CStr(v) = "" Then Return Nothing Else Return v
                Case TypeCode.Double, TypeCode.Boolean, TypeCode.DateTime : Return v
                Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                     TypeCode.Int64, TypeCode.UInt64, TypeCode.Single, TypeCode.Decimal
                    Return Convert.ToDouble(v)
                Case Else : Return v.ToString()
            End Select
        End Function

        Friend Shared Sub Put(ByVal sh As Worksheet, ByVal r As Integer, ByVal c As Integer, ByVal v As Object)
            Dim k As Long = Worksheet.Key(r, c), cl As Cell = Nothing
            v = Store(v)
            If sh.Data.TryGetValue(k, cl) Then
                cl.Value = v
                If v Is Nothing AndAlso cl.Bare() Then sh.Data.Remove(k)
            ElseIf v IsNot Nothing Then
                sh.Data(k) = New Cell With {.Value = v}
            End If
        End Sub

        ''' <summary>Empties the values and keeps the alignment and number format.</summary>
        Public Sub ClearContents()
            For Each k As Long In Sheet.KeysIn(R1, C1, R2, C2)
                Dim cl As Cell = Sheet.Data(k)
                cl.Value = Nothing
                If cl.Bare() Then Sheet.Data.Remove(k)
            Next
        End Sub

        ''' <summary>Empties values, alignment and number format.</summary>
        Public Sub Clear()
            For Each k As Long In Sheet.KeysIn(R1, C1, R2, C2)
                Sheet.Data.Remove(k)
            Next
        End Sub

        ''' <summary>Copies values, alignment and number format to the block of the same size at
        ''' Destination's top-left cell; without a destination, keeps the range for PasteSpecial.</summary>
        Public Sub Copy(Optional ByVal Destination As Object = Nothing)
            If Destination Is Nothing Then
                Sheet.Book.App.Clipboard = Me
            Else
                CopyTo(DirectCast(Destination, Range), False)
            End If
        End Sub

        ''' <summary>Pastes the values of the range last copied without a destination.</summary>
        Public Sub PasteSpecial(Optional ByVal Paste As XlPasteType = XlPasteType.xlPasteValues)
            Dim src As Range = Sheet.Book.App.Clipboard
            If src Is Nothing Then Throw New COMException("PasteSpecial method of Range class failed")
            ' The Paste argument is ignored here: every call pastes values only, unlike Excel,
            ' where the paste type chooses formats, formulas or everything.
            src.CopyTo(Me, True)
        End Sub

        Private Sub CopyTo(ByVal d As Range, ByVal valuesOnly As Boolean)
            Dim src As New List(Of KeyValuePair(Of Long, Cell))
            For Each k As Long In Sheet.KeysIn(R1, C1, R2, C2)
                src.Add(New KeyValuePair(Of Long, Cell)(Worksheet.Key(CInt(k \ 32768) - R1, CInt(k Mod 32768) - C1), Sheet.Data(k).Clone()))
            Next
            Dim target As New Range(d.Sheet, d.R1, d.C1, Math.Min(d.R1 + NRows - 1, Worksheet.MaxRows), Math.Min(d.C1 + NCols - 1, Worksheet.MaxCols))
            If valuesOnly Then target.ClearContents() Else target.Clear()
            For Each kv As KeyValuePair(Of Long, Cell) In src
                Dim r As Integer = d.R1 + CInt(kv.Key \ 32768), c As Integer = d.C1 + CInt(kv.Key Mod 32768)
                If r > Worksheet.MaxRows OrElse c > Worksheet.MaxCols Then Continue For
                If valuesOnly Then
                    Put(d.Sheet, r, c, kv.Value.Value)
                Else
                    d.Sheet.Data(Worksheet.Key(r, c)) = kv.Value
                End If
            Next
        End Sub

        ''' <summary>The first column's width; setting it sets every column of the range.</summary>
        Public Property ColumnWidth As Object
            Get
                ' Only the first column's width is returned, unlike Excel, which gives Null when
                ' the range's columns differ in width.
                Return Sheet.Width(C1)
            End Get
            Set(ByVal value As Object)
                For c As Integer = C1 To C2
                    Sheet.Widths(c) = CDbl(value)
                Next
            End Set
        End Property

        Public Property HorizontalAlignment As Object
            Get
                Dim cl As Cell = Nothing
                ' An unformatted cell gives Nothing here, unlike Excel, which gives xlGeneral;
                ' mixed alignments give the first cell's, where Excel gives Null.
                If Sheet.Data.TryGetValue(Worksheet.Key(R1, C1), cl) Then Return cl.Align
                Return Nothing
            End Get
            Set(ByVal value As Object)
                For r As Integer = R1 To R2
                    For c As Integer = C1 To C2
                        Dim cl As Cell = Nothing
                        If Not Sheet.Data.TryGetValue(Worksheet.Key(r, c), cl) Then
                            cl = New Cell
                            Sheet.Data(Worksheet.Key(r, c)) = cl
                        End If
                        cl.Align = value
                    Next
                Next
            End Set
        End Property

        Public ReadOnly Property Font As Font
            Get
                Return New Font(Sheet)
            End Get
        End Property

        ''' <summary>Setting a name defines it on the sheet for this block.</summary>
        Public Property Name As Object
            Get
                ' The name comes back as a string, or Nothing when none matches, unlike Excel,
                ' which returns a Name object and raises an error for an unnamed range.
                For Each kv As KeyValuePair(Of String, Range) In Sheet.Names
                    If kv.Value.R1 = R1 AndAlso kv.Value.C1 = C1 AndAlso kv.Value.R2 = R2 AndAlso kv.Value.C2 = C2 Then Return kv.Key
                Next
                Return Nothing
            End Get
            Set(ByVal value As Object)
                ' The name is defined for this sheet only, unlike Excel, where setting Range.Name
                ' adds a workbook-level name.
                Sheet.Names(CStr(value)) = New Range(Sheet, R1, C1, R2, C2)
            End Set
        End Property

        ''' <summary>There is no screen selection to move.</summary>
        Public Sub [Select]()
        End Sub

        ''' <summary>Steps over the cells row by row (over rows or columns for Rows and Columns).</summary>
        Public Iterator Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            For i As Integer = 1 To Count
                Yield Item(i)
            Next
        End Function
    End Class

    ''' <summary>The font size is kept for the whole sheet.</summary>
    Public Class Font
        Private ReadOnly Sheet As Worksheet

        Friend Sub New(ByVal sheet As Worksheet)
            Me.Sheet = sheet
        End Sub

        Public Property Size As Object
            Get
                Return Sheet.FontSize
            End Get
            Set(ByVal value As Object)
                ' Setting the size through any range changes it for the whole sheet, unlike Excel,
                ' where it changes only that range's cells.
                Sheet.FontSize = value
            End Set
        End Property
    End Class

End Namespace
