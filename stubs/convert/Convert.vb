' Stand-in for the maker's converter of version 2 cases (convert.exe), which is not to be had here.
' It takes the command line the program gives it ("<file>.cas <file>.p8c"), writes convert.log
' saying that the conversion is not available, makes no output file and exits with failure.
Module Convert
    Function Main(ByVal args() As String) As Integer
        Dim log As String = "convert: " & String.Join(" ", args) & vbCrLf
        If args.Length < 2 Then
            log &= "usage: convert <file>.cas <file>.p8c" & vbCrLf
        Else
            log &= "Translating " & args(0) & " to " & args(1) & ": the version 2 case converter is not available here; no file was written." & vbCrLf
        End If
        System.IO.File.WriteAllText("convert.log", log)
        Console.Write(log)
        Return 1
    End Function
End Module
