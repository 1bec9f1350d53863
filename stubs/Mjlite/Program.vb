' Stand-in for the game runtime Mjlite.exe, which is a host program not in this repository.
' Debug copies it with the built Data folder and starts it; it prints the names of the files in
' the Data folder beside it and exits 0.
Imports System.IO

Module Program
    Function Main() As Integer
        ' Debug starts it by a path written with "\", which is no separator under Mono.
        Dim ExePath As String = Reflection.Assembly.GetEntryAssembly().Location.Replace("\"c, Path.DirectorySeparatorChar)
        Dim DataFolder As String = Path.Combine(Path.GetDirectoryName(ExePath), "Data")
        Console.WriteLine("Mjlite (stand-in): " & DataFolder)
        If Directory.Exists(DataFolder) Then
            For Each f As String In Directory.GetFiles(DataFolder, "*", SearchOption.AllDirectories)
                Console.WriteLine(f.Substring(DataFolder.Length + 1))
            Next
        End If
        Return 0
    End Function
End Module
