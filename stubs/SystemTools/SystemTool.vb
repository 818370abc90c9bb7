' Stand-in for Windows' regsvr32, rundll32 and defrag, which this machine does not have.
' It does none of their work: it records the name it was started under and its arguments,
' one line per start, in the file named by SYSTEM_TOOLS_LOG (printed when that is not set),
' and ends with 0.
Module SystemTool
    Function Main(ByVal args() As String) As Integer
        Dim line As String = IO.Path.GetFileNameWithoutExtension(Environment.GetCommandLineArgs()(0)) & " " & String.Join(" ", args)
        Dim log As String = Environment.GetEnvironmentVariable("SYSTEM_TOOLS_LOG")
        If String.IsNullOrEmpty(log) Then
            Console.WriteLine(line)
        Else
            IO.File.AppendAllText(log, line & Environment.NewLine)
        End If
        Return 0
    End Function
End Module
