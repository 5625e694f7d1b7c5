''' <summary>
''' Lets the user give each .rfm file a style folder and choose a default style, storing each choice
''' as a small .tv text file in the startup folder. On load, style choices come from the subfolders
''' of the startup folder. The grid lists the .rfm files found two levels up, and default.tv fills
''' the default combo. The styles must be loaded before the grid so that restored cell values are
''' among the combo column's items. Save writes default.tv plus one .tv per row. Reset writes
''' default.tv, deletes every row's .tv and reloads in the same order.
''' </summary>
Public Class MODSEL

    Private Sub MODSEL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        elencoStili()
        elencoMod()
        saved()
    End Sub
    Private Sub elencoMod()
        ' Clearing first lets reset call this again without duplicating rows.
        DataGridView1.Rows.Clear()
        Dim fileInCartella() As String = IO.Directory.GetFiles(Application.StartupPath & "\..\..\rfm")
        For Y As Short = 0 To fileInCartella.Length - 1
            Dim info As New System.IO.FileInfo(fileInCartella(Y))
            ' Example: "track.rfm" gives "track", whose style is read from the first line of
            ' "track.tv" in the startup folder.
            Dim rfm As String = info.Name.Replace(".rfm", "")
            If info.Extension = ".rfm" Then
                Dim row() As Object
                If IO.File.Exists(Application.StartupPath & "\" & rfm & ".tv") Then
                    Dim sr As New IO.StreamReader(Application.StartupPath & "\" & rfm & ".tv")
                    Dim style As String = sr.ReadLine
                    sr.Close()
                    ' A style whose folder no longer exists is shown blank, so the cell value
                    ' stays among the combo column's items.
                    If Not IO.Directory.Exists(Application.StartupPath & "\" & style) Then style = ""
                    row = {rfm, style}
                Else
                    row = {rfm, ""}
                End If
                DataGridView1.Rows.Add(row)
            End If
        Next

    End Sub
    Private Sub elencoStili()
        Column2.Items.Clear()
        standardCmb.Items.Clear()
        Dim fileInCartella() As String = IO.Directory.GetDirectories(Application.StartupPath)
        ' The leading blank entry lets a row have no style; the default combo gets no blank entry.
        Column2.Items.Add("")
        For Y As Short = 0 To fileInCartella.Length - 1
            Dim info As New System.IO.DirectoryInfo(fileInCartella(Y))
            Dim style As String = info.Name
            ' The STARTUP and Events folders are never offered as styles.
            If style <> "STARTUP" And style <> "Events" Then
                Column2.Items.Add(style)
                standardCmb.Items.Add(style)
            End If

        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim sw As New System.IO.StreamWriter(Application.StartupPath & "\default.tv", False)
        sw.Write(standardCmb.Text)
        sw.Close()
        For I As Integer = 0 To DataGridView1.Rows.Count - 1
            ' A blank style removes the row's .tv file instead of writing an empty one;
            ' File.Delete does nothing when the file is absent.
            If DataGridView1.Rows(I).Cells.Item(1).Value = "" Then
                IO.File.Delete(Application.StartupPath + "\" + DataGridView1.Rows(I).Cells.Item(0).Value + ".tv")
            Else
                Dim sw2 As New IO.StreamWriter(Application.StartupPath + "\" + DataGridView1.Rows(I).Cells.Item(0).Value + ".tv", False)
                sw2.Write(DataGridView1.Rows(I).Cells.Item(1).Value)
                sw2.Close()
            End If
        Next
        MessageBox.Show("Update OK")
    End Sub
    Private Sub saved()
        Dim fileInCartella() As String = IO.Directory.GetFiles(Application.StartupPath)
        For Y As Short = 0 To fileInCartella.Length - 1
            Dim info As New System.IO.FileInfo(fileInCartella(Y))
            Dim rfm As String = info.Name.Replace(".tv", "")
            ' Only default.tv matches here, and its first line becomes the default combo's text.
            If rfm = "default" Then
                Dim sr As New System.IO.StreamReader(info.FullName)
                standardCmb.Text = sr.ReadLine()
                sr.Close()
            End If
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim sw As New System.IO.StreamWriter(Application.StartupPath & "\default.tv", False)
        sw.Write(standardCmb.Text)
        sw.Close()
        For I As Integer = 0 To DataGridView1.Rows.Count - 1
            ' Every row's .tv is removed whatever its style, so the reload below shows all rows
            ' blank.
            IO.File.Delete(Application.StartupPath + "\" + DataGridView1.Rows(I).Cells.Item(0).Value + ".tv")
        Next
        MessageBox.Show("Reset OK")
        elencoStili()
        elencoMod()
        saved()
    End Sub

End Class
