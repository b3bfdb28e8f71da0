' Stand-in for the maker's precipitation file converter (precconv.exe), which is not to be had here.
' It reads the control file the program writes (input file, output file, format code, title),
' writes precconv.log saying that the conversion is not available, makes no output file and exits
' with failure.
Module PrecConv
    Function Main(ByVal args() As String) As Integer
        Dim log As String = "precconv: " & String.Join(" ", args) & vbCrLf
        Try
            Dim lines() As String = System.IO.File.ReadAllLines(args(0))
            log &= "Input file:  " & lines(0).Trim(""""c) & vbCrLf
            log &= "Output file: " & lines(1).Trim(""""c) & vbCrLf
            log &= "Format code: " & lines(2).Trim() & vbCrLf
            log &= "Title:       " & lines(3).Trim(""""c) & vbCrLf
            log &= "The precipitation file converter is not available here; no file was written." & vbCrLf
        Catch ex As Exception
            log &= "Cannot read the control file: " & ex.Message & vbCrLf
        End Try
        System.IO.File.WriteAllText("precconv.log", log)
        Console.Write(log)
        Return 1
    End Function
End Module
