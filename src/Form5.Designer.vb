Partial Class Form5
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.SpeedPan = New System.Windows.Forms.Panel()
        Me.Speed = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.revMeter = New System.Windows.Forms.PictureBox()
        Me.TB = New System.Windows.Forms.PictureBox()
        Me.GearsPan = New System.Windows.Forms.Panel()
        Me.Gears = New System.Windows.Forms.PictureBox()
        Me.FuelPan = New System.Windows.Forms.Panel()
        Me.Fuel = New System.Windows.Forms.PictureBox()
        Me.MPHPan = New System.Windows.Forms.Panel()
        Me.MPH = New System.Windows.Forms.PictureBox()
        Me.gMeter = New System.Windows.Forms.PictureBox()
        Me.gForcePan = New System.Windows.Forms.Panel()
        Me.gForce = New System.Windows.Forms.PictureBox()
        Me.ThrottlePan = New System.Windows.Forms.Panel()
        Me.Throttle = New System.Windows.Forms.PictureBox()
        Me.BrakePan = New System.Windows.Forms.Panel()
        Me.Brake = New System.Windows.Forms.PictureBox()
        Me.CanaleTV = New System.Windows.Forms.PictureBox()
        Me.LogoCamp = New System.Windows.Forms.PictureBox()
        Me.InfoPilotaTeam = New System.Windows.Forms.PictureBox()
        Me.PosizionePan = New System.Windows.Forms.Panel()
        Me.Posizione = New System.Windows.Forms.PictureBox()
        Me.TestPilotaPan = New System.Windows.Forms.Panel()
        Me.TestPilota = New System.Windows.Forms.PictureBox()
        Me.testTeamPan = New System.Windows.Forms.Panel()
        Me.testTeam = New System.Windows.Forms.PictureBox()
        Me.InfoVarie = New System.Windows.Forms.PictureBox()
        Me.InfoVarieDesPan = New System.Windows.Forms.Panel()
        Me.InfoVarieDes = New System.Windows.Forms.PictureBox()
        Me.InfoVarieValPan = New System.Windows.Forms.Panel()
        Me.InfoVarieVal = New System.Windows.Forms.PictureBox()
        Me.Winner = New System.Windows.Forms.PictureBox()
        Me.WinnerTempoPan = New System.Windows.Forms.Panel()
        Me.WinnerTempo = New System.Windows.Forms.PictureBox()
        Me.WinnerKmPan = New System.Windows.Forms.Panel()
        Me.WinnerKm = New System.Windows.Forms.PictureBox()
        Me.WinnerKmhPan = New System.Windows.Forms.Panel()
        Me.WinnerKmh = New System.Windows.Forms.PictureBox()
        Me.ClassificaT = New System.Windows.Forms.PictureBox()
        Me.ClassificaTTime = New System.Windows.Forms.PictureBox()
        Me.ClassificaTPilotaPan = New System.Windows.Forms.Panel()
        Me.ClassificaTPilota = New System.Windows.Forms.PictureBox()
        Me.ClassificaTInfoPan = New System.Windows.Forms.Panel()
        Me.ClassificaTInfo = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Classifica2 = New System.Windows.Forms.PictureBox()
        Me.Classifica2PilotaPan = New System.Windows.Forms.Panel()
        Me.Classifica2Pilota = New System.Windows.Forms.PictureBox()
        Me.Classifica2InfoPan = New System.Windows.Forms.Panel()
        Me.Classifica2Info = New System.Windows.Forms.PictureBox()
        Me.Giri = New System.Windows.Forms.PictureBox()
        Me.GiriTextPan = New System.Windows.Forms.Panel()
        Me.GiriText = New System.Windows.Forms.PictureBox()
        Me.SemaforoPan = New System.Windows.Forms.Panel()
        Me.Semaforo = New System.Windows.Forms.PictureBox()
        Me.RaceGap = New System.Windows.Forms.PictureBox()
        Me.GapPilota1Pan = New System.Windows.Forms.Panel()
        Me.GapPilota1 = New System.Windows.Forms.PictureBox()
        Me.GapPilota2Pan = New System.Windows.Forms.Panel()
        Me.GapPilota2 = New System.Windows.Forms.PictureBox()
        Me.GapValPan = New System.Windows.Forms.Panel()
        Me.GapVal = New System.Windows.Forms.PictureBox()
        Me.GapPos1Pan = New System.Windows.Forms.Panel()
        Me.GapPos1 = New System.Windows.Forms.PictureBox()
        Me.GapPos2Pan = New System.Windows.Forms.Panel()
        Me.GapPos2 = New System.Windows.Forms.PictureBox()
        Me.PastGap = New System.Windows.Forms.PictureBox()
        Me.PastGapTextPan = New System.Windows.Forms.Panel()
        Me.PastGapText = New System.Windows.Forms.PictureBox()
        Me.Monitor = New System.Windows.Forms.PictureBox()
        Me.LivePPan = New System.Windows.Forms.Panel()
        Me.LiveP = New System.Windows.Forms.PictureBox()
        Me.LiveNamePan = New System.Windows.Forms.Panel()
        Me.LiveName = New System.Windows.Forms.PictureBox()
        Me.LiveBestPan = New System.Windows.Forms.Panel()
        Me.LiveBest = New System.Windows.Forms.PictureBox()
        Me.LiveGapPan = New System.Windows.Forms.Panel()
        Me.LiveGap = New System.Windows.Forms.PictureBox()
        Me.LiveS1Pan = New System.Windows.Forms.Panel()
        Me.LiveS1 = New System.Windows.Forms.PictureBox()
        Me.LiveS2Pan = New System.Windows.Forms.Panel()
        Me.LiveS2 = New System.Windows.Forms.PictureBox()
        Me.LiveS3Pan = New System.Windows.Forms.Panel()
        Me.LiveS3 = New System.Windows.Forms.PictureBox()
        Me.LiveLapsPan = New System.Windows.Forms.Panel()
        Me.LiveLaps = New System.Windows.Forms.PictureBox()
        Me.LiveMphPan = New System.Windows.Forms.Panel()
        Me.LiveMph = New System.Windows.Forms.PictureBox()
        Me.Current = New System.Windows.Forms.PictureBox()
        Me.QDriverPan = New System.Windows.Forms.Panel()
        Me.QDriver = New System.Windows.Forms.PictureBox()
        Me.QCurPan = New System.Windows.Forms.Panel()
        Me.QCur = New System.Windows.Forms.PictureBox()
        Me.QGap = New System.Windows.Forms.PictureBox()
        Me.QGapTxtPan = New System.Windows.Forms.Panel()
        Me.QGapTxt = New System.Windows.Forms.PictureBox()
        Me.ImageInterm = New System.Windows.Forms.PictureBox()
        Me.IntermPan = New System.Windows.Forms.Panel()
        Me.Interm = New System.Windows.Forms.PictureBox()
        Me.ImagePole = New System.Windows.Forms.PictureBox()
        Me.QDriverPolePan = New System.Windows.Forms.Panel()
        Me.QDriverPole = New System.Windows.Forms.PictureBox()
        Me.QTimePolePan = New System.Windows.Forms.Panel()
        Me.QTimePole = New System.Windows.Forms.PictureBox()
        Me.ImageSpeedT = New System.Windows.Forms.PictureBox()
        Me.SpeedCuPan = New System.Windows.Forms.Panel()
        Me.SpeedCu = New System.Windows.Forms.PictureBox()
        Me.SpeedToPan = New System.Windows.Forms.Panel()
        Me.SpeedTo = New System.Windows.Forms.PictureBox()
        Me.SpeedPan.SuspendLayout()
        CType(Me.Speed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.revMeter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GearsPan.SuspendLayout()
        CType(Me.Gears, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FuelPan.SuspendLayout()
        CType(Me.Fuel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MPHPan.SuspendLayout()
        CType(Me.MPH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gMeter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gForcePan.SuspendLayout()
        CType(Me.gForce, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ThrottlePan.SuspendLayout()
        CType(Me.Throttle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BrakePan.SuspendLayout()
        CType(Me.Brake, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CanaleTV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogoCamp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoPilotaTeam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PosizionePan.SuspendLayout()
        CType(Me.Posizione, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TestPilotaPan.SuspendLayout()
        CType(Me.TestPilota, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.testTeamPan.SuspendLayout()
        CType(Me.testTeam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoVarie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InfoVarieDesPan.SuspendLayout()
        CType(Me.InfoVarieDes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InfoVarieValPan.SuspendLayout()
        CType(Me.InfoVarieVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Winner, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WinnerTempoPan.SuspendLayout()
        CType(Me.WinnerTempo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WinnerKmPan.SuspendLayout()
        CType(Me.WinnerKm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WinnerKmhPan.SuspendLayout()
        CType(Me.WinnerKmh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassificaT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClassificaTTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClassificaTPilotaPan.SuspendLayout()
        CType(Me.ClassificaTPilota, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClassificaTInfoPan.SuspendLayout()
        CType(Me.ClassificaTInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Classifica2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Classifica2PilotaPan.SuspendLayout()
        CType(Me.Classifica2Pilota, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Classifica2InfoPan.SuspendLayout()
        CType(Me.Classifica2Info, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Giri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GiriTextPan.SuspendLayout()
        CType(Me.GiriText, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SemaforoPan.SuspendLayout()
        CType(Me.Semaforo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RaceGap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GapPilota1Pan.SuspendLayout()
        CType(Me.GapPilota1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GapPilota2Pan.SuspendLayout()
        CType(Me.GapPilota2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GapValPan.SuspendLayout()
        CType(Me.GapVal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GapPos1Pan.SuspendLayout()
        CType(Me.GapPos1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GapPos2Pan.SuspendLayout()
        CType(Me.GapPos2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PastGap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PastGapTextPan.SuspendLayout()
        CType(Me.PastGapText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Monitor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LivePPan.SuspendLayout()
        CType(Me.LiveP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LiveNamePan.SuspendLayout()
        CType(Me.LiveName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LiveBestPan.SuspendLayout()
        CType(Me.LiveBest, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LiveGapPan.SuspendLayout()
        CType(Me.LiveGap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LiveS1Pan.SuspendLayout()
        CType(Me.LiveS1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LiveS2Pan.SuspendLayout()
        CType(Me.LiveS2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LiveS3Pan.SuspendLayout()
        CType(Me.LiveS3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LiveLapsPan.SuspendLayout()
        CType(Me.LiveLaps, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LiveMphPan.SuspendLayout()
        CType(Me.LiveMph, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Current, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QDriverPan.SuspendLayout()
        CType(Me.QDriver, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QCurPan.SuspendLayout()
        CType(Me.QCur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QGap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QGapTxtPan.SuspendLayout()
        CType(Me.QGapTxt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageInterm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IntermPan.SuspendLayout()
        CType(Me.Interm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImagePole, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QDriverPolePan.SuspendLayout()
        CType(Me.QDriverPole, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QTimePolePan.SuspendLayout()
        CType(Me.QTimePole, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageSpeedT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpeedCuPan.SuspendLayout()
        CType(Me.SpeedCu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SpeedToPan.SuspendLayout()
        CType(Me.SpeedTo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SpeedPan
        '
        Me.SpeedPan.BackColor = System.Drawing.Color.Transparent
        Me.SpeedPan.Controls.Add(Me.Speed)
        Me.SpeedPan.Location = New System.Drawing.Point(1, 1)
        Me.SpeedPan.Name = "SpeedPan"
        Me.SpeedPan.Size = New System.Drawing.Size(32, 35)
        Me.SpeedPan.TabIndex = 10
        '
        'Speed
        '
        Me.Speed.BackColor = System.Drawing.Color.Transparent
        Me.Speed.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Speed.Location = New System.Drawing.Point(10, 10)
        Me.Speed.Name = "Speed"
        Me.Speed.Size = New System.Drawing.Size(100, 100)
        Me.Speed.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Speed.TabIndex = 2
        Me.Speed.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(830, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 25)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "LabelX"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(919, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 25)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "LabelY"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(918, 724)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(87, 32)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "EXIT"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1", "2", "3"})
        Me.ComboBox1.Location = New System.Drawing.Point(836, 731)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(46, 21)
        Me.ComboBox1.TabIndex = 14
        Me.ComboBox1.Text = "1"
        '
        'revMeter
        '
        Me.revMeter.BackColor = System.Drawing.Color.Transparent
        Me.revMeter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.revMeter.Location = New System.Drawing.Point(462, 334)
        Me.revMeter.Name = "revMeter"
        Me.revMeter.Size = New System.Drawing.Size(0, 0)
        Me.revMeter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.revMeter.TabIndex = 15
        Me.revMeter.TabStop = False
        '
        'TB
        '
        Me.TB.BackColor = System.Drawing.Color.Transparent
        Me.TB.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TB.Location = New System.Drawing.Point(512, 384)
        Me.TB.Name = "TB"
        Me.TB.Size = New System.Drawing.Size(0, 0)
        Me.TB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TB.TabIndex = 16
        Me.TB.TabStop = False
        '
        'GearsPan
        '
        Me.GearsPan.BackColor = System.Drawing.Color.Transparent
        Me.GearsPan.Controls.Add(Me.Gears)
        Me.GearsPan.Location = New System.Drawing.Point(331, 270)
        Me.GearsPan.Name = "GearsPan"
        Me.GearsPan.Size = New System.Drawing.Size(32, 35)
        Me.GearsPan.TabIndex = 17
        '
        'Gears
        '
        Me.Gears.BackColor = System.Drawing.Color.Transparent
        Me.Gears.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Gears.Location = New System.Drawing.Point(-34, -33)
        Me.Gears.Name = "Gears"
        Me.Gears.Size = New System.Drawing.Size(100, 100)
        Me.Gears.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Gears.TabIndex = 4
        Me.Gears.TabStop = False
        '
        'FuelPan
        '
        Me.FuelPan.BackColor = System.Drawing.Color.Transparent
        Me.FuelPan.Controls.Add(Me.Fuel)
        Me.FuelPan.Location = New System.Drawing.Point(403, 293)
        Me.FuelPan.Name = "FuelPan"
        Me.FuelPan.Size = New System.Drawing.Size(32, 35)
        Me.FuelPan.TabIndex = 18
        '
        'Fuel
        '
        Me.Fuel.BackColor = System.Drawing.Color.Transparent
        Me.Fuel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Fuel.Location = New System.Drawing.Point(-34, -33)
        Me.Fuel.Name = "Fuel"
        Me.Fuel.Size = New System.Drawing.Size(100, 100)
        Me.Fuel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Fuel.TabIndex = 4
        Me.Fuel.TabStop = False
        '
        'MPHPan
        '
        Me.MPHPan.BackColor = System.Drawing.Color.Transparent
        Me.MPHPan.Controls.Add(Me.MPH)
        Me.MPHPan.Location = New System.Drawing.Point(496, 367)
        Me.MPHPan.Name = "MPHPan"
        Me.MPHPan.Size = New System.Drawing.Size(32, 35)
        Me.MPHPan.TabIndex = 19
        '
        'MPH
        '
        Me.MPH.BackColor = System.Drawing.Color.Transparent
        Me.MPH.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MPH.Location = New System.Drawing.Point(10, 10)
        Me.MPH.Name = "MPH"
        Me.MPH.Size = New System.Drawing.Size(100, 100)
        Me.MPH.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MPH.TabIndex = 2
        Me.MPH.TabStop = False
        '
        'gMeter
        '
        Me.gMeter.BackColor = System.Drawing.Color.Transparent
        Me.gMeter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.gMeter.Location = New System.Drawing.Point(462, 334)
        Me.gMeter.Name = "gMeter"
        Me.gMeter.Size = New System.Drawing.Size(100, 100)
        Me.gMeter.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gMeter.TabIndex = 20
        Me.gMeter.TabStop = False
        '
        'gForcePan
        '
        Me.gForcePan.BackColor = System.Drawing.Color.Transparent
        Me.gForcePan.Controls.Add(Me.gForce)
        Me.gForcePan.Location = New System.Drawing.Point(504, 375)
        Me.gForcePan.Name = "gForcePan"
        Me.gForcePan.Size = New System.Drawing.Size(32, 35)
        Me.gForcePan.TabIndex = 22
        '
        'gForce
        '
        Me.gForce.BackColor = System.Drawing.Color.Transparent
        Me.gForce.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.gForce.Location = New System.Drawing.Point(10, 10)
        Me.gForce.Name = "gForce"
        Me.gForce.Size = New System.Drawing.Size(100, 100)
        Me.gForce.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.gForce.TabIndex = 2
        Me.gForce.TabStop = False
        '
        'ThrottlePan
        '
        Me.ThrottlePan.BackColor = System.Drawing.Color.Transparent
        Me.ThrottlePan.Controls.Add(Me.Throttle)
        Me.ThrottlePan.Location = New System.Drawing.Point(512, 383)
        Me.ThrottlePan.Name = "ThrottlePan"
        Me.ThrottlePan.Size = New System.Drawing.Size(32, 35)
        Me.ThrottlePan.TabIndex = 23
        '
        'Throttle
        '
        Me.Throttle.BackColor = System.Drawing.Color.Transparent
        Me.Throttle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Throttle.Location = New System.Drawing.Point(10, 10)
        Me.Throttle.Name = "Throttle"
        Me.Throttle.Size = New System.Drawing.Size(100, 100)
        Me.Throttle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Throttle.TabIndex = 2
        Me.Throttle.TabStop = False
        '
        'BrakePan
        '
        Me.BrakePan.BackColor = System.Drawing.Color.Transparent
        Me.BrakePan.Controls.Add(Me.Brake)
        Me.BrakePan.Location = New System.Drawing.Point(520, 391)
        Me.BrakePan.Name = "BrakePan"
        Me.BrakePan.Size = New System.Drawing.Size(32, 35)
        Me.BrakePan.TabIndex = 24
        '
        'Brake
        '
        Me.Brake.BackColor = System.Drawing.Color.Transparent
        Me.Brake.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Brake.Location = New System.Drawing.Point(10, 10)
        Me.Brake.Name = "Brake"
        Me.Brake.Size = New System.Drawing.Size(100, 100)
        Me.Brake.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Brake.TabIndex = 2
        Me.Brake.TabStop = False
        '
        'CanaleTV
        '
        Me.CanaleTV.BackColor = System.Drawing.Color.Transparent
        Me.CanaleTV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CanaleTV.Location = New System.Drawing.Point(471, 1021)
        Me.CanaleTV.Name = "CanaleTV"
        Me.CanaleTV.Size = New System.Drawing.Size(100, 100)
        Me.CanaleTV.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CanaleTV.TabIndex = 25
        Me.CanaleTV.TabStop = False
        '
        'LogoCamp
        '
        Me.LogoCamp.BackColor = System.Drawing.Color.Transparent
        Me.LogoCamp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.LogoCamp.Location = New System.Drawing.Point(470, 342)
        Me.LogoCamp.Name = "LogoCamp"
        Me.LogoCamp.Size = New System.Drawing.Size(100, 100)
        Me.LogoCamp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LogoCamp.TabIndex = 26
        Me.LogoCamp.TabStop = False
        '
        'InfoPilotaTeam
        '
        Me.InfoPilotaTeam.BackColor = System.Drawing.Color.Transparent
        Me.InfoPilotaTeam.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InfoPilotaTeam.Location = New System.Drawing.Point(478, 350)
        Me.InfoPilotaTeam.Name = "InfoPilotaTeam"
        Me.InfoPilotaTeam.Size = New System.Drawing.Size(100, 100)
        Me.InfoPilotaTeam.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.InfoPilotaTeam.TabIndex = 27
        Me.InfoPilotaTeam.TabStop = False
        '
        'PosizionePan
        '
        Me.PosizionePan.BackColor = System.Drawing.Color.Transparent
        Me.PosizionePan.Controls.Add(Me.Posizione)
        Me.PosizionePan.Location = New System.Drawing.Point(528, 399)
        Me.PosizionePan.Name = "PosizionePan"
        Me.PosizionePan.Size = New System.Drawing.Size(32, 35)
        Me.PosizionePan.TabIndex = 28
        '
        'Posizione
        '
        Me.Posizione.BackColor = System.Drawing.Color.Transparent
        Me.Posizione.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Posizione.Location = New System.Drawing.Point(10, 10)
        Me.Posizione.Name = "Posizione"
        Me.Posizione.Size = New System.Drawing.Size(100, 100)
        Me.Posizione.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Posizione.TabIndex = 2
        Me.Posizione.TabStop = False
        '
        'TestPilotaPan
        '
        Me.TestPilotaPan.BackColor = System.Drawing.Color.Transparent
        Me.TestPilotaPan.Controls.Add(Me.TestPilota)
        Me.TestPilotaPan.Location = New System.Drawing.Point(536, 407)
        Me.TestPilotaPan.Name = "TestPilotaPan"
        Me.TestPilotaPan.Size = New System.Drawing.Size(32, 35)
        Me.TestPilotaPan.TabIndex = 29
        '
        'TestPilota
        '
        Me.TestPilota.BackColor = System.Drawing.Color.Transparent
        Me.TestPilota.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TestPilota.Location = New System.Drawing.Point(10, 10)
        Me.TestPilota.Name = "TestPilota"
        Me.TestPilota.Size = New System.Drawing.Size(100, 100)
        Me.TestPilota.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TestPilota.TabIndex = 2
        Me.TestPilota.TabStop = False
        '
        'testTeamPan
        '
        Me.testTeamPan.BackColor = System.Drawing.Color.Transparent
        Me.testTeamPan.Controls.Add(Me.testTeam)
        Me.testTeamPan.Location = New System.Drawing.Point(544, 415)
        Me.testTeamPan.Name = "testTeamPan"
        Me.testTeamPan.Size = New System.Drawing.Size(32, 35)
        Me.testTeamPan.TabIndex = 30
        '
        'testTeam
        '
        Me.testTeam.BackColor = System.Drawing.Color.Transparent
        Me.testTeam.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.testTeam.Location = New System.Drawing.Point(10, 10)
        Me.testTeam.Name = "testTeam"
        Me.testTeam.Size = New System.Drawing.Size(100, 100)
        Me.testTeam.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.testTeam.TabIndex = 2
        Me.testTeam.TabStop = False
        '
        'InfoVarie
        '
        Me.InfoVarie.BackColor = System.Drawing.Color.Transparent
        Me.InfoVarie.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InfoVarie.Location = New System.Drawing.Point(486, 358)
        Me.InfoVarie.Name = "InfoVarie"
        Me.InfoVarie.Size = New System.Drawing.Size(100, 100)
        Me.InfoVarie.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.InfoVarie.TabIndex = 31
        Me.InfoVarie.TabStop = False
        '
        'InfoVarieDesPan
        '
        Me.InfoVarieDesPan.BackColor = System.Drawing.Color.Transparent
        Me.InfoVarieDesPan.Controls.Add(Me.InfoVarieDes)
        Me.InfoVarieDesPan.Location = New System.Drawing.Point(552, 423)
        Me.InfoVarieDesPan.Name = "InfoVarieDesPan"
        Me.InfoVarieDesPan.Size = New System.Drawing.Size(32, 35)
        Me.InfoVarieDesPan.TabIndex = 32
        '
        'InfoVarieDes
        '
        Me.InfoVarieDes.BackColor = System.Drawing.Color.Transparent
        Me.InfoVarieDes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InfoVarieDes.Location = New System.Drawing.Point(10, 10)
        Me.InfoVarieDes.Name = "InfoVarieDes"
        Me.InfoVarieDes.Size = New System.Drawing.Size(100, 100)
        Me.InfoVarieDes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.InfoVarieDes.TabIndex = 2
        Me.InfoVarieDes.TabStop = False
        '
        'InfoVarieValPan
        '
        Me.InfoVarieValPan.BackColor = System.Drawing.Color.Transparent
        Me.InfoVarieValPan.Controls.Add(Me.InfoVarieVal)
        Me.InfoVarieValPan.Location = New System.Drawing.Point(560, 431)
        Me.InfoVarieValPan.Name = "InfoVarieValPan"
        Me.InfoVarieValPan.Size = New System.Drawing.Size(32, 35)
        Me.InfoVarieValPan.TabIndex = 33
        '
        'InfoVarieVal
        '
        Me.InfoVarieVal.BackColor = System.Drawing.Color.Transparent
        Me.InfoVarieVal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InfoVarieVal.Location = New System.Drawing.Point(10, 10)
        Me.InfoVarieVal.Name = "InfoVarieVal"
        Me.InfoVarieVal.Size = New System.Drawing.Size(100, 100)
        Me.InfoVarieVal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.InfoVarieVal.TabIndex = 2
        Me.InfoVarieVal.TabStop = False
        '
        'Winner
        '
        Me.Winner.BackColor = System.Drawing.Color.Transparent
        Me.Winner.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Winner.Location = New System.Drawing.Point(494, 366)
        Me.Winner.Name = "Winner"
        Me.Winner.Size = New System.Drawing.Size(100, 100)
        Me.Winner.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Winner.TabIndex = 34
        Me.Winner.TabStop = False
        '
        'WinnerTempoPan
        '
        Me.WinnerTempoPan.BackColor = System.Drawing.Color.Transparent
        Me.WinnerTempoPan.Controls.Add(Me.WinnerTempo)
        Me.WinnerTempoPan.Location = New System.Drawing.Point(568, 439)
        Me.WinnerTempoPan.Name = "WinnerTempoPan"
        Me.WinnerTempoPan.Size = New System.Drawing.Size(32, 35)
        Me.WinnerTempoPan.TabIndex = 35
        '
        'WinnerTempo
        '
        Me.WinnerTempo.BackColor = System.Drawing.Color.Transparent
        Me.WinnerTempo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.WinnerTempo.Location = New System.Drawing.Point(10, 10)
        Me.WinnerTempo.Name = "WinnerTempo"
        Me.WinnerTempo.Size = New System.Drawing.Size(100, 100)
        Me.WinnerTempo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WinnerTempo.TabIndex = 2
        Me.WinnerTempo.TabStop = False
        '
        'WinnerKmPan
        '
        Me.WinnerKmPan.BackColor = System.Drawing.Color.Transparent
        Me.WinnerKmPan.Controls.Add(Me.WinnerKm)
        Me.WinnerKmPan.Location = New System.Drawing.Point(576, 447)
        Me.WinnerKmPan.Name = "WinnerKmPan"
        Me.WinnerKmPan.Size = New System.Drawing.Size(32, 35)
        Me.WinnerKmPan.TabIndex = 36
        '
        'WinnerKm
        '
        Me.WinnerKm.BackColor = System.Drawing.Color.Transparent
        Me.WinnerKm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.WinnerKm.Location = New System.Drawing.Point(10, 10)
        Me.WinnerKm.Name = "WinnerKm"
        Me.WinnerKm.Size = New System.Drawing.Size(100, 100)
        Me.WinnerKm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WinnerKm.TabIndex = 2
        Me.WinnerKm.TabStop = False
        '
        'WinnerKmhPan
        '
        Me.WinnerKmhPan.BackColor = System.Drawing.Color.Transparent
        Me.WinnerKmhPan.Controls.Add(Me.WinnerKmh)
        Me.WinnerKmhPan.Location = New System.Drawing.Point(584, 455)
        Me.WinnerKmhPan.Name = "WinnerKmhPan"
        Me.WinnerKmhPan.Size = New System.Drawing.Size(32, 35)
        Me.WinnerKmhPan.TabIndex = 37
        '
        'WinnerKmh
        '
        Me.WinnerKmh.BackColor = System.Drawing.Color.Transparent
        Me.WinnerKmh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.WinnerKmh.Location = New System.Drawing.Point(10, 10)
        Me.WinnerKmh.Name = "WinnerKmh"
        Me.WinnerKmh.Size = New System.Drawing.Size(100, 100)
        Me.WinnerKmh.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WinnerKmh.TabIndex = 2
        Me.WinnerKmh.TabStop = False
        '
        'ClassificaT
        '
        Me.ClassificaT.BackColor = System.Drawing.Color.Transparent
        Me.ClassificaT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClassificaT.Location = New System.Drawing.Point(502, 374)
        Me.ClassificaT.Name = "ClassificaT"
        Me.ClassificaT.Size = New System.Drawing.Size(100, 100)
        Me.ClassificaT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClassificaT.TabIndex = 38
        Me.ClassificaT.TabStop = False
        '
        'ClassificaTTime
        '
        Me.ClassificaTTime.BackColor = System.Drawing.Color.Transparent
        Me.ClassificaTTime.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClassificaTTime.Location = New System.Drawing.Point(510, 382)
        Me.ClassificaTTime.Name = "ClassificaTTime"
        Me.ClassificaTTime.Size = New System.Drawing.Size(100, 100)
        Me.ClassificaTTime.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClassificaTTime.TabIndex = 39
        Me.ClassificaTTime.TabStop = False
        '
        'ClassificaTPilotaPan
        '
        Me.ClassificaTPilotaPan.BackColor = System.Drawing.Color.Transparent
        Me.ClassificaTPilotaPan.Controls.Add(Me.ClassificaTPilota)
        Me.ClassificaTPilotaPan.Location = New System.Drawing.Point(592, 463)
        Me.ClassificaTPilotaPan.Name = "ClassificaTPilotaPan"
        Me.ClassificaTPilotaPan.Size = New System.Drawing.Size(32, 35)
        Me.ClassificaTPilotaPan.TabIndex = 40
        '
        'ClassificaTPilota
        '
        Me.ClassificaTPilota.BackColor = System.Drawing.Color.Transparent
        Me.ClassificaTPilota.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClassificaTPilota.Location = New System.Drawing.Point(10, 10)
        Me.ClassificaTPilota.Name = "ClassificaTPilota"
        Me.ClassificaTPilota.Size = New System.Drawing.Size(100, 100)
        Me.ClassificaTPilota.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClassificaTPilota.TabIndex = 2
        Me.ClassificaTPilota.TabStop = False
        '
        'ClassificaTInfoPan
        '
        Me.ClassificaTInfoPan.BackColor = System.Drawing.Color.Transparent
        Me.ClassificaTInfoPan.Controls.Add(Me.ClassificaTInfo)
        Me.ClassificaTInfoPan.Location = New System.Drawing.Point(600, 471)
        Me.ClassificaTInfoPan.Name = "ClassificaTInfoPan"
        Me.ClassificaTInfoPan.Size = New System.Drawing.Size(32, 35)
        Me.ClassificaTInfoPan.TabIndex = 41
        '
        'ClassificaTInfo
        '
        Me.ClassificaTInfo.BackColor = System.Drawing.Color.Transparent
        Me.ClassificaTInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClassificaTInfo.Location = New System.Drawing.Point(10, 10)
        Me.ClassificaTInfo.Name = "ClassificaTInfo"
        Me.ClassificaTInfo.Size = New System.Drawing.Size(100, 100)
        Me.ClassificaTInfo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ClassificaTInfo.TabIndex = 2
        Me.ClassificaTInfo.TabStop = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(918, 695)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(87, 23)
        Me.Button2.TabIndex = 42
        Me.Button2.Text = "Image"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Classifica2
        '
        Me.Classifica2.BackColor = System.Drawing.Color.Transparent
        Me.Classifica2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Classifica2.Location = New System.Drawing.Point(518, 390)
        Me.Classifica2.Name = "Classifica2"
        Me.Classifica2.Size = New System.Drawing.Size(100, 100)
        Me.Classifica2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Classifica2.TabIndex = 43
        Me.Classifica2.TabStop = False
        '
        'Classifica2PilotaPan
        '
        Me.Classifica2PilotaPan.BackColor = System.Drawing.Color.Transparent
        Me.Classifica2PilotaPan.Controls.Add(Me.Classifica2Pilota)
        Me.Classifica2PilotaPan.Location = New System.Drawing.Point(608, 479)
        Me.Classifica2PilotaPan.Name = "Classifica2PilotaPan"
        Me.Classifica2PilotaPan.Size = New System.Drawing.Size(32, 35)
        Me.Classifica2PilotaPan.TabIndex = 44
        '
        'Classifica2Pilota
        '
        Me.Classifica2Pilota.BackColor = System.Drawing.Color.Transparent
        Me.Classifica2Pilota.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Classifica2Pilota.Location = New System.Drawing.Point(10, 10)
        Me.Classifica2Pilota.Name = "Classifica2Pilota"
        Me.Classifica2Pilota.Size = New System.Drawing.Size(100, 100)
        Me.Classifica2Pilota.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Classifica2Pilota.TabIndex = 2
        Me.Classifica2Pilota.TabStop = False
        '
        'Classifica2InfoPan
        '
        Me.Classifica2InfoPan.BackColor = System.Drawing.Color.Transparent
        Me.Classifica2InfoPan.Controls.Add(Me.Classifica2Info)
        Me.Classifica2InfoPan.Location = New System.Drawing.Point(616, 487)
        Me.Classifica2InfoPan.Name = "Classifica2InfoPan"
        Me.Classifica2InfoPan.Size = New System.Drawing.Size(32, 35)
        Me.Classifica2InfoPan.TabIndex = 45
        '
        'Classifica2Info
        '
        Me.Classifica2Info.BackColor = System.Drawing.Color.Transparent
        Me.Classifica2Info.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Classifica2Info.Location = New System.Drawing.Point(10, 10)
        Me.Classifica2Info.Name = "Classifica2Info"
        Me.Classifica2Info.Size = New System.Drawing.Size(100, 100)
        Me.Classifica2Info.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Classifica2Info.TabIndex = 2
        Me.Classifica2Info.TabStop = False
        '
        'Giri
        '
        Me.Giri.BackColor = System.Drawing.Color.Transparent
        Me.Giri.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Giri.Location = New System.Drawing.Point(526, 398)
        Me.Giri.Name = "Giri"
        Me.Giri.Size = New System.Drawing.Size(100, 100)
        Me.Giri.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Giri.TabIndex = 46
        Me.Giri.TabStop = False
        '
        'GiriTextPan
        '
        Me.GiriTextPan.BackColor = System.Drawing.Color.Transparent
        Me.GiriTextPan.Controls.Add(Me.GiriText)
        Me.GiriTextPan.Location = New System.Drawing.Point(624, 495)
        Me.GiriTextPan.Name = "GiriTextPan"
        Me.GiriTextPan.Size = New System.Drawing.Size(32, 35)
        Me.GiriTextPan.TabIndex = 47
        '
        'GiriText
        '
        Me.GiriText.BackColor = System.Drawing.Color.Transparent
        Me.GiriText.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GiriText.Location = New System.Drawing.Point(10, 10)
        Me.GiriText.Name = "GiriText"
        Me.GiriText.Size = New System.Drawing.Size(100, 100)
        Me.GiriText.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GiriText.TabIndex = 2
        Me.GiriText.TabStop = False
        '
        'SemaforoPan
        '
        Me.SemaforoPan.BackColor = System.Drawing.Color.Transparent
        Me.SemaforoPan.Controls.Add(Me.Semaforo)
        Me.SemaforoPan.Location = New System.Drawing.Point(632, 503)
        Me.SemaforoPan.Name = "SemaforoPan"
        Me.SemaforoPan.Size = New System.Drawing.Size(32, 35)
        Me.SemaforoPan.TabIndex = 48
        '
        'Semaforo
        '
        Me.Semaforo.BackColor = System.Drawing.Color.Transparent
        Me.Semaforo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Semaforo.Location = New System.Drawing.Point(10, 10)
        Me.Semaforo.Name = "Semaforo"
        Me.Semaforo.Size = New System.Drawing.Size(100, 100)
        Me.Semaforo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Semaforo.TabIndex = 2
        Me.Semaforo.TabStop = False
        '
        'RaceGap
        '
        Me.RaceGap.BackColor = System.Drawing.Color.Transparent
        Me.RaceGap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.RaceGap.Location = New System.Drawing.Point(534, 406)
        Me.RaceGap.Name = "RaceGap"
        Me.RaceGap.Size = New System.Drawing.Size(100, 100)
        Me.RaceGap.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RaceGap.TabIndex = 49
        Me.RaceGap.TabStop = False
        '
        'GapPilota1Pan
        '
        Me.GapPilota1Pan.BackColor = System.Drawing.Color.Transparent
        Me.GapPilota1Pan.Controls.Add(Me.GapPilota1)
        Me.GapPilota1Pan.Location = New System.Drawing.Point(640, 511)
        Me.GapPilota1Pan.Name = "GapPilota1Pan"
        Me.GapPilota1Pan.Size = New System.Drawing.Size(32, 35)
        Me.GapPilota1Pan.TabIndex = 50
        '
        'GapPilota1
        '
        Me.GapPilota1.BackColor = System.Drawing.Color.Transparent
        Me.GapPilota1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GapPilota1.Location = New System.Drawing.Point(10, 10)
        Me.GapPilota1.Name = "GapPilota1"
        Me.GapPilota1.Size = New System.Drawing.Size(100, 100)
        Me.GapPilota1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GapPilota1.TabIndex = 2
        Me.GapPilota1.TabStop = False
        '
        'GapPilota2Pan
        '
        Me.GapPilota2Pan.BackColor = System.Drawing.Color.Transparent
        Me.GapPilota2Pan.Controls.Add(Me.GapPilota2)
        Me.GapPilota2Pan.Location = New System.Drawing.Point(648, 519)
        Me.GapPilota2Pan.Name = "GapPilota2Pan"
        Me.GapPilota2Pan.Size = New System.Drawing.Size(32, 35)
        Me.GapPilota2Pan.TabIndex = 51
        '
        'GapPilota2
        '
        Me.GapPilota2.BackColor = System.Drawing.Color.Transparent
        Me.GapPilota2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GapPilota2.Location = New System.Drawing.Point(10, 10)
        Me.GapPilota2.Name = "GapPilota2"
        Me.GapPilota2.Size = New System.Drawing.Size(100, 100)
        Me.GapPilota2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GapPilota2.TabIndex = 2
        Me.GapPilota2.TabStop = False
        '
        'GapValPan
        '
        Me.GapValPan.BackColor = System.Drawing.Color.Transparent
        Me.GapValPan.Controls.Add(Me.GapVal)
        Me.GapValPan.Location = New System.Drawing.Point(656, 527)
        Me.GapValPan.Name = "GapValPan"
        Me.GapValPan.Size = New System.Drawing.Size(32, 35)
        Me.GapValPan.TabIndex = 52
        '
        'GapVal
        '
        Me.GapVal.BackColor = System.Drawing.Color.Transparent
        Me.GapVal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GapVal.Location = New System.Drawing.Point(10, 10)
        Me.GapVal.Name = "GapVal"
        Me.GapVal.Size = New System.Drawing.Size(100, 100)
        Me.GapVal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GapVal.TabIndex = 2
        Me.GapVal.TabStop = False
        '
        'GapPos1Pan
        '
        Me.GapPos1Pan.BackColor = System.Drawing.Color.Transparent
        Me.GapPos1Pan.Controls.Add(Me.GapPos1)
        Me.GapPos1Pan.Location = New System.Drawing.Point(664, 535)
        Me.GapPos1Pan.Name = "GapPos1Pan"
        Me.GapPos1Pan.Size = New System.Drawing.Size(32, 35)
        Me.GapPos1Pan.TabIndex = 53
        '
        'GapPos1
        '
        Me.GapPos1.BackColor = System.Drawing.Color.Transparent
        Me.GapPos1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GapPos1.Location = New System.Drawing.Point(10, 10)
        Me.GapPos1.Name = "GapPos1"
        Me.GapPos1.Size = New System.Drawing.Size(100, 100)
        Me.GapPos1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GapPos1.TabIndex = 2
        Me.GapPos1.TabStop = False
        '
        'GapPos2Pan
        '
        Me.GapPos2Pan.BackColor = System.Drawing.Color.Transparent
        Me.GapPos2Pan.Controls.Add(Me.GapPos2)
        Me.GapPos2Pan.Location = New System.Drawing.Point(672, 543)
        Me.GapPos2Pan.Name = "GapPos2Pan"
        Me.GapPos2Pan.Size = New System.Drawing.Size(32, 35)
        Me.GapPos2Pan.TabIndex = 54
        '
        'GapPos2
        '
        Me.GapPos2.BackColor = System.Drawing.Color.Transparent
        Me.GapPos2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GapPos2.Location = New System.Drawing.Point(10, 10)
        Me.GapPos2.Name = "GapPos2"
        Me.GapPos2.Size = New System.Drawing.Size(100, 100)
        Me.GapPos2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GapPos2.TabIndex = 2
        Me.GapPos2.TabStop = False
        '
        'PastGap
        '
        Me.PastGap.BackColor = System.Drawing.Color.Transparent
        Me.PastGap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PastGap.Location = New System.Drawing.Point(542, 414)
        Me.PastGap.Name = "PastGap"
        Me.PastGap.Size = New System.Drawing.Size(100, 100)
        Me.PastGap.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PastGap.TabIndex = 55
        Me.PastGap.TabStop = False
        '
        'PastGapTextPan
        '
        Me.PastGapTextPan.BackColor = System.Drawing.Color.Transparent
        Me.PastGapTextPan.Controls.Add(Me.PastGapText)
        Me.PastGapTextPan.Location = New System.Drawing.Point(680, 551)
        Me.PastGapTextPan.Name = "PastGapTextPan"
        Me.PastGapTextPan.Size = New System.Drawing.Size(32, 35)
        Me.PastGapTextPan.TabIndex = 56
        '
        'PastGapText
        '
        Me.PastGapText.BackColor = System.Drawing.Color.Transparent
        Me.PastGapText.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PastGapText.Location = New System.Drawing.Point(10, 10)
        Me.PastGapText.Name = "PastGapText"
        Me.PastGapText.Size = New System.Drawing.Size(100, 100)
        Me.PastGapText.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PastGapText.TabIndex = 2
        Me.PastGapText.TabStop = False
        '
        'Monitor
        '
        Me.Monitor.BackColor = System.Drawing.Color.Transparent
        Me.Monitor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Monitor.Location = New System.Drawing.Point(550, 422)
        Me.Monitor.Name = "Monitor"
        Me.Monitor.Size = New System.Drawing.Size(100, 100)
        Me.Monitor.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Monitor.TabIndex = 57
        Me.Monitor.TabStop = False
        '
        'LivePPan
        '
        Me.LivePPan.BackColor = System.Drawing.Color.Transparent
        Me.LivePPan.Controls.Add(Me.LiveP)
        Me.LivePPan.Location = New System.Drawing.Point(688, 559)
        Me.LivePPan.Name = "LivePPan"
        Me.LivePPan.Size = New System.Drawing.Size(32, 35)
        Me.LivePPan.TabIndex = 58
        '
        'LiveP
        '
        Me.LiveP.BackColor = System.Drawing.Color.Transparent
        Me.LiveP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.LiveP.Location = New System.Drawing.Point(10, 10)
        Me.LiveP.Name = "LiveP"
        Me.LiveP.Size = New System.Drawing.Size(100, 100)
        Me.LiveP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LiveP.TabIndex = 2
        Me.LiveP.TabStop = False
        '
        'LiveNamePan
        '
        Me.LiveNamePan.BackColor = System.Drawing.Color.Transparent
        Me.LiveNamePan.Controls.Add(Me.LiveName)
        Me.LiveNamePan.Location = New System.Drawing.Point(79, 76)
        Me.LiveNamePan.Name = "LiveNamePan"
        Me.LiveNamePan.Size = New System.Drawing.Size(32, 35)
        Me.LiveNamePan.TabIndex = 11
        '
        'LiveName
        '
        Me.LiveName.BackColor = System.Drawing.Color.Transparent
        Me.LiveName.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.LiveName.Location = New System.Drawing.Point(10, 10)
        Me.LiveName.Name = "LiveName"
        Me.LiveName.Size = New System.Drawing.Size(100, 100)
        Me.LiveName.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LiveName.TabIndex = 2
        Me.LiveName.TabStop = False
        '
        'LiveBestPan
        '
        Me.LiveBestPan.BackColor = System.Drawing.Color.Transparent
        Me.LiveBestPan.Controls.Add(Me.LiveBest)
        Me.LiveBestPan.Location = New System.Drawing.Point(696, 567)
        Me.LiveBestPan.Name = "LiveBestPan"
        Me.LiveBestPan.Size = New System.Drawing.Size(32, 35)
        Me.LiveBestPan.TabIndex = 59
        '
        'LiveBest
        '
        Me.LiveBest.BackColor = System.Drawing.Color.Transparent
        Me.LiveBest.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.LiveBest.Location = New System.Drawing.Point(10, 10)
        Me.LiveBest.Name = "LiveBest"
        Me.LiveBest.Size = New System.Drawing.Size(100, 100)
        Me.LiveBest.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LiveBest.TabIndex = 2
        Me.LiveBest.TabStop = False
        '
        'LiveGapPan
        '
        Me.LiveGapPan.BackColor = System.Drawing.Color.Transparent
        Me.LiveGapPan.Controls.Add(Me.LiveGap)
        Me.LiveGapPan.Location = New System.Drawing.Point(704, 575)
        Me.LiveGapPan.Name = "LiveGapPan"
        Me.LiveGapPan.Size = New System.Drawing.Size(32, 35)
        Me.LiveGapPan.TabIndex = 60
        '
        'LiveGap
        '
        Me.LiveGap.BackColor = System.Drawing.Color.Transparent
        Me.LiveGap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.LiveGap.Location = New System.Drawing.Point(10, 10)
        Me.LiveGap.Name = "LiveGap"
        Me.LiveGap.Size = New System.Drawing.Size(100, 100)
        Me.LiveGap.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LiveGap.TabIndex = 2
        Me.LiveGap.TabStop = False
        '
        'LiveS1Pan
        '
        Me.LiveS1Pan.BackColor = System.Drawing.Color.Transparent
        Me.LiveS1Pan.Controls.Add(Me.LiveS1)
        Me.LiveS1Pan.Location = New System.Drawing.Point(712, 583)
        Me.LiveS1Pan.Name = "LiveS1Pan"
        Me.LiveS1Pan.Size = New System.Drawing.Size(32, 35)
        Me.LiveS1Pan.TabIndex = 61
        '
        'LiveS1
        '
        Me.LiveS1.BackColor = System.Drawing.Color.Transparent
        Me.LiveS1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.LiveS1.Location = New System.Drawing.Point(10, 10)
        Me.LiveS1.Name = "LiveS1"
        Me.LiveS1.Size = New System.Drawing.Size(100, 100)
        Me.LiveS1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LiveS1.TabIndex = 2
        Me.LiveS1.TabStop = False
        '
        'LiveS2Pan
        '
        Me.LiveS2Pan.BackColor = System.Drawing.Color.Transparent
        Me.LiveS2Pan.Controls.Add(Me.LiveS2)
        Me.LiveS2Pan.Location = New System.Drawing.Point(720, 591)
        Me.LiveS2Pan.Name = "LiveS2Pan"
        Me.LiveS2Pan.Size = New System.Drawing.Size(32, 35)
        Me.LiveS2Pan.TabIndex = 62
        '
        'LiveS2
        '
        Me.LiveS2.BackColor = System.Drawing.Color.Transparent
        Me.LiveS2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.LiveS2.Location = New System.Drawing.Point(10, 10)
        Me.LiveS2.Name = "LiveS2"
        Me.LiveS2.Size = New System.Drawing.Size(100, 100)
        Me.LiveS2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LiveS2.TabIndex = 2
        Me.LiveS2.TabStop = False
        '
        'LiveS3Pan
        '
        Me.LiveS3Pan.BackColor = System.Drawing.Color.Transparent
        Me.LiveS3Pan.Controls.Add(Me.LiveS3)
        Me.LiveS3Pan.Location = New System.Drawing.Point(728, 599)
        Me.LiveS3Pan.Name = "LiveS3Pan"
        Me.LiveS3Pan.Size = New System.Drawing.Size(32, 35)
        Me.LiveS3Pan.TabIndex = 63
        '
        'LiveS3
        '
        Me.LiveS3.BackColor = System.Drawing.Color.Transparent
        Me.LiveS3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.LiveS3.Location = New System.Drawing.Point(10, 10)
        Me.LiveS3.Name = "LiveS3"
        Me.LiveS3.Size = New System.Drawing.Size(100, 100)
        Me.LiveS3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LiveS3.TabIndex = 2
        Me.LiveS3.TabStop = False
        '
        'LiveLapsPan
        '
        Me.LiveLapsPan.BackColor = System.Drawing.Color.Transparent
        Me.LiveLapsPan.Controls.Add(Me.LiveLaps)
        Me.LiveLapsPan.Location = New System.Drawing.Point(736, 607)
        Me.LiveLapsPan.Name = "LiveLapsPan"
        Me.LiveLapsPan.Size = New System.Drawing.Size(32, 35)
        Me.LiveLapsPan.TabIndex = 64
        '
        'LiveLaps
        '
        Me.LiveLaps.BackColor = System.Drawing.Color.Transparent
        Me.LiveLaps.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.LiveLaps.Location = New System.Drawing.Point(10, 10)
        Me.LiveLaps.Name = "LiveLaps"
        Me.LiveLaps.Size = New System.Drawing.Size(100, 100)
        Me.LiveLaps.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LiveLaps.TabIndex = 2
        Me.LiveLaps.TabStop = False
        '
        'LiveMphPan
        '
        Me.LiveMphPan.BackColor = System.Drawing.Color.Transparent
        Me.LiveMphPan.Controls.Add(Me.LiveMph)
        Me.LiveMphPan.Location = New System.Drawing.Point(744, 615)
        Me.LiveMphPan.Name = "LiveMphPan"
        Me.LiveMphPan.Size = New System.Drawing.Size(32, 35)
        Me.LiveMphPan.TabIndex = 65
        '
        'LiveMph
        '
        Me.LiveMph.BackColor = System.Drawing.Color.Transparent
        Me.LiveMph.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.LiveMph.Location = New System.Drawing.Point(10, 10)
        Me.LiveMph.Name = "LiveMph"
        Me.LiveMph.Size = New System.Drawing.Size(100, 100)
        Me.LiveMph.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LiveMph.TabIndex = 2
        Me.LiveMph.TabStop = False
        '
        'Current
        '
        Me.Current.BackColor = System.Drawing.Color.Transparent
        Me.Current.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Current.Location = New System.Drawing.Point(558, 430)
        Me.Current.Name = "Current"
        Me.Current.Size = New System.Drawing.Size(100, 100)
        Me.Current.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Current.TabIndex = 66
        Me.Current.TabStop = False
        '
        'QDriverPan
        '
        Me.QDriverPan.BackColor = System.Drawing.Color.Transparent
        Me.QDriverPan.Controls.Add(Me.QDriver)
        Me.QDriverPan.Location = New System.Drawing.Point(752, 623)
        Me.QDriverPan.Name = "QDriverPan"
        Me.QDriverPan.Size = New System.Drawing.Size(32, 35)
        Me.QDriverPan.TabIndex = 67
        '
        'QDriver
        '
        Me.QDriver.BackColor = System.Drawing.Color.Transparent
        Me.QDriver.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.QDriver.Location = New System.Drawing.Point(10, 10)
        Me.QDriver.Name = "QDriver"
        Me.QDriver.Size = New System.Drawing.Size(100, 100)
        Me.QDriver.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.QDriver.TabIndex = 2
        Me.QDriver.TabStop = False
        '
        'QCurPan
        '
        Me.QCurPan.BackColor = System.Drawing.Color.Transparent
        Me.QCurPan.Controls.Add(Me.QCur)
        Me.QCurPan.Location = New System.Drawing.Point(760, 631)
        Me.QCurPan.Name = "QCurPan"
        Me.QCurPan.Size = New System.Drawing.Size(32, 35)
        Me.QCurPan.TabIndex = 68
        '
        'QCur
        '
        Me.QCur.BackColor = System.Drawing.Color.Transparent
        Me.QCur.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.QCur.Location = New System.Drawing.Point(10, 10)
        Me.QCur.Name = "QCur"
        Me.QCur.Size = New System.Drawing.Size(100, 100)
        Me.QCur.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.QCur.TabIndex = 2
        Me.QCur.TabStop = False
        '
        'QGap
        '
        Me.QGap.BackColor = System.Drawing.Color.Transparent
        Me.QGap.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.QGap.Location = New System.Drawing.Point(566, 438)
        Me.QGap.Name = "QGap"
        Me.QGap.Size = New System.Drawing.Size(100, 100)
        Me.QGap.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.QGap.TabIndex = 69
        Me.QGap.TabStop = False
        '
        'QGapTxtPan
        '
        Me.QGapTxtPan.BackColor = System.Drawing.Color.Transparent
        Me.QGapTxtPan.Controls.Add(Me.QGapTxt)
        Me.QGapTxtPan.Location = New System.Drawing.Point(768, 639)
        Me.QGapTxtPan.Name = "QGapTxtPan"
        Me.QGapTxtPan.Size = New System.Drawing.Size(32, 35)
        Me.QGapTxtPan.TabIndex = 70
        '
        'QGapTxt
        '
        Me.QGapTxt.BackColor = System.Drawing.Color.Transparent
        Me.QGapTxt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.QGapTxt.Location = New System.Drawing.Point(10, 10)
        Me.QGapTxt.Name = "QGapTxt"
        Me.QGapTxt.Size = New System.Drawing.Size(100, 100)
        Me.QGapTxt.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.QGapTxt.TabIndex = 2
        Me.QGapTxt.TabStop = False
        '
        'ImageInterm
        '
        Me.ImageInterm.BackColor = System.Drawing.Color.Transparent
        Me.ImageInterm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ImageInterm.Location = New System.Drawing.Point(574, 446)
        Me.ImageInterm.Name = "ImageInterm"
        Me.ImageInterm.Size = New System.Drawing.Size(100, 100)
        Me.ImageInterm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ImageInterm.TabIndex = 71
        Me.ImageInterm.TabStop = False
        '
        'IntermPan
        '
        Me.IntermPan.BackColor = System.Drawing.Color.Transparent
        Me.IntermPan.Controls.Add(Me.Interm)
        Me.IntermPan.Location = New System.Drawing.Point(776, 647)
        Me.IntermPan.Name = "IntermPan"
        Me.IntermPan.Size = New System.Drawing.Size(32, 35)
        Me.IntermPan.TabIndex = 72
        '
        'Interm
        '
        Me.Interm.BackColor = System.Drawing.Color.Transparent
        Me.Interm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Interm.Location = New System.Drawing.Point(10, 10)
        Me.Interm.Name = "Interm"
        Me.Interm.Size = New System.Drawing.Size(100, 100)
        Me.Interm.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Interm.TabIndex = 2
        Me.Interm.TabStop = False
        '
        'ImagePole
        '
        Me.ImagePole.BackColor = System.Drawing.Color.Transparent
        Me.ImagePole.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ImagePole.Location = New System.Drawing.Point(582, 454)
        Me.ImagePole.Name = "ImagePole"
        Me.ImagePole.Size = New System.Drawing.Size(100, 100)
        Me.ImagePole.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ImagePole.TabIndex = 73
        Me.ImagePole.TabStop = False
        '
        'QDriverPolePan
        '
        Me.QDriverPolePan.BackColor = System.Drawing.Color.Transparent
        Me.QDriverPolePan.Controls.Add(Me.QDriverPole)
        Me.QDriverPolePan.Location = New System.Drawing.Point(784, 655)
        Me.QDriverPolePan.Name = "QDriverPolePan"
        Me.QDriverPolePan.Size = New System.Drawing.Size(32, 35)
        Me.QDriverPolePan.TabIndex = 74
        '
        'QDriverPole
        '
        Me.QDriverPole.BackColor = System.Drawing.Color.Transparent
        Me.QDriverPole.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.QDriverPole.Location = New System.Drawing.Point(10, 10)
        Me.QDriverPole.Name = "QDriverPole"
        Me.QDriverPole.Size = New System.Drawing.Size(100, 100)
        Me.QDriverPole.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.QDriverPole.TabIndex = 2
        Me.QDriverPole.TabStop = False
        '
        'QTimePolePan
        '
        Me.QTimePolePan.BackColor = System.Drawing.Color.Transparent
        Me.QTimePolePan.Controls.Add(Me.QTimePole)
        Me.QTimePolePan.Location = New System.Drawing.Point(792, 663)
        Me.QTimePolePan.Name = "QTimePolePan"
        Me.QTimePolePan.Size = New System.Drawing.Size(32, 35)
        Me.QTimePolePan.TabIndex = 75
        '
        'QTimePole
        '
        Me.QTimePole.BackColor = System.Drawing.Color.Transparent
        Me.QTimePole.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.QTimePole.Location = New System.Drawing.Point(10, 10)
        Me.QTimePole.Name = "QTimePole"
        Me.QTimePole.Size = New System.Drawing.Size(100, 100)
        Me.QTimePole.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.QTimePole.TabIndex = 2
        Me.QTimePole.TabStop = False
        '
        'ImageSpeedT
        '
        Me.ImageSpeedT.BackColor = System.Drawing.Color.Transparent
        Me.ImageSpeedT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ImageSpeedT.Location = New System.Drawing.Point(590, 462)
        Me.ImageSpeedT.Name = "ImageSpeedT"
        Me.ImageSpeedT.Size = New System.Drawing.Size(100, 100)
        Me.ImageSpeedT.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ImageSpeedT.TabIndex = 76
        Me.ImageSpeedT.TabStop = False
        '
        'SpeedCuPan
        '
        Me.SpeedCuPan.BackColor = System.Drawing.Color.Transparent
        Me.SpeedCuPan.Controls.Add(Me.SpeedCu)
        Me.SpeedCuPan.Location = New System.Drawing.Point(800, 671)
        Me.SpeedCuPan.Name = "SpeedCuPan"
        Me.SpeedCuPan.Size = New System.Drawing.Size(32, 35)
        Me.SpeedCuPan.TabIndex = 77
        '
        'SpeedCu
        '
        Me.SpeedCu.BackColor = System.Drawing.Color.Transparent
        Me.SpeedCu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SpeedCu.Location = New System.Drawing.Point(10, 10)
        Me.SpeedCu.Name = "SpeedCu"
        Me.SpeedCu.Size = New System.Drawing.Size(100, 100)
        Me.SpeedCu.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SpeedCu.TabIndex = 2
        Me.SpeedCu.TabStop = False
        '
        'SpeedToPan
        '
        Me.SpeedToPan.BackColor = System.Drawing.Color.Transparent
        Me.SpeedToPan.Controls.Add(Me.SpeedTo)
        Me.SpeedToPan.Location = New System.Drawing.Point(808, 679)
        Me.SpeedToPan.Name = "SpeedToPan"
        Me.SpeedToPan.Size = New System.Drawing.Size(32, 35)
        Me.SpeedToPan.TabIndex = 78
        '
        'SpeedTo
        '
        Me.SpeedTo.BackColor = System.Drawing.Color.Transparent
        Me.SpeedTo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.SpeedTo.Location = New System.Drawing.Point(10, 10)
        Me.SpeedTo.Name = "SpeedTo"
        Me.SpeedTo.Size = New System.Drawing.Size(100, 100)
        Me.SpeedTo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SpeedTo.TabIndex = 2
        Me.SpeedTo.TabStop = False
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.PosizionePan)
        Me.Controls.Add(Me.SpeedToPan)
        Me.Controls.Add(Me.SpeedCuPan)
        Me.Controls.Add(Me.ImageSpeedT)
        Me.Controls.Add(Me.QTimePolePan)
        Me.Controls.Add(Me.QDriverPolePan)
        Me.Controls.Add(Me.ImagePole)
        Me.Controls.Add(Me.IntermPan)
        Me.Controls.Add(Me.ImageInterm)
        Me.Controls.Add(Me.QGapTxtPan)
        Me.Controls.Add(Me.QGap)
        Me.Controls.Add(Me.QCurPan)
        Me.Controls.Add(Me.QDriverPan)
        Me.Controls.Add(Me.Current)
        Me.Controls.Add(Me.LiveMphPan)
        Me.Controls.Add(Me.LiveLapsPan)
        Me.Controls.Add(Me.LiveS3Pan)
        Me.Controls.Add(Me.LiveS2Pan)
        Me.Controls.Add(Me.LiveS1Pan)
        Me.Controls.Add(Me.LiveGapPan)
        Me.Controls.Add(Me.LiveBestPan)
        Me.Controls.Add(Me.LiveNamePan)
        Me.Controls.Add(Me.LivePPan)
        Me.Controls.Add(Me.Monitor)
        Me.Controls.Add(Me.PastGapTextPan)
        Me.Controls.Add(Me.PastGap)
        Me.Controls.Add(Me.GapPos2Pan)
        Me.Controls.Add(Me.GapPos1Pan)
        Me.Controls.Add(Me.GapValPan)
        Me.Controls.Add(Me.GapPilota2Pan)
        Me.Controls.Add(Me.GapPilota1Pan)
        Me.Controls.Add(Me.RaceGap)
        Me.Controls.Add(Me.SemaforoPan)
        Me.Controls.Add(Me.GiriTextPan)
        Me.Controls.Add(Me.Giri)
        Me.Controls.Add(Me.Classifica2InfoPan)
        Me.Controls.Add(Me.Classifica2PilotaPan)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ClassificaTInfoPan)
        Me.Controls.Add(Me.ClassificaTPilotaPan)
        Me.Controls.Add(Me.WinnerKmhPan)
        Me.Controls.Add(Me.WinnerKmPan)
        Me.Controls.Add(Me.WinnerTempoPan)
        Me.Controls.Add(Me.InfoVarieValPan)
        Me.Controls.Add(Me.InfoVarieDesPan)
        Me.Controls.Add(Me.testTeamPan)
        Me.Controls.Add(Me.TestPilotaPan)
        Me.Controls.Add(Me.InfoPilotaTeam)
        Me.Controls.Add(Me.CanaleTV)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.BrakePan)
        Me.Controls.Add(Me.ThrottlePan)
        Me.Controls.Add(Me.gForcePan)
        Me.Controls.Add(Me.gMeter)
        Me.Controls.Add(Me.MPHPan)
        Me.Controls.Add(Me.FuelPan)
        Me.Controls.Add(Me.GearsPan)
        Me.Controls.Add(Me.TB)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SpeedPan)
        Me.Controls.Add(Me.revMeter)
        Me.Controls.Add(Me.LogoCamp)
        Me.Controls.Add(Me.InfoVarie)
        Me.Controls.Add(Me.Winner)
        Me.Controls.Add(Me.ClassificaTTime)
        Me.Controls.Add(Me.ClassificaT)
        Me.Controls.Add(Me.Classifica2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form5"
        Me.SpeedPan.ResumeLayout(False)
        CType(Me.Speed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.revMeter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GearsPan.ResumeLayout(False)
        CType(Me.Gears, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FuelPan.ResumeLayout(False)
        CType(Me.Fuel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MPHPan.ResumeLayout(False)
        CType(Me.MPH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gMeter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gForcePan.ResumeLayout(False)
        CType(Me.gForce, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ThrottlePan.ResumeLayout(False)
        CType(Me.Throttle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BrakePan.ResumeLayout(False)
        CType(Me.Brake, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CanaleTV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogoCamp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoPilotaTeam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PosizionePan.ResumeLayout(False)
        CType(Me.Posizione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TestPilotaPan.ResumeLayout(False)
        CType(Me.TestPilota, System.ComponentModel.ISupportInitialize).EndInit()
        Me.testTeamPan.ResumeLayout(False)
        CType(Me.testTeam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoVarie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InfoVarieDesPan.ResumeLayout(False)
        CType(Me.InfoVarieDes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InfoVarieValPan.ResumeLayout(False)
        CType(Me.InfoVarieVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Winner, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WinnerTempoPan.ResumeLayout(False)
        CType(Me.WinnerTempo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WinnerKmPan.ResumeLayout(False)
        CType(Me.WinnerKm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WinnerKmhPan.ResumeLayout(False)
        CType(Me.WinnerKmh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassificaT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClassificaTTime, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClassificaTPilotaPan.ResumeLayout(False)
        CType(Me.ClassificaTPilota, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClassificaTInfoPan.ResumeLayout(False)
        CType(Me.ClassificaTInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Classifica2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Classifica2PilotaPan.ResumeLayout(False)
        CType(Me.Classifica2Pilota, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Classifica2InfoPan.ResumeLayout(False)
        CType(Me.Classifica2Info, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Giri, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GiriTextPan.ResumeLayout(False)
        CType(Me.GiriText, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SemaforoPan.ResumeLayout(False)
        CType(Me.Semaforo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RaceGap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GapPilota1Pan.ResumeLayout(False)
        CType(Me.GapPilota1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GapPilota2Pan.ResumeLayout(False)
        CType(Me.GapPilota2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GapValPan.ResumeLayout(False)
        CType(Me.GapVal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GapPos1Pan.ResumeLayout(False)
        CType(Me.GapPos1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GapPos2Pan.ResumeLayout(False)
        CType(Me.GapPos2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PastGap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PastGapTextPan.ResumeLayout(False)
        CType(Me.PastGapText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Monitor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LivePPan.ResumeLayout(False)
        CType(Me.LiveP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LiveNamePan.ResumeLayout(False)
        CType(Me.LiveName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LiveBestPan.ResumeLayout(False)
        CType(Me.LiveBest, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LiveGapPan.ResumeLayout(False)
        CType(Me.LiveGap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LiveS1Pan.ResumeLayout(False)
        CType(Me.LiveS1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LiveS2Pan.ResumeLayout(False)
        CType(Me.LiveS2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LiveS3Pan.ResumeLayout(False)
        CType(Me.LiveS3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LiveLapsPan.ResumeLayout(False)
        CType(Me.LiveLaps, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LiveMphPan.ResumeLayout(False)
        CType(Me.LiveMph, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Current, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QDriverPan.ResumeLayout(False)
        CType(Me.QDriver, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QCurPan.ResumeLayout(False)
        CType(Me.QCur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QGap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QGapTxtPan.ResumeLayout(False)
        CType(Me.QGapTxt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageInterm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IntermPan.ResumeLayout(False)
        CType(Me.Interm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImagePole, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QDriverPolePan.ResumeLayout(False)
        CType(Me.QDriverPole, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QTimePolePan.ResumeLayout(False)
        CType(Me.QTimePole, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageSpeedT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpeedCuPan.ResumeLayout(False)
        CType(Me.SpeedCu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SpeedToPan.ResumeLayout(False)
        CType(Me.SpeedTo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
