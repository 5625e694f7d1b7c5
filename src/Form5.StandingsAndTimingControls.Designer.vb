Partial Class Form5
    Inherits System.Windows.Forms.Form

    Friend WithEvents ClassificaTPilotaPan As System.Windows.Forms.Panel
    Public WithEvents ClassificaTPilota As System.Windows.Forms.PictureBox
    Friend WithEvents ClassificaTInfoPan As System.Windows.Forms.Panel
    Public WithEvents ClassificaTInfo As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Public WithEvents Classifica2 As System.Windows.Forms.PictureBox
    Friend WithEvents Classifica2PilotaPan As System.Windows.Forms.Panel
    Public WithEvents Classifica2Pilota As System.Windows.Forms.PictureBox
    Friend WithEvents Classifica2InfoPan As System.Windows.Forms.Panel
    Public WithEvents Classifica2Info As System.Windows.Forms.PictureBox
    Public WithEvents Giri As System.Windows.Forms.PictureBox
    Friend WithEvents GiriTextPan As System.Windows.Forms.Panel
    Public WithEvents GiriText As System.Windows.Forms.PictureBox
    Friend WithEvents SemaforoPan As System.Windows.Forms.Panel
    Public WithEvents Semaforo As System.Windows.Forms.PictureBox
    Public WithEvents RaceGap As System.Windows.Forms.PictureBox
    Friend WithEvents GapPilota1Pan As System.Windows.Forms.Panel
    Public WithEvents GapPilota1 As System.Windows.Forms.PictureBox
    Friend WithEvents GapPilota2Pan As System.Windows.Forms.Panel
    Public WithEvents GapPilota2 As System.Windows.Forms.PictureBox
    Friend WithEvents GapValPan As System.Windows.Forms.Panel
    Public WithEvents GapVal As System.Windows.Forms.PictureBox
    Friend WithEvents GapPos1Pan As System.Windows.Forms.Panel
    Public WithEvents GapPos1 As System.Windows.Forms.PictureBox
    Friend WithEvents GapPos2Pan As System.Windows.Forms.Panel
    Public WithEvents GapPos2 As System.Windows.Forms.PictureBox
    Public WithEvents PastGap As System.Windows.Forms.PictureBox
    Friend WithEvents PastGapTextPan As System.Windows.Forms.Panel
    Public WithEvents PastGapText As System.Windows.Forms.PictureBox
    Public WithEvents Monitor As System.Windows.Forms.PictureBox
    Friend WithEvents LivePPan As System.Windows.Forms.Panel
    Public WithEvents LiveP As System.Windows.Forms.PictureBox
    Friend WithEvents LiveNamePan As System.Windows.Forms.Panel
    Public WithEvents LiveName As System.Windows.Forms.PictureBox
    Friend WithEvents LiveBestPan As System.Windows.Forms.Panel
    Public WithEvents LiveBest As System.Windows.Forms.PictureBox
    Friend WithEvents LiveGapPan As System.Windows.Forms.Panel
    Public WithEvents LiveGap As System.Windows.Forms.PictureBox
    Friend WithEvents LiveS1Pan As System.Windows.Forms.Panel
    Public WithEvents LiveS1 As System.Windows.Forms.PictureBox
    Friend WithEvents LiveS2Pan As System.Windows.Forms.Panel
    Public WithEvents LiveS2 As System.Windows.Forms.PictureBox
End Class
