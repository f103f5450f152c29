' Stand-in for the program's setup, ConfigUtilSetup.exe: the download of the update server
' (stubs/update) that Help > Check For Updates' UPDATE starts before the program ends. It installs
' nothing: it records that it was started, with its arguments, as a line of started.txt beside it,
' or of $PW_SETUP_LOG when that is set. The program's build writes it into stubs/update.
Imports System.IO

Module Setup

    Sub Main(ByVal args() As String)
        ' Beside the file that was started, whichever separator its path was given with.
        Dim strFolder As String = Path.GetDirectoryName(Reflection.Assembly.GetEntryAssembly().Location.Replace("\"c, Path.DirectorySeparatorChar))
        Dim strLog As String = If(Environment.GetEnvironmentVariable("PW_SETUP_LOG"), Path.Combine(strFolder, "started.txt"))
        File.AppendAllText(strLog, "started " & String.Join(" ", args) & vbLf)
    End Sub

End Module
