Partial Class BramevanMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BramevanMain))
        Me.mnsMainMenu = New System.Windows.Forms.MenuStrip
        Me.mnsFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsFileOpenMatList = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsFilePreferences = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsFileSaveConfig = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsFileExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsEdit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsEditCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsEditPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsEditCut = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsEditClear = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsEditExpFloatingPt = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsEditCopyPresToBP = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsEditCopyTempToBP = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsEditCopyBPat760toTemp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsEditCopyTempToBPat760 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsEditCopyBPatPresstoTemp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsEditCopyBPPressToPress = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsLists = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsListsMaterialsList = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsListsDensityList = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsListsSIPrefixes = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsHelpBRAMEVANHelpIndex = New System.Windows.Forms.ToolStripMenuItem
        Me.mnsAboutBRAMEVAN = New System.Windows.Forms.ToolStripMenuItem
        Me.tbcConversions = New System.Windows.Forms.TabControl
        Me.tbAngle = New System.Windows.Forms.TabPage
        Me.picAngleDisplay = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.cmdCalcAngles = New System.Windows.Forms.Button
        Me.txtAngleQuadrants = New System.Windows.Forms.TextBox
        Me.txtAngleGrades = New System.Windows.Forms.TextBox
        Me.txtAngleCircles = New System.Windows.Forms.TextBox
        Me.txtAngleSigns = New System.Windows.Forms.TextBox
        Me.txtAngleRadians = New System.Windows.Forms.TextBox
        Me.txtAngleDegMinSec = New System.Windows.Forms.TextBox
        Me.txtAngleDegrees = New System.Windows.Forms.TextBox
        Me.txtAngleMinutes = New System.Windows.Forms.TextBox
        Me.txtAngleSeconds = New System.Windows.Forms.TextBox
        Me.lblzQuadrants = New System.Windows.Forms.Label
        Me.lblzGrades = New System.Windows.Forms.Label
        Me.lblzCircles = New System.Windows.Forms.Label
        Me.lblzSigns = New System.Windows.Forms.Label
        Me.lblzRadians = New System.Windows.Forms.Label
        Me.lblzDegMinSec = New System.Windows.Forms.Label
        Me.lblzDegrees = New System.Windows.Forms.Label
        Me.lblzMinutes = New System.Windows.Forms.Label
        Me.lblzSeconds = New System.Windows.Forms.Label
        Me.tbArea = New System.Windows.Forms.TabPage
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.txtAreaCirMils = New System.Windows.Forms.TextBox
        Me.txtAreaCirMM = New System.Windows.Forms.TextBox
        Me.txtAreaSqKM = New System.Windows.Forms.TextBox
        Me.cmdCalcArea = New System.Windows.Forms.Button
        Me.txtAreaAcres = New System.Windows.Forms.TextBox
        Me.txtAreaAres = New System.Windows.Forms.TextBox
        Me.txtAreaSqMeters = New System.Windows.Forms.TextBox
        Me.txtAreaSqCM = New System.Windows.Forms.TextBox
        Me.txtAreaSqMM = New System.Windows.Forms.TextBox
        Me.txtAreaSqMiles = New System.Windows.Forms.TextBox
        Me.txtAreaSqYds = New System.Windows.Forms.TextBox
        Me.txtAreaSqFt = New System.Windows.Forms.TextBox
        Me.txtAreaSqIn = New System.Windows.Forms.TextBox
        Me.lblzAreaCirMils = New System.Windows.Forms.Label
        Me.lblzAreaCirMM = New System.Windows.Forms.Label
        Me.lblzAreaSqKM = New System.Windows.Forms.Label
        Me.lblzAreaAcres = New System.Windows.Forms.Label
        Me.lblzAreaAres = New System.Windows.Forms.Label
        Me.lblzAreaSqMeters = New System.Windows.Forms.Label
        Me.lblzAreaSqCM = New System.Windows.Forms.Label
        Me.lblzAreaSqMM = New System.Windows.Forms.Label
        Me.lblzAreaSqMiles = New System.Windows.Forms.Label
        Me.lblzAreaSqYd = New System.Windows.Forms.Label
        Me.lblzAreaSqFt = New System.Windows.Forms.Label
        Me.lblzAreaSqIn = New System.Windows.Forms.Label
        Me.tbEnergy = New System.Windows.Forms.TabPage
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.txtEnergyKilogramMeters = New System.Windows.Forms.TextBox
        Me.txtEnergyJoules = New System.Windows.Forms.TextBox
        Me.txtEnergyKwHours = New System.Windows.Forms.TextBox
        Me.cmdCalcEnergy = New System.Windows.Forms.Button
        Me.txtEnergyMillijoules = New System.Windows.Forms.TextBox
        Me.txtEnergyErges = New System.Windows.Forms.TextBox
        Me.txtEnergyWattHours = New System.Windows.Forms.TextBox
        Me.txtEnergyKilocalories = New System.Windows.Forms.TextBox
        Me.txtEnergyCalories = New System.Windows.Forms.TextBox
        Me.txtEnergyLiterAtmospheres = New System.Windows.Forms.TextBox
        Me.txtEnergyHpHours = New System.Windows.Forms.TextBox
        Me.txtEnergyFootPounds = New System.Windows.Forms.TextBox
        Me.txtEnergyBTUs = New System.Windows.Forms.TextBox
        Me.lblzEnergyKilogramMeters = New System.Windows.Forms.Label
        Me.lblzEnergyJoules = New System.Windows.Forms.Label
        Me.lblzEnergyKwHours = New System.Windows.Forms.Label
        Me.lblzEnergyMillijoules = New System.Windows.Forms.Label
        Me.lblzEnergyErges = New System.Windows.Forms.Label
        Me.lblzEnergyWattHours = New System.Windows.Forms.Label
        Me.lblzEnergyKilocalories = New System.Windows.Forms.Label
        Me.lblzEnergyCalories = New System.Windows.Forms.Label
        Me.lblzEnergyLiterAtmospheres = New System.Windows.Forms.Label
        Me.lblzEnergyHpHours = New System.Windows.Forms.Label
        Me.lblzEnergyFootPounds = New System.Windows.Forms.Label
        Me.lblzEnergyBTUs = New System.Windows.Forms.Label
        Me.tbLength = New System.Windows.Forms.TabPage
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.txtLengthMillimeters = New System.Windows.Forms.TextBox
        Me.txtLengthMicrons = New System.Windows.Forms.TextBox
        Me.txtLengthMeter = New System.Windows.Forms.TextBox
        Me.cmdCalcLength = New System.Windows.Forms.Button
        Me.txtLengthNanometers = New System.Windows.Forms.TextBox
        Me.txtLengthAngstroms = New System.Windows.Forms.TextBox
        Me.txtLengthCentimeters = New System.Windows.Forms.TextBox
        Me.txtLengthKilometers = New System.Windows.Forms.TextBox
        Me.txtLengthMiles = New System.Windows.Forms.TextBox
        Me.txtLengthYards = New System.Windows.Forms.TextBox
        Me.txtLengthFeet = New System.Windows.Forms.TextBox
        Me.txtLengthInches = New System.Windows.Forms.TextBox
        Me.txtLengthMils = New System.Windows.Forms.TextBox
        Me.lblzLengthMillimeters = New System.Windows.Forms.Label
        Me.lblzLengthMicrons = New System.Windows.Forms.Label
        Me.lblzLengthMeters = New System.Windows.Forms.Label
        Me.lblzLengthNanometers = New System.Windows.Forms.Label
        Me.lblzLengthAngstroms = New System.Windows.Forms.Label
        Me.lblzLengthCentimeters = New System.Windows.Forms.Label
        Me.lblzLengthKilometers = New System.Windows.Forms.Label
        Me.lblzLengthMiles = New System.Windows.Forms.Label
        Me.lblzLengthYards = New System.Windows.Forms.Label
        Me.lblzLengthFeet = New System.Windows.Forms.Label
        Me.lblzLengthInches = New System.Windows.Forms.Label
        Me.lblzLengthMils = New System.Windows.Forms.Label
        Me.tbPower = New System.Windows.Forms.TabPage
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.txtPowerKilowatts = New System.Windows.Forms.TextBox
        Me.txtPowerWatts = New System.Windows.Forms.TextBox
        Me.txtPowerKilocaloriesPerMinute = New System.Windows.Forms.TextBox
        Me.cmdCalcPower = New System.Windows.Forms.Button
        Me.txtPowerJoulesPerSecond = New System.Windows.Forms.TextBox
        Me.txtPowerErgsPerSecond = New System.Windows.Forms.TextBox
        Me.txtPowerKilocaloriesPerHour = New System.Windows.Forms.TextBox
        Me.txtPowerCaloriesPerMinute = New System.Windows.Forms.TextBox
        Me.txtPowerCaloriesPerHour = New System.Windows.Forms.TextBox
        Me.txtPowerHorsepower = New System.Windows.Forms.TextBox
        Me.txtPowerFootPoundsPerMinute = New System.Windows.Forms.TextBox
        Me.txtPowerBTUsPerMinute = New System.Windows.Forms.TextBox
        Me.txtPowerBTUsPerHour = New System.Windows.Forms.TextBox
        Me.lblzPowerKilowatts = New System.Windows.Forms.Label
        Me.lblzPowerWatts = New System.Windows.Forms.Label
        Me.lblzPowerKilocaloriesPerMinute = New System.Windows.Forms.Label
        Me.lblzPowerJoulesPerSecond = New System.Windows.Forms.Label
        Me.lblzPowerErgsPerSecond = New System.Windows.Forms.Label
        Me.lblzPowerKilocaloriesPerHour = New System.Windows.Forms.Label
        Me.lblzPowerCaloriesPerMinute = New System.Windows.Forms.Label
        Me.lblzPowerCaloriesPerHour = New System.Windows.Forms.Label
        Me.lblzPowerHorsepower = New System.Windows.Forms.Label
        Me.lblzPowerFootPoundsPerMinute = New System.Windows.Forms.Label
        Me.lblzPowerBTUsPerMinute = New System.Windows.Forms.Label
        Me.lblzPowerBTUsPerHour = New System.Windows.Forms.Label
        Me.tbPressTempBP = New System.Windows.Forms.TabPage
        Me.cmdCalcBP = New System.Windows.Forms.Button
        Me.picArrowPress = New System.Windows.Forms.PictureBox
        Me.picBP_at_Press = New System.Windows.Forms.PictureBox
        Me.picArrowBP = New System.Windows.Forms.PictureBox
        Me.pnlCalcThis = New System.Windows.Forms.Panel
        Me.lblzCalcThisValue = New System.Windows.Forms.Label
        Me.cmdCalcThisNo = New System.Windows.Forms.Button
        Me.cmdCalcThisYes = New System.Windows.Forms.Button
        Me.txtCompoundGroup = New System.Windows.Forms.TextBox
        Me.cmdDisplayCompoundGroups = New System.Windows.Forms.Button
        Me.cmdCalcPressTemp = New System.Windows.Forms.Button
        Me.lblzBPCompoundGroup = New System.Windows.Forms.Label
        Me.txtBPPressure = New System.Windows.Forms.TextBox
        Me.txtBPatPressure = New System.Windows.Forms.TextBox
        Me.txtBPat760 = New System.Windows.Forms.TextBox
        Me.lblzBPGroup = New System.Windows.Forms.Label
        Me.txtTempDegK = New System.Windows.Forms.TextBox
        Me.txtTempDegF = New System.Windows.Forms.TextBox
        Me.txtTempDegC = New System.Windows.Forms.TextBox
        Me.lblzTemperatureGroup = New System.Windows.Forms.Label
        Me.lblzPressureGroup = New System.Windows.Forms.Label
        Me.txtPressurePascals = New System.Windows.Forms.TextBox
        Me.txtPressureBars = New System.Windows.Forms.TextBox
        Me.picTempPressBPIcon = New System.Windows.Forms.PictureBox
        Me.txtPressurePSI = New System.Windows.Forms.TextBox
        Me.txtPressureAtmospheres = New System.Windows.Forms.TextBox
        Me.txtPressuremmHg = New System.Windows.Forms.TextBox
        Me.lblzBPPressure = New System.Windows.Forms.Label
        Me.lblzBPatPressure = New System.Windows.Forms.Label
        Me.lblzBPat760 = New System.Windows.Forms.Label
        Me.lblzTempDegK = New System.Windows.Forms.Label
        Me.lblzTempDegF = New System.Windows.Forms.Label
        Me.lblzTempDegC = New System.Windows.Forms.Label
        Me.lblzPressurePascals = New System.Windows.Forms.Label
        Me.lblzPressureBars = New System.Windows.Forms.Label
        Me.lblzPressurePSI = New System.Windows.Forms.Label
        Me.lblzPressureAtmospheres = New System.Windows.Forms.Label
        Me.lblzPressuremmHg = New System.Windows.Forms.Label
        Me.tbSpeedAccel = New System.Windows.Forms.TabPage
        Me.cmdSpeed = New System.Windows.Forms.Button
        Me.lblzAcceleration = New System.Windows.Forms.Label
        Me.lblzSpeed = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.txtAccelerationKilometersPerHourSec = New System.Windows.Forms.TextBox
        Me.txtAccelerationCentimetersPerSecSec = New System.Windows.Forms.TextBox
        Me.txtSpeedKnots = New System.Windows.Forms.TextBox
        Me.cmdCalcAcceleration = New System.Windows.Forms.Button
        Me.txtAccelerationMilesPerHourSec = New System.Windows.Forms.TextBox
        Me.txtAccelerationFeetPerSecSec = New System.Windows.Forms.TextBox
        Me.txtSpeedKilometersPerHour = New System.Windows.Forms.TextBox
        Me.txtSpeedMetersPerMinute = New System.Windows.Forms.TextBox
        Me.txtSpeedCentimetersPerSecond = New System.Windows.Forms.TextBox
        Me.txtSpeedMilesPerHour = New System.Windows.Forms.TextBox
        Me.txtSpeedFeetPerHour = New System.Windows.Forms.TextBox
        Me.txtSpeedFeetPerMinute = New System.Windows.Forms.TextBox
        Me.txtSpeedFeetPerSecond = New System.Windows.Forms.TextBox
        Me.lblzAccelerationKilometersPerHourSec = New System.Windows.Forms.Label
        Me.lblzAccelerationCentimetersPerSecSec = New System.Windows.Forms.Label
        Me.lblzSpeedKnots = New System.Windows.Forms.Label
        Me.lblzAccelerationMilesPerHourSec = New System.Windows.Forms.Label
        Me.lblzAccelerationFeetPerSecSec = New System.Windows.Forms.Label
        Me.lblzSpeedKilometersPerHour = New System.Windows.Forms.Label
        Me.lblzSpeedMetersPerMinute = New System.Windows.Forms.Label
        Me.lblzSpeedCentimetersPerSecond = New System.Windows.Forms.Label
        Me.lblzSpeedMilesPerHour = New System.Windows.Forms.Label
        Me.lblzSpeedFeetPerHour = New System.Windows.Forms.Label
        Me.lblzSpeedFeetPerMinute = New System.Windows.Forms.Label
        Me.lblzSpeedFeetPerSecond = New System.Windows.Forms.Label
        Me.tbTime = New System.Windows.Forms.TabPage
        Me.op365Plus1LeapYear = New System.Windows.Forms.RadioButton
        Me.op365PlusLeapYear = New System.Windows.Forms.RadioButton
        Me.op365_25 = New System.Windows.Forms.RadioButton
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.txtTimeCenturies = New System.Windows.Forms.TextBox
        Me.txtTimeDecades = New System.Windows.Forms.TextBox
        Me.txtTimeWeeks = New System.Windows.Forms.TextBox
        Me.cmdCalcTime = New System.Windows.Forms.Button
        Me.txtTimeYears = New System.Windows.Forms.TextBox
        Me.txtTimeMonths = New System.Windows.Forms.TextBox
        Me.txtTimeDays = New System.Windows.Forms.TextBox
        Me.txtTimeHours = New System.Windows.Forms.TextBox
        Me.txtTimeMinutes = New System.Windows.Forms.TextBox
        Me.txtTimeSeconds = New System.Windows.Forms.TextBox
        Me.txtTimeMilliseconds = New System.Windows.Forms.TextBox
        Me.txtTimeMicroseconds = New System.Windows.Forms.TextBox
        Me.txtTimeNanoseconds = New System.Windows.Forms.TextBox
        Me.lblzTimeCenturies = New System.Windows.Forms.Label
        Me.lblzTimeDecades = New System.Windows.Forms.Label
        Me.lblzTimeWeeks = New System.Windows.Forms.Label
        Me.lblzTimeYears = New System.Windows.Forms.Label
        Me.lblzTimeMonths = New System.Windows.Forms.Label
        Me.lblzTimeDays = New System.Windows.Forms.Label
        Me.lblzTimeHours = New System.Windows.Forms.Label
        Me.lblzTimeMinutes = New System.Windows.Forms.Label
        Me.lblzTimeSeconds = New System.Windows.Forms.Label
        Me.lblzTimeMilliseconds = New System.Windows.Forms.Label
        Me.lblzTimeMicroseconds = New System.Windows.Forms.Label
        Me.lblzTimeNanoseconds = New System.Windows.Forms.Label
        Me.tbVolume = New System.Windows.Forms.TabPage
        Me.txtVolumeCubicMeters = New System.Windows.Forms.TextBox
        Me.txtVolumeLiters = New System.Windows.Forms.TextBox
        Me.txtVolumeMilliliters = New System.Windows.Forms.TextBox
        Me.txtVolumeMicroliters = New System.Windows.Forms.TextBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.txtVolumeCubicYards = New System.Windows.Forms.TextBox
        Me.txtVolumeCubicFeet = New System.Windows.Forms.TextBox
        Me.txtVolumeFluidOunces = New System.Windows.Forms.TextBox
        Me.cmdCalcVolume = New System.Windows.Forms.Button
        Me.txtVolumeCubicInches = New System.Windows.Forms.TextBox
        Me.txtVolumeFluidDrams = New System.Windows.Forms.TextBox
        Me.txtVolumeGallons = New System.Windows.Forms.TextBox
        Me.txtVolumeQuarts = New System.Windows.Forms.TextBox
        Me.txtVolumePints = New System.Windows.Forms.TextBox
        Me.txtVolumeCups = New System.Windows.Forms.TextBox
        Me.txtVolumeTablespoons = New System.Windows.Forms.TextBox
        Me.txtVolumeTeaspoons = New System.Windows.Forms.TextBox
        Me.txtVolumeDrops = New System.Windows.Forms.TextBox
        Me.lblzVolumeCubicMeters = New System.Windows.Forms.Label
        Me.lblzVolumeLiters = New System.Windows.Forms.Label
        Me.lblzVolumeMilliliters = New System.Windows.Forms.Label
        Me.lblzVolumeMicroliters = New System.Windows.Forms.Label
        Me.lblzVolumeCubicYards = New System.Windows.Forms.Label
        Me.lblzVolumeCubicFeet = New System.Windows.Forms.Label
        Me.lblzVolumeFluidOunces = New System.Windows.Forms.Label
        Me.lblzVolumeCubicInches = New System.Windows.Forms.Label
        Me.lblzVolumeFluidDrams = New System.Windows.Forms.Label
        Me.lblzVolumeGallons = New System.Windows.Forms.Label
        Me.lblzVolumeQuarts = New System.Windows.Forms.Label
        Me.lblzVolumePints = New System.Windows.Forms.Label
        Me.lblzVolumeCups = New System.Windows.Forms.Label
        Me.lblzVolumeTablespoons = New System.Windows.Forms.Label
        Me.lblzVolumeTeaspoons = New System.Windows.Forms.Label
        Me.lblzVolumeDrops = New System.Windows.Forms.Label
        Me.tbWeight = New System.Windows.Forms.TabPage
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.txtWeightMetricTons = New System.Windows.Forms.TextBox
        Me.txtWeightKilograms = New System.Windows.Forms.TextBox
        Me.txtWeightTons = New System.Windows.Forms.TextBox
        Me.cmdCalcWeight = New System.Windows.Forms.Button
        Me.txtWeightGrams = New System.Windows.Forms.TextBox
        Me.txtWeightMilligrams = New System.Windows.Forms.TextBox
        Me.txtWeightPounds = New System.Windows.Forms.TextBox
        Me.txtWeightOunces = New System.Windows.Forms.TextBox
        Me.txtWeightMicrograms = New System.Windows.Forms.TextBox
        Me.txtWeightStones = New System.Windows.Forms.TextBox
        Me.txtWeightDrams = New System.Windows.Forms.TextBox
        Me.txtWeightCarats = New System.Windows.Forms.TextBox
        Me.txtWeightGrains = New System.Windows.Forms.TextBox
        Me.lblzWeightMetricTons = New System.Windows.Forms.Label
        Me.lblzWeightKilograms = New System.Windows.Forms.Label
        Me.lblzWeightTons = New System.Windows.Forms.Label
        Me.lblzWeightGrams = New System.Windows.Forms.Label
        Me.lblzWeightMilligrams = New System.Windows.Forms.Label
        Me.lblzWeightPounds = New System.Windows.Forms.Label
        Me.lblzWeightOunces = New System.Windows.Forms.Label
        Me.lblzWeightMicrograms = New System.Windows.Forms.Label
        Me.lblzWeightStones = New System.Windows.Forms.Label
        Me.lblzWeightDrams = New System.Windows.Forms.Label
        Me.lblzWeightCarats = New System.Windows.Forms.Label
        Me.lblzWeightGrains = New System.Windows.Forms.Label
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdExit = New System.Windows.Forms.Button
        Me.cmdUnitDef = New System.Windows.Forms.Button
        Me.cnOleDbMatList = New System.Data.OleDb.OleDbConnection
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.daOleDbMatList = New System.Data.OleDb.OleDbDataAdapter
        Me.dlgOpenFileMatList = New System.Windows.Forms.OpenFileDialog
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.daOleDbStatus = New System.Data.OleDb.OleDbDataAdapter
        Me.cmdClear = New System.Windows.Forms.Button
        Me.DsMatList1 = New Bramevan.dsMatList
        Me.DsStatus1 = New Bramevan.dsStatus
        Me.mnsMainMenu.SuspendLayout()
        Me.tbcConversions.SuspendLayout()
        Me.tbAngle.SuspendLayout()
        CType(Me.picAngleDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbArea.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbEnergy.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbLength.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbPower.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbPressTempBP.SuspendLayout()
        CType(Me.picArrowPress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBP_at_Press, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picArrowBP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCalcThis.SuspendLayout()
        CType(Me.picTempPressBPIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbSpeedAccel.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbTime.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbVolume.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbWeight.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMatList1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsStatus1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mnsMainMenu
        '
        Me.mnsMainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnsFile, Me.mnsEdit, Me.mnsLists, Me.mnsHelp})
        Me.mnsMainMenu.Location = New System.Drawing.Point(0, 0)
        Me.mnsMainMenu.Name = "mnsMainMenu"
        Me.mnsMainMenu.Size = New System.Drawing.Size(688, 24)
        Me.mnsMainMenu.TabIndex = 0
        Me.mnsMainMenu.Text = "MenuStrip1"
        '
        'mnsFile
        '
        Me.mnsFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnsFileOpenMatList, Me.mnsFilePreferences, Me.mnsFileSaveConfig, Me.mnsFileExit})
        Me.mnsFile.Name = "mnsFile"
        Me.mnsFile.Size = New System.Drawing.Size(37, 20)
        Me.mnsFile.Text = "&File"
        '
        'mnsFileOpenMatList
        '
        Me.mnsFileOpenMatList.Image = CType(resources.GetObject("mnsFileOpenMatList.Image"), System.Drawing.Image)
        Me.mnsFileOpenMatList.Name = "mnsFileOpenMatList"
        Me.mnsFileOpenMatList.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnsFileOpenMatList.Size = New System.Drawing.Size(227, 22)
        Me.mnsFileOpenMatList.Text = "&Open Materials List..."
        '
        'mnsFilePreferences
        '
        Me.mnsFilePreferences.Image = CType(resources.GetObject("mnsFilePreferences.Image"), System.Drawing.Image)
        Me.mnsFilePreferences.ImageTransparentColor = System.Drawing.Color.White
        Me.mnsFilePreferences.Name = "mnsFilePreferences"
        Me.mnsFilePreferences.Size = New System.Drawing.Size(227, 22)
        Me.mnsFilePreferences.Text = "&Preferences..."
        Me.mnsFilePreferences.Visible = False
        '
        'mnsFileSaveConfig
        '
        Me.mnsFileSaveConfig.Image = CType(resources.GetObject("mnsFileSaveConfig.Image"), System.Drawing.Image)
        Me.mnsFileSaveConfig.ImageTransparentColor = System.Drawing.Color.White
        Me.mnsFileSaveConfig.Name = "mnsFileSaveConfig"
        Me.mnsFileSaveConfig.Size = New System.Drawing.Size(227, 22)
        Me.mnsFileSaveConfig.Text = "Save Configuration"
        Me.mnsFileSaveConfig.Visible = False
        '
        'mnsFileExit
        '
        Me.mnsFileExit.Name = "mnsFileExit"
        Me.mnsFileExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.mnsFileExit.Size = New System.Drawing.Size(227, 22)
        Me.mnsFileExit.Text = "E&xit"
        '
        'mnsEdit
        '
        Me.mnsEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnsEditCopy, Me.mnsEditPaste, Me.mnsEditCut, Me.mnsEditClear, Me.mnsEditExpFloatingPt, Me.mnsEditCopyPresToBP, Me.mnsEditCopyTempToBP, Me.mnsEditCopyBPat760toTemp, Me.mnsEditCopyTempToBPat760, Me.mnsEditCopyBPatPresstoTemp, Me.mnsEditCopyBPPressToPress})
        Me.mnsEdit.Name = "mnsEdit"
        Me.mnsEdit.Size = New System.Drawing.Size(39, 20)
        Me.mnsEdit.Text = "&Edit"
        '
        'mnsEditCopy
        '
        Me.mnsEditCopy.Image = CType(resources.GetObject("mnsEditCopy.Image"), System.Drawing.Image)
        Me.mnsEditCopy.ImageTransparentColor = System.Drawing.Color.Red
        Me.mnsEditCopy.Name = "mnsEditCopy"
        Me.mnsEditCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.mnsEditCopy.Size = New System.Drawing.Size(264, 22)
        Me.mnsEditCopy.Text = "&Copy"
        '
        'mnsEditPaste
        '
        Me.mnsEditPaste.Image = CType(resources.GetObject("mnsEditPaste.Image"), System.Drawing.Image)
        Me.mnsEditPaste.ImageTransparentColor = System.Drawing.Color.Red
        Me.mnsEditPaste.Name = "mnsEditPaste"
        Me.mnsEditPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.mnsEditPaste.Size = New System.Drawing.Size(264, 22)
        Me.mnsEditPaste.Text = "&Paste"
        '
        'mnsEditCut
        '
        Me.mnsEditCut.Image = CType(resources.GetObject("mnsEditCut.Image"), System.Drawing.Image)
        Me.mnsEditCut.ImageTransparentColor = System.Drawing.Color.White
        Me.mnsEditCut.Name = "mnsEditCut"
        Me.mnsEditCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnsEditCut.Size = New System.Drawing.Size(264, 22)
        Me.mnsEditCut.Text = "Cu&t"
        '
        'mnsEditClear
        '
        Me.mnsEditClear.Image = CType(resources.GetObject("mnsEditClear.Image"), System.Drawing.Image)
        Me.mnsEditClear.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnsEditClear.Name = "mnsEditClear"
        Me.mnsEditClear.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys)
        Me.mnsEditClear.Size = New System.Drawing.Size(264, 22)
        Me.mnsEditClear.Text = "Clea&r"
        '
        'mnsEditExpFloatingPt
        '
        Me.mnsEditExpFloatingPt.Name = "mnsEditExpFloatingPt"
        Me.mnsEditExpFloatingPt.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.mnsEditExpFloatingPt.Size = New System.Drawing.Size(264, 22)
        Me.mnsEditExpFloatingPt.Text = "&Exponential/Floating Point"
        '
        'mnsEditCopyPresToBP
        '
        Me.mnsEditCopyPresToBP.Name = "mnsEditCopyPresToBP"
        Me.mnsEditCopyPresToBP.Size = New System.Drawing.Size(264, 22)
        Me.mnsEditCopyPresToBP.Text = "Copy Pressure to &BP"
        Me.mnsEditCopyPresToBP.Visible = False
        '
        'mnsEditCopyTempToBP
        '
        Me.mnsEditCopyTempToBP.Name = "mnsEditCopyTempToBP"
        Me.mnsEditCopyTempToBP.Size = New System.Drawing.Size(264, 22)
        Me.mnsEditCopyTempToBP.Text = "Copy Temperature to &BP at Pressure"
        Me.mnsEditCopyTempToBP.Visible = False
        '
        'mnsEditCopyBPat760toTemp
        '
        Me.mnsEditCopyBPat760toTemp.Name = "mnsEditCopyBPat760toTemp"
        Me.mnsEditCopyBPat760toTemp.Size = New System.Drawing.Size(264, 22)
        Me.mnsEditCopyBPat760toTemp.Text = "Copy &BP at 760 to Temperature"
        Me.mnsEditCopyBPat760toTemp.Visible = False
        '
        'mnsEditCopyTempToBPat760
        '
        Me.mnsEditCopyTempToBPat760.Name = "mnsEditCopyTempToBPat760"
        Me.mnsEditCopyTempToBPat760.Size = New System.Drawing.Size(264, 22)
        Me.mnsEditCopyTempToBPat760.Text = "Copy &Temperature to BP at 760"
        Me.mnsEditCopyTempToBPat760.Visible = False
        '
        'mnsEditCopyBPatPresstoTemp
        '
        Me.mnsEditCopyBPatPresstoTemp.Name = "mnsEditCopyBPatPresstoTemp"
        Me.mnsEditCopyBPatPresstoTemp.Size = New System.Drawing.Size(264, 22)
        Me.mnsEditCopyBPatPresstoTemp.Text = "Copy &BP at Pressure to Temperature"
        Me.mnsEditCopyBPatPresstoTemp.Visible = False
        '
        'mnsEditCopyBPPressToPress
        '
        Me.mnsEditCopyBPPressToPress.Name = "mnsEditCopyBPPressToPress"
        Me.mnsEditCopyBPPressToPress.Size = New System.Drawing.Size(264, 22)
        Me.mnsEditCopyBPPressToPress.Text = "Copy &BP Pressure to Pressure"
        Me.mnsEditCopyBPPressToPress.Visible = False
        '
        'mnsLists
        '
        Me.mnsLists.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnsListsMaterialsList, Me.mnsListsDensityList, Me.mnsListsSIPrefixes})
        Me.mnsLists.Name = "mnsLists"
        Me.mnsLists.Size = New System.Drawing.Size(42, 20)
        Me.mnsLists.Text = "&Lists"
        '
        'mnsListsMaterialsList
        '
        Me.mnsListsMaterialsList.Image = CType(resources.GetObject("mnsListsMaterialsList.Image"), System.Drawing.Image)
        Me.mnsListsMaterialsList.ImageTransparentColor = System.Drawing.Color.Red
        Me.mnsListsMaterialsList.Name = "mnsListsMaterialsList"
        Me.mnsListsMaterialsList.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.mnsListsMaterialsList.Size = New System.Drawing.Size(197, 22)
        Me.mnsListsMaterialsList.Text = "&Materials List..."
        '
        'mnsListsDensityList
        '
        Me.mnsListsDensityList.Image = CType(resources.GetObject("mnsListsDensityList.Image"), System.Drawing.Image)
        Me.mnsListsDensityList.ImageTransparentColor = System.Drawing.Color.Red
        Me.mnsListsDensityList.Name = "mnsListsDensityList"
        Me.mnsListsDensityList.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.mnsListsDensityList.Size = New System.Drawing.Size(197, 22)
        Me.mnsListsDensityList.Text = "&Density List..."
        '
        'mnsListsSIPrefixes
        '
        Me.mnsListsSIPrefixes.Image = CType(resources.GetObject("mnsListsSIPrefixes.Image"), System.Drawing.Image)
        Me.mnsListsSIPrefixes.ImageTransparentColor = System.Drawing.Color.White
        Me.mnsListsSIPrefixes.Name = "mnsListsSIPrefixes"
        Me.mnsListsSIPrefixes.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnsListsSIPrefixes.Size = New System.Drawing.Size(197, 22)
        Me.mnsListsSIPrefixes.Text = "&SI Prefixes..."
        '
        'mnsHelp
        '
        Me.mnsHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnsHelpBRAMEVANHelpIndex, Me.mnsAboutBRAMEVAN})
        Me.mnsHelp.Name = "mnsHelp"
        Me.mnsHelp.Size = New System.Drawing.Size(44, 20)
        Me.mnsHelp.Text = "&Help"
        '
        'mnsHelpBRAMEVANHelpIndex
        '
        Me.mnsHelpBRAMEVANHelpIndex.Image = CType(resources.GetObject("mnsHelpBRAMEVANHelpIndex.Image"), System.Drawing.Image)
        Me.mnsHelpBRAMEVANHelpIndex.ImageTransparentColor = System.Drawing.Color.Black
        Me.mnsHelpBRAMEVANHelpIndex.Name = "mnsHelpBRAMEVANHelpIndex"
        Me.mnsHelpBRAMEVANHelpIndex.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.mnsHelpBRAMEVANHelpIndex.Size = New System.Drawing.Size(199, 22)
        Me.mnsHelpBRAMEVANHelpIndex.Text = "&BRAMEVAN Help Index"
        '
        'mnsAboutBRAMEVAN
        '
        Me.mnsAboutBRAMEVAN.Name = "mnsAboutBRAMEVAN"
        Me.mnsAboutBRAMEVAN.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnsAboutBRAMEVAN.Size = New System.Drawing.Size(199, 22)
        Me.mnsAboutBRAMEVAN.Text = "&About BRAMEVAN"
        '
        'tbcConversions
        '
        Me.tbcConversions.Controls.Add(Me.tbAngle)
        Me.tbcConversions.Controls.Add(Me.tbArea)
        Me.tbcConversions.Controls.Add(Me.tbEnergy)
        Me.tbcConversions.Controls.Add(Me.tbLength)
        Me.tbcConversions.Controls.Add(Me.tbPower)
        Me.tbcConversions.Controls.Add(Me.tbPressTempBP)
        Me.tbcConversions.Controls.Add(Me.tbSpeedAccel)
        Me.tbcConversions.Controls.Add(Me.tbTime)
        Me.tbcConversions.Controls.Add(Me.tbVolume)
        Me.tbcConversions.Controls.Add(Me.tbWeight)
        Me.tbcConversions.Location = New System.Drawing.Point(0, 27)
        Me.tbcConversions.Name = "tbcConversions"
        Me.tbcConversions.SelectedIndex = 0
        Me.tbcConversions.Size = New System.Drawing.Size(688, 292)
        Me.tbcConversions.TabIndex = 0
        '
        'tbAngle
        '
        Me.tbAngle.Controls.Add(Me.picAngleDisplay)
        Me.tbAngle.Controls.Add(Me.PictureBox2)
        Me.tbAngle.Controls.Add(Me.cmdCalcAngles)
        Me.tbAngle.Controls.Add(Me.txtAngleQuadrants)
        Me.tbAngle.Controls.Add(Me.txtAngleGrades)
        Me.tbAngle.Controls.Add(Me.txtAngleCircles)
        Me.tbAngle.Controls.Add(Me.txtAngleSigns)
        Me.tbAngle.Controls.Add(Me.txtAngleRadians)
        Me.tbAngle.Controls.Add(Me.txtAngleDegMinSec)
        Me.tbAngle.Controls.Add(Me.txtAngleDegrees)
        Me.tbAngle.Controls.Add(Me.txtAngleMinutes)
        Me.tbAngle.Controls.Add(Me.txtAngleSeconds)
        Me.tbAngle.Controls.Add(Me.lblzQuadrants)
        Me.tbAngle.Controls.Add(Me.lblzGrades)
        Me.tbAngle.Controls.Add(Me.lblzCircles)
        Me.tbAngle.Controls.Add(Me.lblzSigns)
        Me.tbAngle.Controls.Add(Me.lblzRadians)
        Me.tbAngle.Controls.Add(Me.lblzDegMinSec)
        Me.tbAngle.Controls.Add(Me.lblzDegrees)
        Me.tbAngle.Controls.Add(Me.lblzMinutes)
        Me.tbAngle.Controls.Add(Me.lblzSeconds)
        Me.tbAngle.Location = New System.Drawing.Point(4, 22)
        Me.tbAngle.Name = "tbAngle"
        Me.tbAngle.Padding = New System.Windows.Forms.Padding(3)
        Me.tbAngle.Size = New System.Drawing.Size(680, 266)
        Me.tbAngle.TabIndex = 0
        Me.tbAngle.Text = "Angle"
        Me.tbAngle.UseVisualStyleBackColor = True
        '
        'picAngleDisplay
        '
        Me.picAngleDisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picAngleDisplay.Location = New System.Drawing.Point(447, 81)
        Me.picAngleDisplay.Name = "picAngleDisplay"
        Me.picAngleDisplay.Size = New System.Drawing.Size(93, 93)
        Me.picAngleDisplay.TabIndex = 20
        Me.picAngleDisplay.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(27, 25)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(33, 35)
        Me.PictureBox2.TabIndex = 19
        Me.PictureBox2.TabStop = False
        '
        'cmdCalcAngles
        '
        Me.cmdCalcAngles.Location = New System.Drawing.Point(447, 191)
        Me.cmdCalcAngles.Name = "cmdCalcAngles"
        Me.cmdCalcAngles.Size = New System.Drawing.Size(75, 23)
        Me.cmdCalcAngles.TabIndex = 18
        Me.cmdCalcAngles.Text = "&Calc Angle"
        Me.cmdCalcAngles.UseVisualStyleBackColor = True
        '
        'txtAngleQuadrants
        '
        Me.txtAngleQuadrants.Location = New System.Drawing.Point(214, 155)
        Me.txtAngleQuadrants.Name = "txtAngleQuadrants"
        Me.txtAngleQuadrants.Size = New System.Drawing.Size(100, 20)
        Me.txtAngleQuadrants.TabIndex = 8
        Me.txtAngleQuadrants.Tag = "9"
        '
        'txtAngleGrades
        '
        Me.txtAngleGrades.Location = New System.Drawing.Point(95, 155)
        Me.txtAngleGrades.Name = "txtAngleGrades"
        Me.txtAngleGrades.Size = New System.Drawing.Size(100, 20)
        Me.txtAngleGrades.TabIndex = 7
        Me.txtAngleGrades.Tag = "8"
        '
        'txtAngleCircles
        '
        Me.txtAngleCircles.Location = New System.Drawing.Point(332, 97)
        Me.txtAngleCircles.Name = "txtAngleCircles"
        Me.txtAngleCircles.Size = New System.Drawing.Size(100, 20)
        Me.txtAngleCircles.TabIndex = 6
        Me.txtAngleCircles.Tag = "7"
        '
        'txtAngleSigns
        '
        Me.txtAngleSigns.Location = New System.Drawing.Point(214, 97)
        Me.txtAngleSigns.Name = "txtAngleSigns"
        Me.txtAngleSigns.Size = New System.Drawing.Size(100, 20)
        Me.txtAngleSigns.TabIndex = 5
        Me.txtAngleSigns.Tag = "6"
        '
        'txtAngleRadians
        '
        Me.txtAngleRadians.Location = New System.Drawing.Point(95, 97)
        Me.txtAngleRadians.Name = "txtAngleRadians"
        Me.txtAngleRadians.Size = New System.Drawing.Size(100, 20)
        Me.txtAngleRadians.TabIndex = 4
        Me.txtAngleRadians.Tag = "5"
        '
        'txtAngleDegMinSec
        '
        Me.txtAngleDegMinSec.Location = New System.Drawing.Point(447, 39)
        Me.txtAngleDegMinSec.Name = "txtAngleDegMinSec"
        Me.txtAngleDegMinSec.Size = New System.Drawing.Size(100, 20)
        Me.txtAngleDegMinSec.TabIndex = 3
        Me.txtAngleDegMinSec.Tag = "4"
        '
        'txtAngleDegrees
        '
        Me.txtAngleDegrees.Location = New System.Drawing.Point(332, 39)
        Me.txtAngleDegrees.Name = "txtAngleDegrees"
        Me.txtAngleDegrees.Size = New System.Drawing.Size(100, 20)
        Me.txtAngleDegrees.TabIndex = 2
        Me.txtAngleDegrees.Tag = "3"
        '
        'txtAngleMinutes
        '
        Me.txtAngleMinutes.Location = New System.Drawing.Point(214, 39)
        Me.txtAngleMinutes.Name = "txtAngleMinutes"
        Me.txtAngleMinutes.Size = New System.Drawing.Size(100, 20)
        Me.txtAngleMinutes.TabIndex = 1
        Me.txtAngleMinutes.Tag = "2"
        '
        'txtAngleSeconds
        '
        Me.txtAngleSeconds.Location = New System.Drawing.Point(95, 39)
        Me.txtAngleSeconds.Name = "txtAngleSeconds"
        Me.txtAngleSeconds.Size = New System.Drawing.Size(100, 20)
        Me.txtAngleSeconds.TabIndex = 0
        Me.txtAngleSeconds.Tag = "1"
        '
        'lblzQuadrants
        '
        Me.lblzQuadrants.AutoSize = True
        Me.lblzQuadrants.Location = New System.Drawing.Point(211, 139)
        Me.lblzQuadrants.Name = "lblzQuadrants"
        Me.lblzQuadrants.Size = New System.Drawing.Size(56, 13)
        Me.lblzQuadrants.TabIndex = 17
        Me.lblzQuadrants.Text = "Quadrants"
        '
        'lblzGrades
        '
        Me.lblzGrades.AutoSize = True
        Me.lblzGrades.Location = New System.Drawing.Point(92, 139)
        Me.lblzGrades.Name = "lblzGrades"
        Me.lblzGrades.Size = New System.Drawing.Size(41, 13)
        Me.lblzGrades.TabIndex = 16
        Me.lblzGrades.Text = "Grades"
        '
        'lblzCircles
        '
        Me.lblzCircles.AutoSize = True
        Me.lblzCircles.Location = New System.Drawing.Point(329, 81)
        Me.lblzCircles.Name = "lblzCircles"
        Me.lblzCircles.Size = New System.Drawing.Size(103, 13)
        Me.lblzCircles.TabIndex = 15
        Me.lblzCircles.Text = "Circles (Revolutions)"
        '
        'lblzSigns
        '
        Me.lblzSigns.AutoSize = True
        Me.lblzSigns.Location = New System.Drawing.Point(211, 81)
        Me.lblzSigns.Name = "lblzSigns"
        Me.lblzSigns.Size = New System.Drawing.Size(33, 13)
        Me.lblzSigns.TabIndex = 14
        Me.lblzSigns.Text = "Signs"
        '
        'lblzRadians
        '
        Me.lblzRadians.AutoSize = True
        Me.lblzRadians.Location = New System.Drawing.Point(92, 81)
        Me.lblzRadians.Name = "lblzRadians"
        Me.lblzRadians.Size = New System.Drawing.Size(46, 13)
        Me.lblzRadians.TabIndex = 13
        Me.lblzRadians.Text = "Radians"
        '
        'lblzDegMinSec
        '
        Me.lblzDegMinSec.AutoSize = True
        Me.lblzDegMinSec.Location = New System.Drawing.Point(444, 23)
        Me.lblzDegMinSec.Name = "lblzDegMinSec"
        Me.lblzDegMinSec.Size = New System.Drawing.Size(92, 13)
        Me.lblzDegMinSec.TabIndex = 12
        Me.lblzDegMinSec.Text = "Deg:Min:Seconds"
        '
        'lblzDegrees
        '
        Me.lblzDegrees.AutoSize = True
        Me.lblzDegrees.Location = New System.Drawing.Point(329, 23)
        Me.lblzDegrees.Name = "lblzDegrees"
        Me.lblzDegrees.Size = New System.Drawing.Size(47, 13)
        Me.lblzDegrees.TabIndex = 11
        Me.lblzDegrees.Text = "Degrees"
        '
        'lblzMinutes
        '
        Me.lblzMinutes.AutoSize = True
        Me.lblzMinutes.Location = New System.Drawing.Point(211, 23)
        Me.lblzMinutes.Name = "lblzMinutes"
        Me.lblzMinutes.Size = New System.Drawing.Size(44, 13)
        Me.lblzMinutes.TabIndex = 10
        Me.lblzMinutes.Text = "Minutes"
        '
        'lblzSeconds
        '
        Me.lblzSeconds.AutoSize = True
        Me.lblzSeconds.Location = New System.Drawing.Point(92, 23)
        Me.lblzSeconds.Name = "lblzSeconds"
        Me.lblzSeconds.Size = New System.Drawing.Size(49, 13)
        Me.lblzSeconds.TabIndex = 9
        Me.lblzSeconds.Text = "Seconds"
        '
        'tbArea
        '
        Me.tbArea.Controls.Add(Me.PictureBox1)
        Me.tbArea.Controls.Add(Me.txtAreaCirMils)
        Me.tbArea.Controls.Add(Me.txtAreaCirMM)
        Me.tbArea.Controls.Add(Me.txtAreaSqKM)
        Me.tbArea.Controls.Add(Me.cmdCalcArea)
        Me.tbArea.Controls.Add(Me.txtAreaAcres)
        Me.tbArea.Controls.Add(Me.txtAreaAres)
        Me.tbArea.Controls.Add(Me.txtAreaSqMeters)
        Me.tbArea.Controls.Add(Me.txtAreaSqCM)
        Me.tbArea.Controls.Add(Me.txtAreaSqMM)
        Me.tbArea.Controls.Add(Me.txtAreaSqMiles)
        Me.tbArea.Controls.Add(Me.txtAreaSqYds)
        Me.tbArea.Controls.Add(Me.txtAreaSqFt)
        Me.tbArea.Controls.Add(Me.txtAreaSqIn)
        Me.tbArea.Controls.Add(Me.lblzAreaCirMils)
        Me.tbArea.Controls.Add(Me.lblzAreaCirMM)
        Me.tbArea.Controls.Add(Me.lblzAreaSqKM)
        Me.tbArea.Controls.Add(Me.lblzAreaAcres)
        Me.tbArea.Controls.Add(Me.lblzAreaAres)
        Me.tbArea.Controls.Add(Me.lblzAreaSqMeters)
        Me.tbArea.Controls.Add(Me.lblzAreaSqCM)
        Me.tbArea.Controls.Add(Me.lblzAreaSqMM)
        Me.tbArea.Controls.Add(Me.lblzAreaSqMiles)
        Me.tbArea.Controls.Add(Me.lblzAreaSqYd)
        Me.tbArea.Controls.Add(Me.lblzAreaSqFt)
        Me.tbArea.Controls.Add(Me.lblzAreaSqIn)
        Me.tbArea.Location = New System.Drawing.Point(4, 22)
        Me.tbArea.Name = "tbArea"
        Me.tbArea.Padding = New System.Windows.Forms.Padding(3)
        Me.tbArea.Size = New System.Drawing.Size(680, 266)
        Me.tbArea.TabIndex = 1
        Me.tbArea.Text = "Area"
        Me.tbArea.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(27, 25)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(33, 34)
        Me.PictureBox1.TabIndex = 44
        Me.PictureBox1.TabStop = False
        '
        'txtAreaCirMils
        '
        Me.txtAreaCirMils.Location = New System.Drawing.Point(451, 155)
        Me.txtAreaCirMils.Name = "txtAreaCirMils"
        Me.txtAreaCirMils.Size = New System.Drawing.Size(100, 20)
        Me.txtAreaCirMils.TabIndex = 12
        Me.txtAreaCirMils.Tag = "21"
        '
        'txtAreaCirMM
        '
        Me.txtAreaCirMM.Location = New System.Drawing.Point(332, 155)
        Me.txtAreaCirMM.Name = "txtAreaCirMM"
        Me.txtAreaCirMM.Size = New System.Drawing.Size(100, 20)
        Me.txtAreaCirMM.TabIndex = 11
        Me.txtAreaCirMM.Tag = "20"
        '
        'txtAreaSqKM
        '
        Me.txtAreaSqKM.Location = New System.Drawing.Point(447, 97)
        Me.txtAreaSqKM.Name = "txtAreaSqKM"
        Me.txtAreaSqKM.Size = New System.Drawing.Size(100, 20)
        Me.txtAreaSqKM.TabIndex = 8
        Me.txtAreaSqKM.Tag = "17"
        '
        'cmdCalcArea
        '
        Me.cmdCalcArea.Location = New System.Drawing.Point(451, 196)
        Me.cmdCalcArea.Name = "cmdCalcArea"
        Me.cmdCalcArea.Size = New System.Drawing.Size(75, 23)
        Me.cmdCalcArea.TabIndex = 13
        Me.cmdCalcArea.Text = "&Calc Area"
        Me.cmdCalcArea.UseVisualStyleBackColor = True
        '
        'txtAreaAcres
        '
        Me.txtAreaAcres.Location = New System.Drawing.Point(214, 155)
        Me.txtAreaAcres.Name = "txtAreaAcres"
        Me.txtAreaAcres.Size = New System.Drawing.Size(100, 20)
        Me.txtAreaAcres.TabIndex = 10
        Me.txtAreaAcres.Tag = "19"
        '
        'txtAreaAres
        '
        Me.txtAreaAres.Location = New System.Drawing.Point(95, 155)
        Me.txtAreaAres.Name = "txtAreaAres"
        Me.txtAreaAres.Size = New System.Drawing.Size(100, 20)
        Me.txtAreaAres.TabIndex = 9
        Me.txtAreaAres.Tag = "18"
        '
        'txtAreaSqMeters
        '
        Me.txtAreaSqMeters.Location = New System.Drawing.Point(332, 97)
        Me.txtAreaSqMeters.Name = "txtAreaSqMeters"
        Me.txtAreaSqMeters.Size = New System.Drawing.Size(100, 20)
        Me.txtAreaSqMeters.TabIndex = 7
        Me.txtAreaSqMeters.Tag = "16"
        '
        'txtAreaSqCM
        '
        Me.txtAreaSqCM.Location = New System.Drawing.Point(214, 97)
        Me.txtAreaSqCM.Name = "txtAreaSqCM"
        Me.txtAreaSqCM.Size = New System.Drawing.Size(100, 20)
        Me.txtAreaSqCM.TabIndex = 6
        Me.txtAreaSqCM.Tag = "15"
        '
        'txtAreaSqMM
        '
        Me.txtAreaSqMM.Location = New System.Drawing.Point(95, 97)
        Me.txtAreaSqMM.Name = "txtAreaSqMM"
        Me.txtAreaSqMM.Size = New System.Drawing.Size(100, 20)
        Me.txtAreaSqMM.TabIndex = 5
        Me.txtAreaSqMM.Tag = "14"
        '
        'txtAreaSqMiles
        '
        Me.txtAreaSqMiles.Location = New System.Drawing.Point(447, 39)
        Me.txtAreaSqMiles.Name = "txtAreaSqMiles"
        Me.txtAreaSqMiles.Size = New System.Drawing.Size(100, 20)
        Me.txtAreaSqMiles.TabIndex = 4
        Me.txtAreaSqMiles.Tag = "13"
        '
        'txtAreaSqYds
        '
        Me.txtAreaSqYds.Location = New System.Drawing.Point(332, 39)
        Me.txtAreaSqYds.Name = "txtAreaSqYds"
        Me.txtAreaSqYds.Size = New System.Drawing.Size(100, 20)
        Me.txtAreaSqYds.TabIndex = 3
        Me.txtAreaSqYds.Tag = "12"
        '
        'txtAreaSqFt
        '
        Me.txtAreaSqFt.Location = New System.Drawing.Point(214, 39)
        Me.txtAreaSqFt.Name = "txtAreaSqFt"
        Me.txtAreaSqFt.Size = New System.Drawing.Size(100, 20)
        Me.txtAreaSqFt.TabIndex = 2
        Me.txtAreaSqFt.Tag = "11"
        '
        'txtAreaSqIn
        '
        Me.txtAreaSqIn.Location = New System.Drawing.Point(95, 39)
        Me.txtAreaSqIn.Name = "txtAreaSqIn"
        Me.txtAreaSqIn.Size = New System.Drawing.Size(100, 20)
        Me.txtAreaSqIn.TabIndex = 1
        Me.txtAreaSqIn.Tag = "10"
        '
        'lblzAreaCirMils
        '
        Me.lblzAreaCirMils.AutoSize = True
        Me.lblzAreaCirMils.Location = New System.Drawing.Point(448, 139)
        Me.lblzAreaCirMils.Name = "lblzAreaCirMils"
        Me.lblzAreaCirMils.Size = New System.Drawing.Size(63, 13)
        Me.lblzAreaCirMils.TabIndex = 43
        Me.lblzAreaCirMils.Text = "Circular Mils"
        '
        'lblzAreaCirMM
        '
        Me.lblzAreaCirMM.AutoSize = True
        Me.lblzAreaCirMM.Location = New System.Drawing.Point(329, 139)
        Me.lblzAreaCirMM.Name = "lblzAreaCirMM"
        Me.lblzAreaCirMM.Size = New System.Drawing.Size(93, 13)
        Me.lblzAreaCirMM.TabIndex = 42
        Me.lblzAreaCirMM.Text = "Circular Millimeters"
        '
        'lblzAreaSqKM
        '
        Me.lblzAreaSqKM.AutoSize = True
        Me.lblzAreaSqKM.Location = New System.Drawing.Point(444, 81)
        Me.lblzAreaSqKM.Name = "lblzAreaSqKM"
        Me.lblzAreaSqKM.Size = New System.Drawing.Size(92, 13)
        Me.lblzAreaSqKM.TabIndex = 39
        Me.lblzAreaSqKM.Text = "Square Kilometers"
        '
        'lblzAreaAcres
        '
        Me.lblzAreaAcres.AutoSize = True
        Me.lblzAreaAcres.Location = New System.Drawing.Point(211, 139)
        Me.lblzAreaAcres.Name = "lblzAreaAcres"
        Me.lblzAreaAcres.Size = New System.Drawing.Size(34, 13)
        Me.lblzAreaAcres.TabIndex = 36
        Me.lblzAreaAcres.Text = "Acres"
        '
        'lblzAreaAres
        '
        Me.lblzAreaAres.AutoSize = True
        Me.lblzAreaAres.Location = New System.Drawing.Point(92, 139)
        Me.lblzAreaAres.Name = "lblzAreaAres"
        Me.lblzAreaAres.Size = New System.Drawing.Size(28, 13)
        Me.lblzAreaAres.TabIndex = 35
        Me.lblzAreaAres.Text = "Ares"
        '
        'lblzAreaSqMeters
        '
        Me.lblzAreaSqMeters.AutoSize = True
        Me.lblzAreaSqMeters.Location = New System.Drawing.Point(329, 81)
        Me.lblzAreaSqMeters.Name = "lblzAreaSqMeters"
        Me.lblzAreaSqMeters.Size = New System.Drawing.Size(76, 13)
        Me.lblzAreaSqMeters.TabIndex = 34
        Me.lblzAreaSqMeters.Text = "Square Meters"
        '
        'lblzAreaSqCM
        '
        Me.lblzAreaSqCM.AutoSize = True
        Me.lblzAreaSqCM.Location = New System.Drawing.Point(211, 81)
        Me.lblzAreaSqCM.Name = "lblzAreaSqCM"
        Me.lblzAreaSqCM.Size = New System.Drawing.Size(99, 13)
        Me.lblzAreaSqCM.TabIndex = 33
        Me.lblzAreaSqCM.Text = "Square Centimeters"
        '
        'lblzAreaSqMM
        '
        Me.lblzAreaSqMM.AutoSize = True
        Me.lblzAreaSqMM.Location = New System.Drawing.Point(92, 81)
        Me.lblzAreaSqMM.Name = "lblzAreaSqMM"
        Me.lblzAreaSqMM.Size = New System.Drawing.Size(92, 13)
        Me.lblzAreaSqMM.TabIndex = 32
        Me.lblzAreaSqMM.Text = "Square Millimeters"
        '
        'lblzAreaSqMiles
        '
        Me.lblzAreaSqMiles.AutoSize = True
        Me.lblzAreaSqMiles.Location = New System.Drawing.Point(444, 23)
        Me.lblzAreaSqMiles.Name = "lblzAreaSqMiles"
        Me.lblzAreaSqMiles.Size = New System.Drawing.Size(68, 13)
        Me.lblzAreaSqMiles.TabIndex = 31
        Me.lblzAreaSqMiles.Text = "Square Miles"
        '
        'lblzAreaSqYd
        '
        Me.lblzAreaSqYd.AutoSize = True
        Me.lblzAreaSqYd.Location = New System.Drawing.Point(329, 23)
        Me.lblzAreaSqYd.Name = "lblzAreaSqYd"
        InitializeEnergyToPressureTabs()
        InitializePressureToVolumeTabs()
        InitializeWeightTabAndForm()
    End Sub

End Class
