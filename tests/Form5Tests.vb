Imports System.Drawing

''' <summary>
''' Each test starts from a cleared program folder holding a 7 by 5 JPEG, so a background of that
''' size can only have come from that file and not from the form's own 1 by 1 background.
''' </summary>
Public Class Form5Tests
    Implements IDisposable

    ''' <summary>
    ''' Remembered background path, stored as the file's only line; tests write it before
    ''' constructing the form.
    ''' </summary>
    Private ReadOnly Ini As String = Path.Combine(Layout.Here, "TVConfig.ini")
    Private ReadOnly Jpg As String = Path.Combine(Layout.Here, "back.jpg")

    Public Sub New()
        ' Clear deletes every *.jpg beside the program, so it must run before the bitmap is saved,
        ' not after.
        Layout.Clear()
        Using b As New Bitmap(7, 5)
            b.Save(Jpg, Imaging.ImageFormat.Jpeg)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Layout.Clear()
    End Sub

    ''' <summary>Puts the pointer at x, y from the form's outer corner and lets the form see it.</summary>
    Private Shared Sub Hover(f As Form5, x As Integer, y As Integer)
        ' Cursor.Position takes screen coordinates, so the offset is added to the form's outer
        ' Left and Top; for example, a form at 100, 50 gives screen point 700, 350 for 600, 300.
        Cursor.Position = New Point(f.Left + x, f.Top + y)
        ' Without pumping, the move message would still be queued when the labels are read.
        Layout.Pump()
    End Sub

    ''' <summary>Answers the open dialog with a file name, or cancels it when there is none.</summary>
    Private Shared Sub Choose(f As Form5, file As String)
        ' PerformClick blocks while the modal dialog is open, so the answer runs from
        ' ClickAnswering's timer tick.
        Layout.ClickAnswering(f.Controls("Button2"), Sub(dialog)
                                                         Dim button = "Cancel"
                                                         If file IsNot Nothing Then
                                                             ' The file name box is taken as the one editable
                                                             ' drop-down; Single throws if there are none or
                                                             ' several.
                                                             dialog.Controls.OfType(Of ComboBox)().Single(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                                                             button = "Open"
                                                         End If
                                                         dialog.Controls.OfType(Of Button)().Single(Function(b) b.Text = button).PerformClick()
                                                     End Sub)
    End Sub

    <Fact>
    Public Sub OpensWithPartsHiddenAndTheRememberedBackground()
        File.WriteAllText(Ini, Jpg & vbCrLf)
        Using f As New Form5()
            Dim parts = f.Controls.Cast(Of Control)().Where(Function(c) TypeOf c Is PictureBox OrElse TypeOf c Is Panel).ToList()
            Assert.NotEmpty(parts)
            ' NotEmpty comes first because Assert.All passes on an empty list.
            Assert.All(parts, Sub(c) Assert.Equal(New Rectangle(-100, -100, 0, 0), c.Bounds))
            f.Show()
            Assert.Equal(New Size(7, 5), f.BackgroundImage.Size)
        End Using
    End Sub

    <Fact>
    Public Sub ReadsOutThePointerInEachMode()
        Using f As New Form5()
            f.Show()
            Layout.Pump()
            Dim mode = f.Controls("ComboBox1")
            mode.Text = "1"
            Hover(f, 600, 300)
            ' In mode 1 the readout equals the offset from the outer corner: 600, 300 gives "X
            ' 600" and "Y 300".
            Assert.Equal("X 600", f.Controls("Label1").Text)
            Assert.Equal("Y 300", f.Controls("Label2").Text)
            mode.Text = "2"
            Hover(f, 600, 310)
            ' Modes 2 and 3 transform X, giving 88 for offset 600 and 24 for offset 1000; only X
            ' is checked there.
            Assert.Equal("X 88", f.Controls("Label1").Text)
            mode.Text = "3"
            Hover(f, 1000, 320)
            Assert.Equal("X 24", f.Controls("Label1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ImageRemembersTheChosenJpgAndShowsIt()
        Using f As New Form5()
            f.Show()
            Choose(f, Jpg)
            Assert.Equal(Jpg, File.ReadAllLines(Ini).Single())
            Assert.Equal(New Size(7, 5), f.BackgroundImage.Size)
            Dim bad = Path.Combine(Layout.Here, "bad.jpg")
            File.WriteAllText(bad, "not an image")
            ' A .jpg name with text content makes the click throw, and the file still holds the
            ' earlier path afterwards.
            Assert.ThrowsAny(Of Exception)(Sub() Choose(f, bad))
            Assert.Equal(Jpg, File.ReadAllLines(Ini).Single())
        End Using
        Using again As New Form5()
            ' The new form loads the remembered image during construction, without Show.
            Assert.Equal(New Size(7, 5), again.BackgroundImage.Size)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheScreen()
        ' No Using block, because the exit button disposes the form itself.
        Dim f As New Form5()
        f.Show()
        CType(f.Controls("Button1"), Button).PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub RememberedImageThatIsGoneLeavesTheBuiltInBackground()
        ' No trailing newline here; a missing file leaves the 1 by 1 built-in background.
        File.WriteAllText(Ini, Path.Combine(Layout.Here, "gone.jpg"))
        Using f As New Form5()
            Assert.Equal(New Size(1, 1), f.BackgroundImage.Size)
        End Using
    End Sub

    <Fact>
    Public Sub CancelledImageDialogChangesNeitherFileNorBackground()
        File.WriteAllText(Ini, Jpg & vbCrLf)
        Using f As New Form5()
            f.Show()
            Dim before = f.BackgroundImage
            Choose(f, Nothing)
            ' Exact text, trailing CRLF included, shows the file was not rewritten.
            Assert.Equal(Jpg & vbCrLf, File.ReadAllText(Ini))
            ' Same checks identity, so the image was not even reloaded.
            Assert.Same(before, f.BackgroundImage)
        End Using
    End Sub

    <Fact>
    Public Sub ModeOtherThanOneTwoOrThreeLeavesXAsItWas()
        Using f As New Form5()
            f.Show()
            Layout.Pump()
            Hover(f, 600, 300)
            f.Controls("ComboBox1").Text = "x"
            Hover(f, 610, 310)
            ' X still shows the first hover's 600, which the starting mode read like mode 1; an
            ' unknown mode freezes X while Y keeps updating.
            Assert.Equal("X 600", f.Controls("Label1").Text)
            Assert.Equal("Y 310", f.Controls("Label2").Text)
        End Using
    End Sub
End Class
