Option Strict Off
Option Explicit On
Imports System.Drawing
Imports System.Collections.Generic

''' <summary>
''' Plots the last traced run: the traced device's inflow and outflow rates (cfs) as lines and the
''' rain as bars above them, against time. The values come from the "inflows", "outflows" and
''' "precip" sheets of the charts workbook, which SaveTraced_ASCII fills after a traced run.
''' </summary>
Public Class frmPlot

    ' One plotted quantity: times as OLE dates and their values.
    Private Class Series
        Public Name As String
        Public Color As Color
        Public X As New List(Of Double)
        Public Y As New List(Of Double)
    End Class

    Private Inflow As Series, Outflow As Series, Precip As Series
    ' Shown instead of the plot when there is nothing to plot.
    Private Msg As String = ""
    Private DevLabel As String = ""

    Private Sub frmPlot_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadTraced()
    End Sub

    ''' <summary>
    ''' Reads the three traced sheets into the series. Inflow and outflow sheets hold a header row
    ''' (Device, Term, Date, CumHours or CumDays, Event or Month, Elevft, DevVolacft, FlowVolacft,
    ''' FlowRatecfs, then loads and concentrations); the precip sheet holds Date, CumHours or
    ''' CumDays, Event or Month, Rain, SnowMelt, Snow, SnowPack and Temp.
    ''' </summary>
    Private Sub LoadTraced()
        Inflow = New Series With {.Name = "Inflow", .Color = Color.Blue}
        Outflow = New Series With {.Name = "Outflow", .Color = Color.Red}
        Precip = New Series With {.Name = "Rain (in)", .Color = Color.SteelBlue}
        Msg = ""
        DevLabel = ""
        ' The traced sheets belong to the current case only after a traced run of it.
        If TraceStep < 1 Or Not HasRun Then
            Msg = "No traced output to plot. Run a traced simulation (daily or hourly) first."
            Exit Sub
        End If
        ReadSeries("inflows", "FlowRatecfs", 8, Inflow, True)
        ReadSeries("outflows", "FlowRatecfs", 8, Outflow, False)
        ReadSeries("precip", "Rain", 3, Precip, False)
        If Inflow.X.Count = 0 And Outflow.X.Count = 0 And Precip.X.Count = 0 Then
            Msg = "No traced records found in the charts workbook."
        End If
        picPlot.Invalidate()
    End Sub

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

    ''' <summary>
    ''' The column whose header is name, or the column dflt places after the first one.
    ''' </summary>
    Private Function FindColumn(ByVal v As Object, ByVal name As String, ByVal dflt As Integer) As Integer
        Dim c As Integer
        For c = LBound(v, 2) To UBound(v, 2)
            If UCase(Trim(CStr(v(LBound(v, 1), c) & ""))) = UCase(name) Then Return c
        Next c
        Return LBound(v, 2) + dflt
    End Function

    ''' <summary>
    ''' A cell's time as an OLE date, or NaN for an empty or unreadable cell. Numbers are taken as
    ''' date serials, as a workbook stores dates.
    ''' </summary>
    Private Function CellTime(ByVal o As Object) As Double
        If o Is Nothing Then Return Double.NaN
        If TypeOf o Is Date Then Return CDate(o).ToOADate()
        If Trim(CStr(o)) = "" Then Return Double.NaN
        If IsNumeric(o) Then Return CDbl(o)
        If IsDate(o) Then Return CDate(o).ToOADate()
        Return Double.NaN
    End Function

    ''' <summary>
    ''' Fills s from column yName of sheet sN against its Date column. Rows without a date (the
    ''' gaps a trace of several devices leaves) are skipped.
    ''' </summary>
    Private Sub ReadSeries(ByVal sN As String, ByVal yName As String, ByVal yDflt As Integer, ByVal s As Series, ByVal takeLabel As Boolean)
        Dim v As Object = TracedSheet(sN)
        Dim r As Integer, cX As Integer, cY As Integer
        Dim x As Double, y As Object
        If v Is Nothing Then Exit Sub
        If UBound(v, 2) < LBound(v, 2) + yDflt Then Exit Sub
        cX = FindColumn(v, "Date", IIf(sN = "precip", 0, 2))
        cY = FindColumn(v, yName, yDflt)
        For r = LBound(v, 1) + 1 To UBound(v, 1)
            x = CellTime(v(r, cX))
            If Double.IsNaN(x) Then Continue For
            y = v(r, cY)
            If y Is Nothing OrElse Not IsNumeric(y) Then y = 0
            s.X.Add(x)
            s.Y.Add(CDbl(y))
            If takeLabel And DevLabel = "" Then DevLabel = Trim(CStr(v(r, LBound(v, 2)) & ""))
        Next r
    End Sub

#Region "Drawing"

    Private Sub picPlot_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles picPlot.Resize
        picPlot.Invalidate()
    End Sub

    Private Sub picPlot_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles picPlot.Paint
        Dim g As Graphics = e.Graphics
        Dim W As Integer = picPlot.ClientSize.Width, H As Integer = picPlot.ClientSize.Height
        Dim L As Integer = 80, R As Integer = W - 25, T As Integer = 40, B As Integer = H - 45
        Dim hP As Integer
        Dim rcP As Rectangle, rcQ As Rectangle
        Dim xMin As Double = Double.MaxValue, xMax As Double = Double.MinValue
        Dim pMax As Double, qMax As Double
        Dim s As Series
        Dim k As Integer
        Dim bw As Single, px As Single, ph As Single
        Dim titleFont As New Font(Me.Font, FontStyle.Bold)

        g.Clear(Color.White)
        If Inflow Is Nothing Then Exit Sub
        If Msg <> "" Then
            g.DrawString(Msg, Me.Font, Brushes.Black, 20, 20)
            Exit Sub
        End If
        If R - L < 60 Or B - T < 100 Then Exit Sub

        ' Rain takes the top quarter, flows the rest, and both share the time axis.
        hP = CInt((B - T) * 0.25)
        rcP = New Rectangle(L, T, R - L, hP)
        rcQ = New Rectangle(L, T + hP + 12, R - L, B - (T + hP + 12))

        For Each s In New Series() {Inflow, Outflow, Precip}
            For k = 0 To s.X.Count - 1
                If s.X(k) < xMin Then xMin = s.X(k)
                If s.X(k) > xMax Then xMax = s.X(k)
            Next k
        Next
        ' A single time step still gets a visible span.
        If xMax <= xMin Then xMin = xMin - 0.5 : xMax = xMax + 0.5

        g.DrawString(PlotTitle(), titleFont, Brushes.Black, L, 10)

        ' rain bars
        pMax = NiceMax(MaxOf(Precip))
        DrawFrame(g, rcP, pMax, Precip.Name)
        bw = CSng(Math.Max(1.0, rcP.Width / Math.Max(1, Precip.X.Count)))
        Using br As New SolidBrush(Precip.Color)
            For k = 0 To Precip.X.Count - 1
                If Precip.Y(k) > 0 Then
                    px = XPix(Precip.X(k), xMin, xMax, rcP)
                    ph = CSng(Math.Min(1.0, Precip.Y(k) / pMax) * rcP.Height)
                    g.FillRectangle(br, px - bw / 2, rcP.Bottom - ph, bw, ph)
                End If
            Next k
        End Using

        ' flow lines
        qMax = NiceMax(Math.Max(MaxOf(Inflow), MaxOf(Outflow)))
        DrawFrame(g, rcQ, qMax, "Flow (cfs)")
        g.SetClip(rcQ)
        For Each s In New Series() {Inflow, Outflow}
            If s.X.Count > 1 Then
                Dim pts(s.X.Count - 1) As PointF
                For k = 0 To s.X.Count - 1
                    pts(k) = New PointF(XPix(s.X(k), xMin, xMax, rcQ), CSng(rcQ.Bottom - s.Y(k) / qMax * rcQ.Height))
                Next k
                Using pn As New Pen(s.Color, 1.5F)
                    g.DrawLines(pn, pts)
                End Using
            End If
        Next
        g.ResetClip()

        DrawTimeAxis(g, rcQ, rcP, xMin, xMax)
        DrawLegend(g, rcQ)
        titleFont.Dispose()
    End Sub

    Private Function PlotTitle() As String
        Dim st As String
        If TraceStep = 1 Then st = "Daily" Else st = "Hourly"
        st = st & " traced flows"
        If DevLabel <> "" Then st = st & " - Device: " & DevLabel
        Return st
    End Function

    Private Function MaxOf(ByVal s As Series) As Double
        Dim m As Double = 0
        Dim y As Double
        For Each y In s.Y
            If y > m Then m = y
        Next
        Return m
    End Function

    ''' <summary>
    ''' The smallest of 1, 2 or 5 times a power of ten that is at least x. Example: 3.7 gives 5.
    ''' </summary>
    Private Function NiceMax(ByVal x As Double) As Double
        Dim p As Double, f As Double
        If x <= 0 Then Return 1
        p = 10 ^ Math.Floor(Math.Log10(x))
        For Each f In New Double() {1, 2, 5, 10}
            If f * p >= x * 0.999999 Then Return f * p
        Next
        Return 10 * p
    End Function

    Private Function XPix(ByVal x As Double, ByVal xMin As Double, ByVal xMax As Double, ByVal rc As Rectangle) As Single
        Return CSng(rc.Left + (x - xMin) / (xMax - xMin) * rc.Width)
    End Function

    ''' <summary>
    ''' Box, horizontal grid lines and value labels for one plot area, with its name in the
    ''' upper-left corner.
    ''' </summary>
    Private Sub DrawFrame(ByVal g As Graphics, ByVal rc As Rectangle, ByVal yMax As Double, ByVal name As String)
        Dim i As Integer, n As Integer, y As Single
        Dim sz As SizeF, lab As String
        If rc.Height < 80 Then n = 2 Else n = 5
        Using gridPen As New Pen(Color.Gainsboro)
            For i = 0 To n
                y = CSng(rc.Bottom - i / n * rc.Height)
                If i > 0 And i < n Then g.DrawLine(gridPen, rc.Left, y, rc.Right, y)
                lab = CStr(Math.Round(yMax * i / n, 6))
                sz = g.MeasureString(lab, Me.Font)
                g.DrawString(lab, Me.Font, Brushes.Black, rc.Left - sz.Width - 4, y - sz.Height / 2)
            Next i
        End Using
        g.DrawRectangle(Pens.Black, rc)
        g.DrawString(name, Me.Font, Brushes.DimGray, rc.Left + 4, rc.Top + 2)
    End Sub

    ''' <summary>
    ''' Ticks on both plot areas and date labels below the flow plot. Spans of two days or less
    ''' show the hour as well.
    ''' </summary>
    Private Sub DrawTimeAxis(ByVal g As Graphics, ByVal rcQ As Rectangle, ByVal rcP As Rectangle, ByVal xMin As Double, ByVal xMax As Double)
        Dim i As Integer, n As Integer = 6
        Dim x As Double, px As Single
        Dim fmt As String, lab As String, sz As SizeF
        If xMax - xMin > 2 Then fmt = "M/d/yyyy" Else fmt = "M/d/yyyy H:mm"
        If rcQ.Width < 500 Then n = 3
        For i = 0 To n
            x = xMin + i / n * (xMax - xMin)
            px = XPix(x, xMin, xMax, rcQ)
            g.DrawLine(Pens.Black, px, rcQ.Bottom, px, rcQ.Bottom + 4)
            g.DrawLine(Pens.Black, px, rcP.Bottom, px, rcP.Bottom - 4)
            Try
                lab = DateTime.FromOADate(x).ToString(fmt)
            Catch
                lab = CStr(Math.Round(x, 2))
            End Try
            sz = g.MeasureString(lab, Me.Font)
            g.DrawString(lab, Me.Font, Brushes.Black, Math.Max(0, Math.Min(px - sz.Width / 2, picPlot.ClientSize.Width - sz.Width)), rcQ.Bottom + 6)
        Next i
    End Sub

    Private Sub DrawLegend(ByVal g As Graphics, ByVal rc As Rectangle)
        Dim y As Single = rc.Top + 6
        Dim x As Single = rc.Right - 110
        Dim s As Series
        g.FillRectangle(Brushes.White, x - 6, y - 2, 110, 42)
        g.DrawRectangle(Pens.Gray, x - 6, y - 2, 110, 42)
        For Each s In New Series() {Inflow, Outflow}
            Using pn As New Pen(s.Color, 2)
                g.DrawLine(pn, x, y + 8, x + 24, y + 8)
            End Using
            g.DrawString(s.Name, Me.Font, Brushes.Black, x + 30, y)
            y = y + 19
        Next
    End Sub

#End Region

End Class
