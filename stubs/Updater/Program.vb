' Stand-in for the updater program that updt's "Update Now" button starts: it only records that it
' was started, on standard output and in updater.log in its working folder, and exits.
Module Program
    Sub Main()
        Dim line As String = "Updater started " & DateTime.Now.ToString("s")
        Console.WriteLine(line)
        IO.File.AppendAllText("updater.log", line & Environment.NewLine)
    End Sub
End Module
