Option Strict Off
Option Explicit On

''' <summary>
''' Lists the records of the last traced run in a grid: the precipitation, the traced device's
''' inflows or its outflows, as SaveTraced_ASCII stored them in the charts workbook sheets
''' "precip", "inflows" and "outflows".
''' </summary>
Public Class frmDbView

    ' Charts workbook sheet for each entry of cmbSheet, in the same order.
    Private ReadOnly SheetNames() As String = {"precip", "inflows", "outflows"}

    Private Sub frmDbView_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Inflows are shown first. Setting the index raises SelectedIndexChanged, which fills the
        ' grid; when the index is already set (the form shown again), the grid is refilled here.
        If cmbSheet.SelectedIndex <> 1 Then
            cmbSheet.SelectedIndex = 1
        Else
            ShowSheet()
        End If
    End Sub

    Private Sub cmbSheet_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSheet.SelectedIndexChanged
        ShowSheet()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fills the grid from the chosen sheet: its first row gives the column names, each later row
    ''' with any value is one record.
    ''' </summary>
    Private Sub ShowSheet()
        Dim v As Object
        Dim tb As New DataTable
        Dim r As Integer, c As Integer
        Dim nm As String
        Dim vals() As Object
        Dim blank As Boolean

        If cmbSheet.SelectedIndex < 0 Then Exit Sub
        dgView.DataSource = Nothing
        lblRecords.Text = ""
        If TraceStep < 1 Or Not HasRun Then
            lblRecords.Text = "No traced output. Run a traced simulation first."
            Exit Sub
        End If
        v = TracedSheet(SheetNames(cmbSheet.SelectedIndex))
        If v Is Nothing Then
            lblRecords.Text = "Sheet not available: " & SheetNames(cmbSheet.SelectedIndex)
            Exit Sub
        End If

        Cursor = Cursors.WaitCursor
        For c = LBound(v, 2) To UBound(v, 2)
            nm = Trim(CStr(v(LBound(v, 1), c) & ""))
            ' Column names must be unique and not empty.
            If nm = "" Or tb.Columns.Contains(nm) Then nm = "Column" & (c - LBound(v, 2) + 1)
            tb.Columns.Add(nm, GetType(String))
        Next c
        ReDim vals(tb.Columns.Count - 1)
        For r = LBound(v, 1) + 1 To UBound(v, 1)
            blank = True
            For c = LBound(v, 2) To UBound(v, 2)
                vals(c - LBound(v, 2)) = CellText(v(r, c))
                If vals(c - LBound(v, 2)) <> "" Then blank = False
            Next c
            ' Rows left empty between records (a trace of several devices leaves them) are skipped.
            If Not blank Then tb.Rows.Add(vals)
        Next r
        dgView.DataSource = tb
        lblRecords.Text = tb.Rows.Count & " records"
        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' A cell as text: dates with the hour for hourly traces, numbers to six significant digits.
    ''' </summary>
    Private Function CellText(ByVal o As Object) As String
        If o Is Nothing Then Return ""
        If TypeOf o Is Date Then
            If TraceStep = 1 Then Return CDate(o).ToString("MM/dd/yyyy")
            Return CDate(o).ToString("MM/dd/yyyy HH:mm")
        End If
        If TypeOf o Is Double Or TypeOf o Is Single Then Return CDbl(o).ToString("G6")
        Return Trim(CStr(o))
    End Function

    ''' <summary>
    ''' Returns the used range of a charts workbook sheet as a 2-D array, header row first, or
    ''' Nothing if the sheet cannot be read.
    ''' </summary>
    Private Function TracedSheet(ByVal sN As String) As Object
        Dim wb As Object = Wkc
        Dim v As Object
        If wb Is Nothing Then Return Nothing
        Try
            v = wb.Sheets(sN).UsedRange.Value
        Catch
            Return Nothing
        End Try
        If Not IsArray(v) Then Return Nothing
        If v.Rank <> 2 Then Return Nothing
        Return v
    End Function

End Class
