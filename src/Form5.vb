' A form that shows a chosen background image and, while the mouse moves over it or any of its
' listed controls, reports the cursor position relative to the form. The constructor first
' collapses each picture box and panel sitting directly on the form to zero size off-screen. It
' then restores the background from the path on the first line of TVConfig.ini in the startup
' folder. Button2 lets the user pick a JPG, shows it and writes its path back to that file, so the
' next construction loads it again.
Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the shared MouseMove handler below can name them in its Handles
    ''' clause.
    ''' </summary>
    Public WithEvents LiveS3 As System.Windows.Forms.PictureBox
    Public WithEvents LiveLaps As System.Windows.Forms.PictureBox
    Public WithEvents LiveMph As System.Windows.Forms.PictureBox
    Public WithEvents Current As System.Windows.Forms.PictureBox
    Public WithEvents QDriver As System.Windows.Forms.PictureBox
    Public WithEvents QCur As System.Windows.Forms.PictureBox
    Public WithEvents QGap As System.Windows.Forms.PictureBox
    Public WithEvents QGapTxt As System.Windows.Forms.PictureBox
    Public WithEvents ImageInterm As System.Windows.Forms.PictureBox
    Public WithEvents Interm As System.Windows.Forms.PictureBox
    Public WithEvents ImagePole As System.Windows.Forms.PictureBox
    Public WithEvents QDriverPole As System.Windows.Forms.PictureBox
    Public WithEvents QTimePole As System.Windows.Forms.PictureBox
    Public WithEvents ImageSpeedT As System.Windows.Forms.PictureBox
    Public WithEvents SpeedCu As System.Windows.Forms.PictureBox
    Public WithEvents SpeedTo As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' One handler serves the form and every listed control, so the readout updates wherever the
    ''' pointer is. Screen cursor coordinates minus the form's Left and Top give offsets from the
    ''' form's outer corner. ComboBox1 picks the X reference: for a cursor at X 700 and a form at
    ''' Left 100, choice 1 gives 600, choice 2 gives 88 and choice 3 gives 424.
    ''' </summary>
    Private Sub Form5_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LiveS3Pan.MouseMove, LiveS3.MouseMove, LiveLapsPan.MouseMove, LiveLaps.MouseMove, LiveMphPan.MouseMove, LiveMph.MouseMove, Current.MouseMove, QDriverPan.MouseMove, QDriver.MouseMove, QCurPan.MouseMove, QCur.MouseMove, QGap.MouseMove, QGapTxtPan.MouseMove, QGapTxt.MouseMove, ImageInterm.MouseMove, IntermPan.MouseMove, Interm.MouseMove, ImagePole.MouseMove, QDriverPolePan.MouseMove, QDriverPole.MouseMove, QTimePolePan.MouseMove, QTimePole.MouseMove, ImageSpeedT.MouseMove, SpeedCuPan.MouseMove, SpeedCu.MouseMove, SpeedToPan.MouseMove, SpeedTo.MouseMove, MyBase.MouseMove, SpeedPan.MouseMove, Speed.MouseMove, Label1.MouseMove, Label2.MouseMove, Button1.MouseMove, ComboBox1.MouseMove, revMeter.MouseMove, TB.MouseMove, GearsPan.MouseMove, FuelPan.MouseMove, Fuel.MouseMove, Gears.MouseMove, MPHPan.MouseMove, MPH.MouseMove, gMeter.MouseMove, gForcePan.MouseMove, gForce.MouseMove, ThrottlePan.MouseMove, Throttle.MouseMove, BrakePan.MouseMove, Brake.MouseMove, CanaleTV.MouseMove, LogoCamp.MouseMove, InfoPilotaTeam.MouseMove, PosizionePan.MouseMove, Posizione.MouseMove, TestPilotaPan.MouseMove, TestPilota.MouseMove, testTeamPan.MouseMove, testTeam.MouseMove, InfoVarie.MouseMove, InfoVarieDesPan.MouseMove, InfoVarieDes.MouseMove, InfoVarieValPan.MouseMove, InfoVarieVal.MouseMove, Winner.MouseMove, WinnerTempoPan.MouseMove, WinnerTempo.MouseMove, WinnerKmPan.MouseMove, WinnerKm.MouseMove, WinnerKmhPan.MouseMove, WinnerKmh.MouseMove, ClassificaT.MouseMove, ClassificaTTime.MouseMove, ClassificaTPilotaPan.MouseMove, ClassificaTPilota.MouseMove, ClassificaTInfoPan.MouseMove, ClassificaTInfo.MouseMove, Button2.MouseMove, Classifica2.MouseMove, Classifica2PilotaPan.MouseMove, Classifica2Pilota.MouseMove, Classifica2InfoPan.MouseMove, Classifica2Info.MouseMove, Giri.MouseMove, GiriTextPan.MouseMove, GiriText.MouseMove, SemaforoPan.MouseMove, Semaforo.MouseMove, RaceGap.MouseMove, GapPilota1Pan.MouseMove, GapPilota1.MouseMove, GapPilota2Pan.MouseMove, GapPilota2.MouseMove, GapValPan.MouseMove, GapVal.MouseMove, GapPos1Pan.MouseMove, GapPos1.MouseMove, GapPos2Pan.MouseMove, GapPos2.MouseMove, PastGap.MouseMove, PastGapTextPan.MouseMove, PastGapText.MouseMove, Monitor.MouseMove, LivePPan.MouseMove, LiveP.MouseMove, LiveNamePan.MouseMove, LiveName.MouseMove, LiveBestPan.MouseMove, LiveBest.MouseMove, LiveGapPan.MouseMove, LiveGap.MouseMove, LiveS1Pan.MouseMove, LiveS1.MouseMove, LiveS2Pan.MouseMove, LiveS2.MouseMove
        ' A numeric value other than 1, 2 or 3 matches no case and leaves Label1 as it was.
        Select Case ComboBox1.Text
            Case 1
                Label1.Text = "X " & Cursor.Position.X - Me.Left
            Case 2
                Label1.Text = "X " & Cursor.Position.X - Me.Left - 512
            Case 3
                Label1.Text = "X " & 1024 - (Cursor.Position.X - Me.Left)
        End Select
        ' Y is always measured from the form's top, whatever ComboBox1 holds.
        Label2.Text = "Y " & Cursor.Position.Y - Me.Top
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Opacity = 200
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Dim ctrlPic As Control
        ' Only controls directly in Me.Controls are moved; anything nested inside a panel stays
        ' where it is but is clipped away once its parent has zero size.
        For Each ctrlPic In Me.Controls
            If TypeOf ctrlPic Is PictureBox Or TypeOf ctrlPic Is Panel Then
                ctrlPic.Top = -100
                ctrlPic.Left = -100
                ctrlPic.Height = 0
                ctrlPic.Width = 0
            End If
        Next

        ' Only the first line of the file is read, as an image path; if the file or that image is
        ' missing, the designer's background stays.
        If IO.File.Exists(Application.StartupPath + "\TVConfig.ini") = True Then
            Dim shw As IO.StreamReader
            shw = New IO.StreamReader(Application.StartupPath + "\TVConfig.ini")
            Dim BkImg As String = shw.ReadLine()
            shw.Close()
            If IO.File.Exists(BkImg) Then
                ' Image.FromFile keeps the file open while the image is in use.
                Me.BackgroundImage = Image.FromFile(BkImg)
            End If
        End If

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' The filter offers only .jpg files.
        OpenFileDialog1.Filter = "JPG|*.jpg"
        OpenFileDialog1.ShowDialog()
        Dim BkImg As String = OpenFileDialog1.FileName
        ' An empty or missing FileName fails the check, so neither the settings nor the
        ' background change. The image is loaded first, so a file that is no image never
        ' reaches the settings.
        If IO.File.Exists(BkImg) = True Then
            ' The old image is kept until the new one is in place, so a load failure leaves the
            ' current background showing.
            Dim OldImg As Image = Me.BackgroundImage
            Me.BackgroundImage = Image.FromFile(BkImg)
            ' Disposing the replaced image releases its memory and the file it was loaded from.
            OldImg.Dispose()
            Dim shw As IO.StreamWriter
            ' The writer replaces the file's contents, so it holds only this path, which the
            ' constructor reads back as its first line.
            shw = New IO.StreamWriter(Application.StartupPath + "\TVConfig.ini")
            shw.WriteLine(BkImg)
            shw.Close()
        End If
    End Sub

End Class
