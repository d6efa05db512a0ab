' Stand-in for the programs that a download delivers (the setup behind lastversion.exe and the
' console's packages). The real ones are hosts, not rebuilt: this one only records that it ran.
Module Setup
    Sub Main()
        Dim line As String = "ran " & System.Reflection.Assembly.GetEntryAssembly().Location
        System.Console.WriteLine(line)
        System.IO.File.AppendAllText("ran.log", line & System.Environment.NewLine)
    End Sub
End Module
