Partial Class Form5
    Inherits System.Windows.Forms.Form

    Friend WithEvents SpeedPan As System.Windows.Forms.Panel
    Public WithEvents Speed As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents revMeter As System.Windows.Forms.PictureBox
    Public WithEvents TB As System.Windows.Forms.PictureBox
    Friend WithEvents GearsPan As System.Windows.Forms.Panel
    Friend WithEvents FuelPan As System.Windows.Forms.Panel
    Public WithEvents Fuel As System.Windows.Forms.PictureBox
    Public WithEvents Gears As System.Windows.Forms.PictureBox
    Friend WithEvents MPHPan As System.Windows.Forms.Panel
    Public WithEvents MPH As System.Windows.Forms.PictureBox
    Public WithEvents gMeter As System.Windows.Forms.PictureBox
    Friend WithEvents gForcePan As System.Windows.Forms.Panel
    Public WithEvents gForce As System.Windows.Forms.PictureBox
    Friend WithEvents ThrottlePan As System.Windows.Forms.Panel
    Public WithEvents Throttle As System.Windows.Forms.PictureBox
    Friend WithEvents BrakePan As System.Windows.Forms.Panel
    Public WithEvents Brake As System.Windows.Forms.PictureBox
    Public WithEvents CanaleTV As System.Windows.Forms.PictureBox
    Public WithEvents LogoCamp As System.Windows.Forms.PictureBox
    Public WithEvents InfoPilotaTeam As System.Windows.Forms.PictureBox
    Friend WithEvents PosizionePan As System.Windows.Forms.Panel
    Public WithEvents Posizione As System.Windows.Forms.PictureBox
    Friend WithEvents TestPilotaPan As System.Windows.Forms.Panel
    Public WithEvents TestPilota As System.Windows.Forms.PictureBox
    Friend WithEvents testTeamPan As System.Windows.Forms.Panel
    Public WithEvents testTeam As System.Windows.Forms.PictureBox
    Public WithEvents InfoVarie As System.Windows.Forms.PictureBox
    Friend WithEvents InfoVarieDesPan As System.Windows.Forms.Panel
    Public WithEvents InfoVarieDes As System.Windows.Forms.PictureBox
    Friend WithEvents InfoVarieValPan As System.Windows.Forms.Panel
    Public WithEvents InfoVarieVal As System.Windows.Forms.PictureBox
    Public WithEvents Winner As System.Windows.Forms.PictureBox
    Friend WithEvents WinnerTempoPan As System.Windows.Forms.Panel
    Public WithEvents WinnerTempo As System.Windows.Forms.PictureBox
    Friend WithEvents WinnerKmPan As System.Windows.Forms.Panel
    Public WithEvents WinnerKm As System.Windows.Forms.PictureBox
    Friend WithEvents WinnerKmhPan As System.Windows.Forms.Panel
    Public WithEvents WinnerKmh As System.Windows.Forms.PictureBox
    Public WithEvents ClassificaT As System.Windows.Forms.PictureBox
    Public WithEvents ClassificaTTime As System.Windows.Forms.PictureBox
End Class
