<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class ModselTests
    Implements IDisposable

    Public Sub New()
        Layout.Lay({"OpenWheel.rfm", "GTSeries.rfm", "notes.txt"}, {"Classic", "Modern", "STARTUP", "Events"})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Layout.Clear()
    End Sub

    Private Shared Function Grid(f As MODSEL) As DataGridView
        Return CType(f.Controls("DataGridView1"), DataGridView)
    End Function

    <Fact>
    Public Sub OpensListingExactlyTheRfmMods()
        Using f As New MODSEL()
            f.Show()
            Dim mods = Grid(f).Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).OrderBy(Function(m) m)
            Assert.Equal({"GTSeries", "OpenWheel"}, mods)
        End Using
    End Sub
End Class
