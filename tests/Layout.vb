Imports System.Reflection

''' <summary>
''' Lays out the folders the program reads, relative to Application.StartupPath as the program
''' does: mods in ..\..\rfm, style folders and saved files beside the program. Also answers the
''' modal boxes a click opens, as a user would.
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
        For Each pattern In {"*.tv", "*.ini", "*.jpg"}
            For Each f In Directory.GetFiles(Here, pattern)
                File.Delete(f)
            Next
        Next
    End Sub

    ''' <summary>Lets the forms handle what is queued, such as the pointer's moves.</summary>
    Public Sub Pump()
        For i = 1 To 10
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
    End Sub

    ''' <summary>
    ''' Clicks the button and hands the modal box it opens to answer, from a timer started first.
    ''' </summary>
    Public Sub ClickAnswering(button As Control, answer As Action(Of Form))
        Dim t As New Timer() With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                               If box Is Nothing Then Return
                               t.Stop()
                               answer(box)
                           End Sub
        t.Start()
        CType(button, Button).PerformClick()
        t.Dispose()
    End Sub

    ''' <summary>Clicks the button, closes the message box it shows and returns its text.</summary>
    Public Function ClickReadingMessage(button As Control) As String
        Dim text As String = Nothing
        ClickAnswering(button, Sub(box)
                                   text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                   box.Close()
                               End Sub)
        Return text
    End Function
End Module
