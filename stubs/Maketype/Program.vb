''' <summary>
''' Stand-in for the game's player, Maketype.exe: the real player is a game engine that is not
''' rebuilt here. The editor's Build copies this program into the game folder and its Debug runs
''' it there; it prints the game folder it was started in and the Data files it finds, and exits.
''' </summary>
Module Program
    Function Main() As Integer
        ' The editor starts it by a path with backslashes, which Mono keeps in the location.
        Dim exePath As String = System.Reflection.Assembly.GetEntryAssembly().Location
        Dim gameFolder As String = System.IO.Path.GetDirectoryName(exePath.Replace("\"c, System.IO.Path.DirectorySeparatorChar))
        System.Console.WriteLine("Maketype (stand-in player): " & gameFolder)
        Dim dataFolder As String = System.IO.Path.Combine(gameFolder, "Data")
        If Not System.IO.Directory.Exists(dataFolder) Then
            System.Console.WriteLine("Data folder not found")
            Return 1
        End If
        For Each f As String In System.IO.Directory.GetFiles(dataFolder, "*", System.IO.SearchOption.AllDirectories)
            System.Console.WriteLine(f.Substring(dataFolder.Length + 1))
        Next
        Return 0
    End Function
End Module
