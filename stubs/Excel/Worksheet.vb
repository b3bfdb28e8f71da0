' Stands in for Excel: worksheets, whose cells, column widths and defined names are held in memory.
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Excel

    ''' <summary>One cell's content: a value (Double, String, Date or Boolean), its alignment and
    ''' its number format (a .NET custom format such as "0.0%").</summary>
    Friend Class Cell
        Friend Value As Object
        Friend Align As Object
        Friend Format As String

        Friend Function Clone() As Cell
            Return New Cell With {.Value = Value, .Align = Align, .Format = Format}
        End Function

        ''' <summary>True when the cell keeps nothing once its value is gone.</summary>
        Friend Function Bare() As Boolean
            Return Align Is Nothing AndAlso Format Is Nothing
        End Function
    End Class

    Public Class Worksheet
        Friend Const MaxRows As Integer = 1048576
        Friend Const MaxCols As Integer = 16384
        Friend Const DefaultWidth As Double = 8.43
        Friend ReadOnly Book As Workbook
        ' Cells that hold something, keyed by Key(row, column).
        Friend ReadOnly Data As New Dictionary(Of Long, Cell)
        Friend ReadOnly Widths As New Dictionary(Of Integer, Double)
        Friend ReadOnly Names As New Dictionary(Of String, Range)(StringComparer.OrdinalIgnoreCase)
        Friend FontSize As Object = 11.0
        Private mName As String

        Friend Sub New(ByVal book As Workbook, ByVal sheetName As String)
            Me.Book = book
            mName = sheetName
        End Sub

        Friend Shared Function Key(ByVal r As Integer, ByVal c As Integer) As Long
            Return CLng(r) * 32768 + c
        End Function

        Friend Function Width(ByVal c As Integer) As Double
            Dim w As Double
            If Widths.TryGetValue(c, w) Then Return w
            Return DefaultWidth
        End Function

        ''' <summary>Keys of the held cells inside a block, by whichever way is shorter.</summary>
        Friend Function KeysIn(ByVal r1 As Integer, ByVal c1 As Integer, ByVal r2 As Integer, ByVal c2 As Integer) As List(Of Long)
            Dim l As New List(Of Long)
            If CDbl(r2 - r1 + 1) * (c2 - c1 + 1) <= Data.Count Then
                For r As Integer = r1 To r2
                    For c As Integer = c1 To c2
                        If Data.ContainsKey(Key(r, c)) Then l.Add(Key(r, c))
                    Next
                Next
            Else
                For Each k As Long In Data.Keys
                    Dim r As Integer = CInt(k \ 32768), c As Integer = CInt(k Mod 32768)
                    If r >= r1 AndAlso r <= r2 AndAlso c >= c1 AndAlso c <= c2 Then l.Add(k)
                Next
            End If
            Return l
        End Function

        Public Property Name As String
            Get
                Return mName
            End Get
            Set(ByVal value As String)
                mName = value
            End Set
        End Property

        ''' <summary>A cell or block by A1 address ("A1", "a1:z5"), by a name defined on this sheet,
        ''' or spanning two cells or ranges.</summary>
        Public ReadOnly Property Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As Range
            Get
                Book.CheckOpen()
                Return Cells.Range(Cell1, Cell2)
            End Get
        End Property

        ''' <summary>All cells of the sheet; Cells(row, column) is one cell.</summary>
        Public ReadOnly Property Cells As Range
            Get
                Book.CheckOpen()
                Return New Range(Me, 1, 1, MaxRows, MaxCols)
            End Get
        End Property

        ''' <summary>The block from the first to the last row and column holding a value (A1 when
        ''' the sheet is empty).</summary>
        Public ReadOnly Property UsedRange As Range
            Get
                Book.CheckOpen()
                Dim r1 As Integer = MaxRows, c1 As Integer = MaxCols, r2 As Integer = 0, c2 As Integer = 0
                For Each kv As KeyValuePair(Of Long, Cell) In Data
                    If kv.Value.Value Is Nothing Then Continue For
                    Dim r As Integer = CInt(kv.Key \ 32768), c As Integer = CInt(kv.Key Mod 32768)
                    r1 = Math.Min(r1, r) : r2 = Math.Max(r2, r) : c1 = Math.Min(c1, c) : c2 = Math.Max(c2, c)
                Next
                If r2 = 0 Then Return New Range(Me, 1, 1, 1, 1)
                Return New Range(Me, r1, c1, r2, c2)
            End Get
        End Property

        ''' <summary>Makes this the active sheet of its workbook, and the workbook the active one.</summary>
        Public Sub Activate()
            Book.CheckOpen()
            Book.SetActive(Me)
            Book.Activate()
        End Sub

        ''' <summary>Empties every cell of the sheet.</summary>
        Public Sub ClearContents()
            Cells.ClearContents()
        End Sub

        ''' <summary>Removes the sheet; a workbook's last sheet cannot be removed.</summary>
        Public Sub Delete()
            Book.CheckOpen()
            If Book.Items.Count = 1 Then Throw New COMException("A workbook must contain at least one visible worksheet.")
            Book.Items.Remove(Me)
            If Book.ActiveSheet Is Me Then Book.SetActive(Book.Items(0))
        End Sub
    End Class

End Namespace
