<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test lays two .rfm mods, a notes.txt and four folders, of which only Classic and Modern are
''' offered as styles, and saved choices live as .tv files beside the program.
''' </summary>
Public Class ModselTests
    Implements IDisposable

    Public Sub New()
        ' notes.txt checks that only .rfm files become rows, which are listed without the
        ' extension.
        Layout.Lay({"OpenWheel.rfm", "GTSeries.rfm", "notes.txt"}, {"Classic", "Modern", "STARTUP", "Events"})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Layout.Clear()
    End Sub

    Private Shared Function Grid(f As MODSEL) As DataGridView
        Return CType(f.Controls("DataGridView1"), DataGridView)
    End Function

    Private Shared Function Rows(f As MODSEL) As IEnumerable(Of DataGridViewRow)
        Return Grid(f).Rows.Cast(Of DataGridViewRow)()
    End Function

    Private Shared Function Mods(f As MODSEL) As IEnumerable(Of String)
        ' Sorted so assertions do not depend on listing order; column 0 holds the mod name and
        ' column 1 its style.
        Return Rows(f).Select(Function(r) CStr(r.Cells(0).Value)).OrderBy(Function(m) m)
    End Function

    Private Shared Function Row(f As MODSEL, name As String) As DataGridViewRow
        Return Rows(f).Single(Function(r) CStr(r.Cells(0).Value) = name)
    End Function

    Private Shared Function StyleItems(f As MODSEL) As IList
        ' The first item is the blank choice, followed by the style folders.
        Return CType(Grid(f).Columns("Column2"), DataGridViewComboBoxColumn).Items
    End Function

    Private Shared Sub Save(name As String, text As String)
        File.WriteAllText(Path.Combine(Layout.Here, name), text)
    End Sub

    Private Shared Function Saved(name As String) As String
        Dim target = Path.Combine(Layout.Here, name)
        ' Nothing when the file is absent, so Assert.Null can check a deletion.
        Return If(File.Exists(target), File.ReadAllText(target), Nothing)
    End Function

    <Fact>
    Public Sub OpensListingModsStylesAndSavedChoices()
        Save("GTSeries.tv", "Modern")
        ' Only the first line counts as the default: "Classic" here.
        Save("default.tv", "Classic" & vbCrLf & "Modern")
        Using f As New MODSEL()
            f.Show()
            Assert.Equal({"GTSeries", "OpenWheel"}, Mods(f))
            Dim styles = StyleItems(f).Cast(Of String)()
            Assert.Equal("", styles.First())
            Assert.Equal({"Classic", "Modern"}, styles.Skip(1).OrderBy(Function(s) s))
            Dim defaults = CType(f.Controls("standardCmb"), ComboBox)
            Assert.Equal({"Classic", "Modern"}, defaults.Items.Cast(Of String)().OrderBy(Function(s) s))
            Assert.Equal("Modern", Row(f, "GTSeries").Cells(1).Value)
            ' A mod without a .tv file shows the blank style.
            Assert.Equal("", Row(f, "OpenWheel").Cells(1).Value)
            Assert.Equal("Classic", defaults.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTheDefaultAndEachChosenStyle()
        Using f As New MODSEL()
            f.Show()
            f.Controls("standardCmb").Text = "Modern"
            Row(f, "GTSeries").Cells(1).Value = "Classic"
            ' The returned message box text proves the save ran to its end.
            Assert.Equal("Update OK", Layout.ClickReadingMessage(f.Controls("Button1")))
        End Using
        ' Checked after disposal; the comparison is exact, so no trailing newline is written.
        Assert.Equal("Modern", Saved("default.tv"))
        Assert.Equal("Classic", Saved("GTSeries.tv"))
    End Sub

    <Fact>
    Public Sub ResetAllDeletesTheModsFilesKeepsTheDefaultAndRereads()
        Save("GTSeries.tv", "Modern")
        Save("OpenWheel.tv", "Classic")
        Save("default.tv", "Classic")
        Using f As New MODSEL()
            f.Show()
            f.Controls("standardCmb").Text = "Modern"
            ' Rally.rfm and Night are added after opening, so the reset must reread both folders.
            File.WriteAllText(Path.Combine(Layout.RfmFolder, "Rally.rfm"), "")
            Directory.CreateDirectory(Path.Combine(Layout.Here, "Night"))
            Assert.Equal("Reset OK", Layout.ClickReadingMessage(f.Controls("Button2")))
            Assert.Null(Saved("GTSeries.tv"))
            Assert.Null(Saved("OpenWheel.tv"))
            ' The reset writes the current default combo text rather than keeping the old file.
            Assert.Equal("Modern", Saved("default.tv"))
            Assert.Equal({"GTSeries", "OpenWheel", "Rally"}, Mods(f))
            Assert.Contains("Night", StyleItems(f).Cast(Of String)())
            Assert.Equal("Modern", f.Controls("standardCmb").Text)
        End Using
    End Sub

    <Fact>
    Public Sub SavedStyleWhoseFolderIsGoneShowsBlank()
        ' The Gone folder does not exist, so the saved choice is shown blank.
        Save("GTSeries.tv", "Gone")
        Using f As New MODSEL()
            f.Show()
            Assert.Equal("", Row(f, "GTSeries").Cells(1).Value)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWithABlankStyleDeletesTheModsFileAndSkipsAMissingOne()
        Save("GTSeries.tv", "Modern")
        Using f As New MODSEL()
            f.Show()
            Row(f, "GTSeries").Cells(1).Value = ""
            Assert.Equal("Update OK", Layout.ClickReadingMessage(f.Controls("Button1")))
        End Using
        Assert.Null(Saved("GTSeries.tv"))
        ' OpenWheel never had a file, and deleting the missing file did not stop "Update OK".
        Assert.Null(Saved("OpenWheel.tv"))
    End Sub
End Class
