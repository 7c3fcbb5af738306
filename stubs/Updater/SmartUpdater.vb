' Updater stand-in for SmartUpdater.exe, written for this project; it is NOT the real updater. The
' program starts it at SmartUpdaterInfo.SmartUpdaterPath (a C: path, which Mono under MONO_IOMAP=all
' reaches without the drive letter and with "/" for "\") with one argument string. It updates nothing: it writes that string, the arguments joined by spaces, to
' SmartUpdater.txt in the current directory (the program's working folder) and ends.
Module Program
    Function Main(ByVal args As String()) As Integer
        File.WriteAllText(Path.Combine(Environment.CurrentDirectory, "SmartUpdater.txt"), String.Join(" ", args))
        Return 0
    End Function
End Module
