' Stands in for Excel: reading and writing workbook files.
'
' The stand-in's workbook format is plain text, one item a line:
'     EXCEL STAND-IN WORKBOOK          first line, marks the format
'     [Index]                          starts a sheet, in sheet order
'     width A 12.5                     a column width
'     name TitleBlock A1:I6            a name defined on the sheet
'     format C33 0.0%                  a cell's number format (a .NET custom format)
'     A1 "Case"                        a cell: "text" (a quote inside doubled), a number,
'     B2 12.5                          #yyyy-MM-dd HH:mm:ss# for a date (time optional),
'     C3 #2001-01-01 13:00:00#         or TRUE / FALSE
' Blank lines and lines starting with ; are skipped. Line breaks inside text are written as spaces.
Imports System.Globalization
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text

Namespace Microsoft.Office.Interop.Excel

    Friend Module WorkbookFile
        Private Const Signature As String = "EXCEL STAND-IN WORKBOOK"
        ' Comma-separated and text printer files are written in a one-byte code page, as Excel
        ' writes them, so a reader counting bytes counts characters.
        Private ReadOnly Ansi As Encoding = Encoding.GetEncoding(28591)
        Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
        Private ReadOnly DateForms() As String = {"M/d/yyyy", "M/d/yyyy H:mm", "M/d/yyyy H:mm:ss", "M/d/yyyy h:mm tt", "M/d/yyyy h:mm:ss tt",
                                                 "yyyy-M-d", "yyyy-M-d H:mm", "yyyy-M-d H:mm:ss", "yyyy-M-dTH:mm:ss"}

        ''' <summary>The full file name; an existing file is found whatever the case of its name, as on Windows.</summary>
        Friend Function FullName(ByVal file As String) As String
            Dim full As String = Path.GetFullPath(file), folder As String = Path.GetDirectoryName(full)
            If IO.File.Exists(full) OrElse Not IO.Directory.Exists(folder) Then Return full
            For Each f As String In IO.Directory.GetFiles(folder)
                If String.Equals(f, full, StringComparison.OrdinalIgnoreCase) Then Return f
            Next
            Return full
        End Function

        Friend Function ReadText(ByVal file As String) As String
            If Not IO.File.Exists(file) Then Throw New COMException("'" & file & "' could not be found.")
            Dim text As String = IO.File.ReadAllText(file, Encoding.Default)
            If text.StartsWith("PK") OrElse text.Contains(ChrW(0)) Then
                Throw New COMException("'" & file & "' is not a workbook the stand-in reads (text format or comma-separated text).")
            End If
            Return text
        End Function

        Friend Function IsBook(ByVal text As String) As Boolean
            Return text.TrimStart(ChrW(&HFEFF)).StartsWith(Signature, StringComparison.OrdinalIgnoreCase)
        End Function

        ''' <summary>Row and column of an A1 address, or Nothing when it is not one.</summary>
        Friend Function ParseCell(ByVal s As String) As Integer()
            Dim i As Integer = 0, c As Integer = 0
            s = s.Trim().ToUpperInvariant()
            Do While i < s.Length AndAlso s(i) >= "A"c AndAlso s(i) <= "Z"c
                c = c * 26 + AscW(s(i)) - 64
                i += 1
            Loop
            Dim r As Integer
            If i = 0 OrElse i > 3 OrElse Not Integer.TryParse(s.Substring(i), NumberStyles.None, Inv, r) OrElse r < 1 Then Return Nothing
            Return New Integer() {r, c}
        End Function

        Friend Function ColumnName(ByVal c As Integer) As String
            Dim s As String = ""
            Do While c > 0
                s = ChrW(65 + (c - 1) Mod 26) & s
                c = (c - 1) \ 26
            Loop
            Return s
        End Function

        Private Function Address(ByVal r As Range) As String
            Dim a As String = ColumnName(r.C1) & r.R1
            If r.R2 = r.R1 AndAlso r.C2 = r.C1 Then Return a
            Return a & ":" & ColumnName(r.C2) & r.R2
        End Function

        ' ---- the stand-in's text format ----

        Friend Sub ReadBook(ByVal book As Workbook, ByVal text As String)
            Dim sh As Worksheet = Nothing, n As Integer = 0
            For Each raw As String In text.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None)
                n += 1
                Dim ln As String = raw.Trim()
                If n = 1 OrElse ln = "" OrElse ln.StartsWith(";") Then Continue For
                If ln.StartsWith("[") AndAlso ln.EndsWith("]") Then
                    sh = book.AddSheet(ln.Substring(1, ln.Length - 2))
                    Continue For
                End If
                Dim sp As Integer = ln.IndexOf(" "c)
                If sh Is Nothing OrElse sp < 0 Then Throw New COMException("Workbook text, line " & n & ": " & raw)
                Dim head As String = ln.Substring(0, sp), rest As String = ln.Substring(sp + 1).Trim()
                Select Case head.ToLowerInvariant()
                    Case "width"
                        Dim p() As String = rest.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                        sh.Widths(ParseCell(p(0) & "1")(1)) = Double.Parse(p(1), Inv)
                    Case "name"
                        Dim p() As String = rest.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                        sh.Names(p(0)) = sh.Cells.Range(p(1))
                    Case "format"
                        Dim p() As String = rest.Split(New Char() {" "c}, 2)
                        Dim rc() As Integer = ParseCell(p(0)), cl As Cell = Nothing
                        If Not sh.Data.TryGetValue(Worksheet.Key(rc(0), rc(1)), cl) Then cl = New Cell : sh.Data(Worksheet.Key(rc(0), rc(1))) = cl
                        cl.Format = p(1).Trim()
                    Case Else
                        Dim rc() As Integer = ParseCell(head)
                        If rc Is Nothing Then Throw New COMException("Workbook text, line " & n & ": " & raw)
                        Range.Put(sh, rc(0), rc(1), BookValue(rest))
                End Select
            Next
            If sh Is Nothing Then book.AddSheet("Sheet1")
        End Sub

        Private Function BookValue(ByVal s As String) As Object
            If s.Length >= 2 AndAlso s.StartsWith("""") AndAlso s.EndsWith("""") Then Return s.Substring(1, s.Length - 2).Replace("""""", """")
            Return Converted(s)
        End Function

        ''' <summary>Text as a typed value: a number, #date#, a date written M/d/yyyy or yyyy-M-d,
        ''' TRUE or FALSE; anything else stays text.</summary>
        Private Function Converted(ByVal s As String) As Object
            Dim d As Double, t As Date
            s = s.Trim()
            If s = "" Then Return Nothing
            If Double.TryParse(s, NumberStyles.Float, Inv, d) Then Return d
            If s.Length > 2 AndAlso s.StartsWith("#") AndAlso s.EndsWith("#") AndAlso
               Date.TryParseExact(s.Substring(1, s.Length - 2), DateForms, Inv, DateTimeStyles.None, t) Then Return t
            If Date.TryParseExact(s, DateForms, Inv, DateTimeStyles.None, t) Then Return t
            If String.Equals(s, "TRUE", StringComparison.OrdinalIgnoreCase) Then Return True
            If String.Equals(s, "FALSE", StringComparison.OrdinalIgnoreCase) Then Return False
            Return s
        End Function

        Friend Sub WriteBook(ByVal book As Workbook, ByVal file As String)
            Dim sb As New StringBuilder(Signature & vbCrLf)
            For Each sh As Worksheet In book.Items
                sb.Append("[" & sh.Name & "]" & vbCrLf)
                For Each kv As KeyValuePair(Of Integer, Double) In sh.Widths.OrderBy(Function(x) x.Key)
                    sb.Append("width " & ColumnName(kv.Key) & " " & kv.Value.ToString("R", Inv) & vbCrLf)
                Next
                For Each kv As KeyValuePair(Of String, Range) In sh.Names
                    sb.Append("name " & kv.Key & " " & Address(kv.Value) & vbCrLf)
                Next
                For Each k As Long In sh.Data.Keys.OrderBy(Function(x) x)
                    If sh.Data(k).Format IsNot Nothing Then sb.Append("format " & ColumnName(CInt(k Mod 32768)) & (k \ 32768) & " " & sh.Data(k).Format & vbCrLf)
                Next
                For Each k As Long In sh.Data.Keys.OrderBy(Function(x) x)
                    Dim v As Object = sh.Data(k).Value
                    If v Is Nothing Then Continue For
                    Dim s As String
                    If TypeOf v Is String Then
                        s = """" & CStr(v).Replace(vbCrLf, " ").Replace(vbCr, " ").Replace(vbLf, " ").Replace("""", """""") & """"
                    ElseIf TypeOf v Is Date Then
                        s = "#" & CDate(v).ToString(If(CDate(v).TimeOfDay.Ticks = 0, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss"), Inv) & "#"
                    Else
                        s = Plain(v)
                    End If
                    sb.Append(ColumnName(CInt(k Mod 32768)) & (k \ 32768) & " " & s & vbCrLf)
                Next
            Next
            IO.File.WriteAllText(file, sb.ToString(), New UTF8Encoding(False))
        End Sub

        ''' <summary>A number, date or boolean as plain text, without any fitting.</summary>
        Private Function Plain(ByVal v As Object) As String
            If TypeOf v Is Double Then Return CDbl(v).ToString("R", Inv)
            If TypeOf v Is Boolean Then Return If(CBool(v), "TRUE", "FALSE")
            If TypeOf v Is Date Then Return CDate(v).ToString(If(CDate(v).TimeOfDay.Ticks = 0, "M/d/yyyy", "M/d/yyyy H:mm:ss"), Inv)
            Return CStr(v)
        End Function

        ' ---- delimited text ----

        ''' <summary>Fills a sheet from delimited text from line startRow on; with quoted, text
        ''' between double quotes keeps delimiters and line breaks and "" stands for a quote.</summary>
        Friend Sub ReadDelimited(ByVal sh As Worksheet, ByVal text As String, ByVal delims() As Char, ByVal quoted As Boolean, ByVal startRow As Integer)
            Dim r As Integer = 1, c As Integer = 1, i As Integer = 0
            Dim field As New StringBuilder, inQuote As Boolean, wasQuoted As Boolean
            text = text.TrimStart(ChrW(&HFEFF))
            Do
                Dim ch As Char = If(i < text.Length, text(i), ControlChars.Lf)
                If inQuote Then
                    If ch = """"c AndAlso i + 1 < text.Length AndAlso text(i + 1) = """"c Then
                        field.Append(ch) : i += 1
                    ElseIf ch = """"c Then
                        inQuote = False
                    ElseIf i < text.Length Then
                        field.Append(ch)
                    End If
                ElseIf quoted AndAlso ch = """"c Then
                    inQuote = True : wasQuoted = True
                ElseIf ch = ControlChars.Cr Then
                ElseIf ch = ControlChars.Lf OrElse Array.IndexOf(delims, ch) >= 0 Then
                    If r >= startRow Then Range.Put(sh, r - startRow + 1, c, Converted(field.ToString()))
                    field.Clear() : wasQuoted = False
                    If ch = ControlChars.Lf Then r += 1 : c = 1 Else c += 1
                Else
                    field.Append(ch)
                End If
                i += 1
            Loop While i <= text.Length
        End Sub

        ''' <summary>The active sheet from A1 to its last used cell as comma-separated text.</summary>
        Friend Sub WriteCsv(ByVal sh As Worksheet, ByVal file As String)
            Dim u As Range = sh.UsedRange, sb As New StringBuilder
            For r As Integer = 1 To u.R2
                Dim fields As New List(Of String)
                For c As Integer = 1 To u.C2
                    Dim v As Object = New Range(sh, r, c, r, c).Value
                    Dim s As String = If(v Is Nothing, "", Plain(v))
                    If TypeOf v Is String AndAlso s.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
                        s = """" & s.Replace("""", """""") & """"
                    End If
                    fields.Add(s)
                Next
                sb.Append(String.Join(",", fields) & vbCrLf)
            Next
            IO.File.WriteAllText(file, sb.ToString(), Ansi)
        End Sub

        ' ---- text printer ----

        ''' <summary>
        ''' The active sheet's used range as fixed-width columns, each as wide as its column width
        ''' and one space apart. Numbers are right-aligned and rounded to fit; text is left-aligned
        ''' (right with xlRight) and runs on over empty cells to its right, and a column widens
        ''' where text would otherwise run into the next value.
        ''' </summary>
        Friend Sub WritePrinter(ByVal sh As Worksheet, ByVal file As String)
            Dim u As Range = sh.UsedRange, sb As New StringBuilder
            Dim w(u.C2) As Integer, text(u.R2 - u.R1, u.C2 - u.C1) As String
            For c As Integer = u.C1 To u.C2
                w(c) = Math.Max(1, CInt(Math.Round(sh.Width(c))))
            Next
            For pass As Integer = 1 To 2
                For r As Integer = u.R1 To u.R2
                    For c As Integer = u.C1 To u.C2
                        Dim cl As Cell = Nothing
                        If Not sh.Data.TryGetValue(Worksheet.Key(r, c), cl) OrElse cl.Value Is Nothing Then Continue For
                        Dim v As Object = cl.Value
                        If pass = 1 AndAlso TypeOf v Is String Then
                            Dim s As String = CStr(v).Replace(vbCrLf, " ").Replace(vbCr, " ").Replace(vbLf, " ")
                            text(r - u.R1, c - u.C1) = s
                            ' The room reaches to the next value on the row; with none, text runs on freely.
                            Dim room As Integer = w(c), k As Integer = c + 1
                            Do While k <= u.C2 AndAlso New Range(sh, r, k, r, k).Value Is Nothing
                                room += w(k) + 1
                                k += 1
                            Loop
                            If k > u.C2 Then room = s.Length
                            If s.Length > room Then w(c) += s.Length - room
                        ElseIf pass = 2 AndAlso Not TypeOf v Is String Then
                            Dim s As String = If(cl.Format IsNot Nothing AndAlso TypeOf v Is Double, CDbl(v).ToString(cl.Format, Inv), Fitted(v, w(c)))
                            text(r - u.R1, c - u.C1) = s
                            w(c) = Math.Max(w(c), s.Length)
                        End If
                    Next
                Next
            Next
            For r As Integer = u.R1 To u.R2
                Dim line As New StringBuilder, pos As Integer = 0
                For c As Integer = u.C1 To u.C2
                    Dim s As String = text(r - u.R1, c - u.C1)
                    If s IsNot Nothing Then
                        Dim cl As Cell = sh.Data(Worksheet.Key(r, c))
                        Dim right As Boolean = If(cl.Align Is Nothing, Not TypeOf cl.Value Is String, CInt(cl.Align) = Constants.xlRight)
                        Dim at As Integer = If(right, pos + Math.Max(0, w(c) - s.Length), pos)
                        If line.Length < at Then line.Append(" "c, at - line.Length)
                        line.Length = at
                        line.Append(s)
                    End If
                    pos += w(c) + 1
                Next
                sb.Append(line.ToString().TrimEnd() & vbCrLf)
            Next
            IO.File.WriteAllText(file, sb.ToString(), Ansi)
        End Sub

        ''' <summary>A value as shown in a column of the given width: numbers with as many decimals
        ''' as fit (up to ten significant digits), dates as M/d/yyyy with the time when there is one.</summary>
        Private Function Fitted(ByVal v As Object, ByVal width As Integer) As String
            If Not TypeOf v Is Double Then Return Plain(v)
            Dim d As Double = CDbl(v)
            If Double.IsNaN(d) OrElse Double.IsInfinity(d) Then Return "#NUM!"
            Dim s As String = d.ToString("G10", Inv)
            If s.Contains("E") Then s = d.ToString("0.#####E+00", Inv)
            If s.Length <= width OrElse s.Contains("E") Then Return s
            For dec As Integer = 9 To 0 Step -1
                Dim t As String = Math.Round(d, dec).ToString("0." & New String("#"c, dec), Inv).TrimEnd("."c)
                If t.Length <= width Then Return t
            Next
            Return Math.Round(d).ToString("0", Inv)
        End Function
    End Module

End Namespace
