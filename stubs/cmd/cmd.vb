' Stand-in for Windows' cmd.exe, which can't be had here. It does only what the program asks of
' it: "/c del NAME /f /s /q" deletes the files named NAME in the working folder and, with /s,
' in its subfolders. Anything else does nothing.
Module Cmd
    Sub Main(args As String())
        If args.Length < 3 OrElse args(0).ToLower() <> "/c" OrElse args(1).ToLower() <> "del" Then Return
        Dim depth = If(args.Contains("/s"), SearchOption.AllDirectories, SearchOption.TopDirectoryOnly)
        For Each found In Directory.GetFiles(Directory.GetCurrentDirectory(), args(2), depth)
            File.Delete(found)
        Next
    End Sub
End Module
