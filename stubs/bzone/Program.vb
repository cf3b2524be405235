' Stand-in for the game, bzone.exe: the game itself is not rebuilt. When started it appends its
' command-line arguments, as one line, to bzone.log in its working folder, and exits 0.
Module Program
    Function Main(ByVal args As String()) As Integer
        System.IO.File.AppendAllText("bzone.log", String.Join(" ", args) & Environment.NewLine)
        Return 0
    End Function
End Module
