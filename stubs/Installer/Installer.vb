' Stand-in for the packed patch installers TMCHS.exe and TMCHT.exe, which can't be had here.
' Resources.resx takes this program as both. The name it was started under picks the script:
' it unpacks into its working folder a Data folder holding fonts\<lang>, text\<lang> and
' language.txt, with <lang> ch-si for TMCHS and ch-tra for TMCHT.
Module Installer
    Sub Main()
        Dim lang = If(Path.GetFileNameWithoutExtension(Reflection.Assembly.GetEntryAssembly().Location).ToUpper() = "TMCHT", "ch-tra", "ch-si")
        For Each folder In {"fonts", "text"}
            Directory.CreateDirectory(Path.Combine("Data", folder, lang))
            File.WriteAllText(Path.Combine("Data", folder, lang, folder & ".txt"), lang)
        Next
        File.WriteAllText(Path.Combine("Data", "language.txt"), lang)
    End Sub
End Module
