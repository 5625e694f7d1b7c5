''' <summary>
''' Lays out the folders the program reads, relative to Application.StartupPath as the program
''' does: mods in ..\..\rfm, style folders and saved files beside the program.
''' </summary>
Public Module Layout

    Public ReadOnly Property Here As String = Application.StartupPath
    Public ReadOnly Property RfmFolder As String = Path.GetFullPath(Path.Combine(Here, "..", "..", "rfm"))

    Public Sub Lay(files() As String, styles() As String)
        Clear()
        Directory.CreateDirectory(RfmFolder)
        For Each f In files
            File.WriteAllText(Path.Combine(RfmFolder, f), "")
        Next
        For Each s In styles
            Directory.CreateDirectory(Path.Combine(Here, s))
        Next
    End Sub

    Public Sub Clear()
        If Directory.Exists(RfmFolder) Then Directory.Delete(RfmFolder, True)
        For Each d In Directory.GetDirectories(Here)
            Directory.Delete(d, True)
        Next
        For Each f In Directory.GetFiles(Here, "*.tv").Concat(Directory.GetFiles(Here, "*.ini"))
            File.Delete(f)
        Next
    End Sub
End Module
