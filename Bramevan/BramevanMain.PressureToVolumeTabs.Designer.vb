Partial Class BramevanMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializePressureToVolumeTabs()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BramevanMain))
        '
        'picTempPressBPIcon
        '
        Me.picTempPressBPIcon.InitialImage = Nothing
        Me.picTempPressBPIcon.Location = New System.Drawing.Point(600, 22)
        Me.picTempPressBPIcon.Name = "picTempPressBPIcon"
        Me.picTempPressBPIcon.Size = New System.Drawing.Size(33, 34)
        Me.picTempPressBPIcon.TabIndex = 158
        Me.picTempPressBPIcon.TabStop = False
        '
        'txtPressurePSI
        '
        Me.txtPressurePSI.Location = New System.Drawing.Point(52, 138)
        Me.txtPressurePSI.Name = "txtPressurePSI"
        Me.txtPressurePSI.Size = New System.Drawing.Size(100, 20)
        Me.txtPressurePSI.TabIndex = 2
        Me.txtPressurePSI.Tag = "60"
        '
        'txtPressureAtmospheres
        '
        Me.txtPressureAtmospheres.Location = New System.Drawing.Point(52, 90)
        Me.txtPressureAtmospheres.Name = "txtPressureAtmospheres"
        Me.txtPressureAtmospheres.Size = New System.Drawing.Size(100, 20)
        Me.txtPressureAtmospheres.TabIndex = 1
        Me.txtPressureAtmospheres.Tag = "59"
        '
        'txtPressuremmHg
        '
        Me.txtPressuremmHg.Location = New System.Drawing.Point(52, 47)
        Me.txtPressuremmHg.Name = "txtPressuremmHg"
        Me.txtPressuremmHg.Size = New System.Drawing.Size(100, 20)
        Me.txtPressuremmHg.TabIndex = 0
        Me.txtPressuremmHg.Tag = "58"
        '
        'lblzBPPressure
        '
        Me.lblzBPPressure.AutoSize = True
        Me.lblzBPPressure.BackColor = System.Drawing.Color.Transparent
        Me.lblzBPPressure.Location = New System.Drawing.Point(513, 214)
        Me.lblzBPPressure.Name = "lblzBPPressure"
        Me.lblzBPPressure.Size = New System.Drawing.Size(87, 13)
        Me.lblzBPPressure.TabIndex = 177
        Me.lblzBPPressure.Text = "Pressure (mmHg)"
        '
        'lblzBPatPressure
        '
        Me.lblzBPatPressure.AutoSize = True
        Me.lblzBPatPressure.BackColor = System.Drawing.Color.Transparent
        Me.lblzBPatPressure.Location = New System.Drawing.Point(365, 214)
        Me.lblzBPatPressure.Name = "lblzBPatPressure"
        Me.lblzBPatPressure.Size = New System.Drawing.Size(104, 13)
        Me.lblzBPatPressure.TabIndex = 175
        Me.lblzBPatPressure.Text = "Boiling Point (Deg C)"
        '
        'lblzBPat760
        '
        Me.lblzBPat760.BackColor = System.Drawing.Color.Transparent
        Me.lblzBPat760.Location = New System.Drawing.Point(365, 133)
        Me.lblzBPat760.Name = "lblzBPat760"
        Me.lblzBPat760.Size = New System.Drawing.Size(103, 32)
        Me.lblzBPat760.TabIndex = 173
        Me.lblzBPat760.Text = "Boiling Point at 760 mmHg (Deg C)"
        '
        'lblzTempDegK
        '
        Me.lblzTempDegK.AutoSize = True
        Me.lblzTempDegK.BackColor = System.Drawing.Color.Transparent
        Me.lblzTempDegK.Location = New System.Drawing.Point(191, 214)
        Me.lblzTempDegK.Name = "lblzTempDegK"
        Me.lblzTempDegK.Size = New System.Drawing.Size(57, 13)
        Me.lblzTempDegK.TabIndex = 170
        Me.lblzTempDegK.Text = "Degrees K"
        '
        'lblzTempDegF
        '
        Me.lblzTempDegF.AutoSize = True
        Me.lblzTempDegF.BackColor = System.Drawing.Color.Transparent
        Me.lblzTempDegF.Location = New System.Drawing.Point(191, 169)
        Me.lblzTempDegF.Name = "lblzTempDegF"
        Me.lblzTempDegF.Size = New System.Drawing.Size(56, 13)
        Me.lblzTempDegF.TabIndex = 168
        Me.lblzTempDegF.Text = "Degrees F"
        '
        'lblzTempDegC
        '
        Me.lblzTempDegC.AutoSize = True
        Me.lblzTempDegC.BackColor = System.Drawing.Color.Transparent
        Me.lblzTempDegC.Location = New System.Drawing.Point(191, 122)
        Me.lblzTempDegC.Name = "lblzTempDegC"
        Me.lblzTempDegC.Size = New System.Drawing.Size(57, 13)
        Me.lblzTempDegC.TabIndex = 166
        Me.lblzTempDegC.Text = "Degrees C"
        '
        'lblzPressurePascals
        '
        Me.lblzPressurePascals.AutoSize = True
        Me.lblzPressurePascals.BackColor = System.Drawing.Color.Transparent
        Me.lblzPressurePascals.Location = New System.Drawing.Point(49, 214)
        Me.lblzPressurePascals.Name = "lblzPressurePascals"
        Me.lblzPressurePascals.Size = New System.Drawing.Size(44, 13)
        Me.lblzPressurePascals.TabIndex = 162
        Me.lblzPressurePascals.Text = "Pascals"
        '
        'lblzPressureBars
        '
        Me.lblzPressureBars.AutoSize = True
        Me.lblzPressureBars.BackColor = System.Drawing.Color.Transparent
        Me.lblzPressureBars.Location = New System.Drawing.Point(49, 169)
        Me.lblzPressureBars.Name = "lblzPressureBars"
        Me.lblzPressureBars.Size = New System.Drawing.Size(28, 13)
        Me.lblzPressureBars.TabIndex = 160
        Me.lblzPressureBars.Text = "Bars"
        '
        'lblzPressurePSI
        '
        Me.lblzPressurePSI.AutoSize = True
        Me.lblzPressurePSI.BackColor = System.Drawing.Color.Transparent
        Me.lblzPressurePSI.Location = New System.Drawing.Point(49, 122)
        Me.lblzPressurePSI.Name = "lblzPressurePSI"
        Me.lblzPressurePSI.Size = New System.Drawing.Size(24, 13)
        Me.lblzPressurePSI.TabIndex = 157
        Me.lblzPressurePSI.Text = "PSI"
        '
        'lblzPressureAtmospheres
        '
        Me.lblzPressureAtmospheres.AutoSize = True
        Me.lblzPressureAtmospheres.BackColor = System.Drawing.Color.Transparent
        Me.lblzPressureAtmospheres.Location = New System.Drawing.Point(49, 74)
        Me.lblzPressureAtmospheres.Name = "lblzPressureAtmospheres"
        Me.lblzPressureAtmospheres.Size = New System.Drawing.Size(68, 13)
        Me.lblzPressureAtmospheres.TabIndex = 156
        Me.lblzPressureAtmospheres.Text = "Atmospheres"
        '
        'lblzPressuremmHg
        '
        Me.lblzPressuremmHg.AutoSize = True
        Me.lblzPressuremmHg.BackColor = System.Drawing.Color.Transparent
        Me.lblzPressuremmHg.Location = New System.Drawing.Point(49, 31)
        Me.lblzPressuremmHg.Name = "lblzPressuremmHg"
        Me.lblzPressuremmHg.Size = New System.Drawing.Size(65, 13)
        Me.lblzPressuremmHg.TabIndex = 155
        Me.lblzPressuremmHg.Text = "mmHg (Torr)"
        '
        'tbSpeedAccel
        '
        Me.tbSpeedAccel.Controls.Add(Me.cmdSpeed)
        Me.tbSpeedAccel.Controls.Add(Me.lblzAcceleration)
        Me.tbSpeedAccel.Controls.Add(Me.lblzSpeed)
        Me.tbSpeedAccel.Controls.Add(Me.PictureBox6)
        Me.tbSpeedAccel.Controls.Add(Me.txtAccelerationKilometersPerHourSec)
        Me.tbSpeedAccel.Controls.Add(Me.txtAccelerationCentimetersPerSecSec)
        Me.tbSpeedAccel.Controls.Add(Me.txtSpeedKnots)
        Me.tbSpeedAccel.Controls.Add(Me.cmdCalcAcceleration)
        Me.tbSpeedAccel.Controls.Add(Me.txtAccelerationMilesPerHourSec)
        Me.tbSpeedAccel.Controls.Add(Me.txtAccelerationFeetPerSecSec)
        Me.tbSpeedAccel.Controls.Add(Me.txtSpeedKilometersPerHour)
        Me.tbSpeedAccel.Controls.Add(Me.txtSpeedMetersPerMinute)
        Me.tbSpeedAccel.Controls.Add(Me.txtSpeedCentimetersPerSecond)
        Me.tbSpeedAccel.Controls.Add(Me.txtSpeedMilesPerHour)
        Me.tbSpeedAccel.Controls.Add(Me.txtSpeedFeetPerHour)
        Me.tbSpeedAccel.Controls.Add(Me.txtSpeedFeetPerMinute)
        Me.tbSpeedAccel.Controls.Add(Me.txtSpeedFeetPerSecond)
        Me.tbSpeedAccel.Controls.Add(Me.lblzAccelerationKilometersPerHourSec)
        Me.tbSpeedAccel.Controls.Add(Me.lblzAccelerationCentimetersPerSecSec)
        Me.tbSpeedAccel.Controls.Add(Me.lblzSpeedKnots)
        Me.tbSpeedAccel.Controls.Add(Me.lblzAccelerationMilesPerHourSec)
        Me.tbSpeedAccel.Controls.Add(Me.lblzAccelerationFeetPerSecSec)
        Me.tbSpeedAccel.Controls.Add(Me.lblzSpeedKilometersPerHour)
        Me.tbSpeedAccel.Controls.Add(Me.lblzSpeedMetersPerMinute)
        Me.tbSpeedAccel.Controls.Add(Me.lblzSpeedCentimetersPerSecond)
        Me.tbSpeedAccel.Controls.Add(Me.lblzSpeedMilesPerHour)
        Me.tbSpeedAccel.Controls.Add(Me.lblzSpeedFeetPerHour)
        Me.tbSpeedAccel.Controls.Add(Me.lblzSpeedFeetPerMinute)
        Me.tbSpeedAccel.Controls.Add(Me.lblzSpeedFeetPerSecond)
        Me.tbSpeedAccel.Location = New System.Drawing.Point(4, 22)
        Me.tbSpeedAccel.Name = "tbSpeedAccel"
        Me.tbSpeedAccel.Size = New System.Drawing.Size(680, 266)
        Me.tbSpeedAccel.TabIndex = 6
        Me.tbSpeedAccel.Text = "Speed/Acceleration"
        Me.tbSpeedAccel.UseVisualStyleBackColor = True
        '
        'cmdSpeed
        '
        Me.cmdSpeed.Location = New System.Drawing.Point(447, 127)
        Me.cmdSpeed.Name = "cmdSpeed"
        Me.cmdSpeed.Size = New System.Drawing.Size(75, 23)
        Me.cmdSpeed.TabIndex = 151
        Me.cmdSpeed.Text = "&Calc Speed"
        Me.cmdSpeed.UseVisualStyleBackColor = True
        '
        'lblzAcceleration
        '
        Me.lblzAcceleration.AutoSize = True
        Me.lblzAcceleration.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblzAcceleration.Location = New System.Drawing.Point(70, 147)
        Me.lblzAcceleration.Name = "lblzAcceleration"
        Me.lblzAcceleration.Size = New System.Drawing.Size(78, 13)
        Me.lblzAcceleration.TabIndex = 150
        Me.lblzAcceleration.Text = "Acceleration"
        '
        'lblzSpeed
        '
        Me.lblzSpeed.AutoSize = True
        Me.lblzSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblzSpeed.Location = New System.Drawing.Point(70, 4)
        Me.lblzSpeed.Name = "lblzSpeed"
        Me.lblzSpeed.Size = New System.Drawing.Size(43, 13)
        Me.lblzSpeed.TabIndex = 149
        Me.lblzSpeed.Text = "Speed"
        '
        'PictureBox6
        '
        Me.PictureBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.InitialImage = Nothing
        Me.PictureBox6.Location = New System.Drawing.Point(27, 25)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(33, 34)
        Me.PictureBox6.TabIndex = 148
        Me.PictureBox6.TabStop = False
        '
        'txtAccelerationKilometersPerHourSec
        '
        Me.txtAccelerationKilometersPerHourSec.Location = New System.Drawing.Point(451, 184)
        Me.txtAccelerationKilometersPerHourSec.Name = "txtAccelerationKilometersPerHourSec"
        Me.txtAccelerationKilometersPerHourSec.Size = New System.Drawing.Size(100, 20)
        Me.txtAccelerationKilometersPerHourSec.TabIndex = 11
        Me.txtAccelerationKilometersPerHourSec.Tag = "80"
        '
        'txtAccelerationCentimetersPerSecSec
        '
        Me.txtAccelerationCentimetersPerSecSec.Location = New System.Drawing.Point(332, 184)
        Me.txtAccelerationCentimetersPerSecSec.Name = "txtAccelerationCentimetersPerSecSec"
        Me.txtAccelerationCentimetersPerSecSec.Size = New System.Drawing.Size(100, 20)
        Me.txtAccelerationCentimetersPerSecSec.TabIndex = 10
        Me.txtAccelerationCentimetersPerSecSec.Tag = "79"
        '
        'txtSpeedKnots
        '
        Me.txtSpeedKnots.Location = New System.Drawing.Point(447, 97)
        Me.txtSpeedKnots.Name = "txtSpeedKnots"
        Me.txtSpeedKnots.Size = New System.Drawing.Size(100, 20)
        Me.txtSpeedKnots.TabIndex = 7
        Me.txtSpeedKnots.Tag = "76"
        '
        'cmdCalcAcceleration
        '
        Me.cmdCalcAcceleration.Location = New System.Drawing.Point(451, 215)
        Me.cmdCalcAcceleration.Name = "cmdCalcAcceleration"
        Me.cmdCalcAcceleration.Size = New System.Drawing.Size(102, 23)
        Me.cmdCalcAcceleration.TabIndex = 12
        Me.cmdCalcAcceleration.Text = "Calc &Acceleration"
        Me.cmdCalcAcceleration.UseVisualStyleBackColor = True
        '
        'txtAccelerationMilesPerHourSec
        '
        Me.txtAccelerationMilesPerHourSec.Location = New System.Drawing.Point(214, 184)
        Me.txtAccelerationMilesPerHourSec.Name = "txtAccelerationMilesPerHourSec"
        Me.txtAccelerationMilesPerHourSec.Size = New System.Drawing.Size(100, 20)
        Me.txtAccelerationMilesPerHourSec.TabIndex = 9
        Me.txtAccelerationMilesPerHourSec.Tag = "78"
        '
        'txtAccelerationFeetPerSecSec
        '
        Me.txtAccelerationFeetPerSecSec.Location = New System.Drawing.Point(95, 184)
        Me.txtAccelerationFeetPerSecSec.Name = "txtAccelerationFeetPerSecSec"
        Me.txtAccelerationFeetPerSecSec.Size = New System.Drawing.Size(100, 20)
        Me.txtAccelerationFeetPerSecSec.TabIndex = 8
        Me.txtAccelerationFeetPerSecSec.Tag = "77"
        '
        'txtSpeedKilometersPerHour
        '
        Me.txtSpeedKilometersPerHour.Location = New System.Drawing.Point(332, 97)
        Me.txtSpeedKilometersPerHour.Name = "txtSpeedKilometersPerHour"
        Me.txtSpeedKilometersPerHour.Size = New System.Drawing.Size(100, 20)
        Me.txtSpeedKilometersPerHour.TabIndex = 6
        Me.txtSpeedKilometersPerHour.Tag = "75"
        '
        'txtSpeedMetersPerMinute
        '
        Me.txtSpeedMetersPerMinute.Location = New System.Drawing.Point(214, 97)
        Me.txtSpeedMetersPerMinute.Name = "txtSpeedMetersPerMinute"
        Me.txtSpeedMetersPerMinute.Size = New System.Drawing.Size(100, 20)
        Me.txtSpeedMetersPerMinute.TabIndex = 5
        Me.txtSpeedMetersPerMinute.Tag = "74"
        '
        'txtSpeedCentimetersPerSecond
        '
        Me.txtSpeedCentimetersPerSecond.Location = New System.Drawing.Point(95, 97)
        Me.txtSpeedCentimetersPerSecond.Name = "txtSpeedCentimetersPerSecond"
        Me.txtSpeedCentimetersPerSecond.Size = New System.Drawing.Size(100, 20)
        Me.txtSpeedCentimetersPerSecond.TabIndex = 4
        Me.txtSpeedCentimetersPerSecond.Tag = "73"
        '
        'txtSpeedMilesPerHour
        '
        Me.txtSpeedMilesPerHour.Location = New System.Drawing.Point(447, 39)
        Me.txtSpeedMilesPerHour.Name = "txtSpeedMilesPerHour"
        Me.txtSpeedMilesPerHour.Size = New System.Drawing.Size(100, 20)
        Me.txtSpeedMilesPerHour.TabIndex = 3
        Me.txtSpeedMilesPerHour.Tag = "72"
        '
        'txtSpeedFeetPerHour
        '
        Me.txtSpeedFeetPerHour.Location = New System.Drawing.Point(332, 39)
        Me.txtSpeedFeetPerHour.Name = "txtSpeedFeetPerHour"
        Me.txtSpeedFeetPerHour.Size = New System.Drawing.Size(100, 20)
        Me.txtSpeedFeetPerHour.TabIndex = 2
        Me.txtSpeedFeetPerHour.Tag = "71"
        '
        'txtSpeedFeetPerMinute
        '
        Me.txtSpeedFeetPerMinute.Location = New System.Drawing.Point(214, 39)
        Me.txtSpeedFeetPerMinute.Name = "txtSpeedFeetPerMinute"
        Me.txtSpeedFeetPerMinute.Size = New System.Drawing.Size(100, 20)
        Me.txtSpeedFeetPerMinute.TabIndex = 1
        Me.txtSpeedFeetPerMinute.Tag = "70"
        '
        'txtSpeedFeetPerSecond
        '
        Me.txtSpeedFeetPerSecond.Location = New System.Drawing.Point(95, 39)
        Me.txtSpeedFeetPerSecond.Name = "txtSpeedFeetPerSecond"
        Me.txtSpeedFeetPerSecond.Size = New System.Drawing.Size(100, 20)
        Me.txtSpeedFeetPerSecond.TabIndex = 0
        Me.txtSpeedFeetPerSecond.Tag = "69"
        '
        'lblzAccelerationKilometersPerHourSec
        '
        Me.lblzAccelerationKilometersPerHourSec.AutoSize = True
        Me.lblzAccelerationKilometersPerHourSec.Location = New System.Drawing.Point(448, 168)
        Me.lblzAccelerationKilometersPerHourSec.Name = "lblzAccelerationKilometersPerHourSec"
        Me.lblzAccelerationKilometersPerHourSec.Size = New System.Drawing.Size(105, 13)
        Me.lblzAccelerationKilometersPerHourSec.TabIndex = 147
        Me.lblzAccelerationKilometersPerHourSec.Text = "Kilometers/Hour-Sec"
        '
        'lblzAccelerationCentimetersPerSecSec
        '
        Me.lblzAccelerationCentimetersPerSecSec.AutoSize = True
        Me.lblzAccelerationCentimetersPerSecSec.Location = New System.Drawing.Point(329, 168)
        Me.lblzAccelerationCentimetersPerSecSec.Name = "lblzAccelerationCentimetersPerSecSec"
        Me.lblzAccelerationCentimetersPerSecSec.Size = New System.Drawing.Size(108, 13)
        Me.lblzAccelerationCentimetersPerSecSec.TabIndex = 146
        Me.lblzAccelerationCentimetersPerSecSec.Text = "Centimeters/Sec-Sec"
        '
        'lblzSpeedKnots
        '
        Me.lblzSpeedKnots.AutoSize = True
        Me.lblzSpeedKnots.Location = New System.Drawing.Point(444, 81)
        Me.lblzSpeedKnots.Name = "lblzSpeedKnots"
        Me.lblzSpeedKnots.Size = New System.Drawing.Size(34, 13)
        Me.lblzSpeedKnots.TabIndex = 143
        Me.lblzSpeedKnots.Text = "Knots"
        '
        'lblzAccelerationMilesPerHourSec
        '
        Me.lblzAccelerationMilesPerHourSec.AutoSize = True
        Me.lblzAccelerationMilesPerHourSec.Location = New System.Drawing.Point(211, 168)
        Me.lblzAccelerationMilesPerHourSec.Name = "lblzAccelerationMilesPerHourSec"
        Me.lblzAccelerationMilesPerHourSec.Size = New System.Drawing.Size(81, 13)
        Me.lblzAccelerationMilesPerHourSec.TabIndex = 140
        Me.lblzAccelerationMilesPerHourSec.Text = "Miles/Hour-Sec"
        '
        'lblzAccelerationFeetPerSecSec
        '
        Me.lblzAccelerationFeetPerSecSec.AutoSize = True
        Me.lblzAccelerationFeetPerSecSec.Location = New System.Drawing.Point(92, 168)
        Me.lblzAccelerationFeetPerSecSec.Name = "lblzAccelerationFeetPerSecSec"
        Me.lblzAccelerationFeetPerSecSec.Size = New System.Drawing.Size(74, 13)
        Me.lblzAccelerationFeetPerSecSec.TabIndex = 139
        Me.lblzAccelerationFeetPerSecSec.Text = "Feet/Sec-Sec"
        '
        'lblzSpeedKilometersPerHour
        '
        Me.lblzSpeedKilometersPerHour.AutoSize = True
        Me.lblzSpeedKilometersPerHour.Location = New System.Drawing.Point(329, 81)
        Me.lblzSpeedKilometersPerHour.Name = "lblzSpeedKilometersPerHour"
        Me.lblzSpeedKilometersPerHour.Size = New System.Drawing.Size(83, 13)
        Me.lblzSpeedKilometersPerHour.TabIndex = 138
        Me.lblzSpeedKilometersPerHour.Text = "Kilometers/Hour"
        '
        'lblzSpeedMetersPerMinute
        '
        Me.lblzSpeedMetersPerMinute.AutoSize = True
        Me.lblzSpeedMetersPerMinute.Location = New System.Drawing.Point(211, 81)
        Me.lblzSpeedMetersPerMinute.Name = "lblzSpeedMetersPerMinute"
        Me.lblzSpeedMetersPerMinute.Size = New System.Drawing.Size(76, 13)
        Me.lblzSpeedMetersPerMinute.TabIndex = 137
        Me.lblzSpeedMetersPerMinute.Text = "Meters/Minute"
        '
        'lblzSpeedCentimetersPerSecond
        '
        Me.lblzSpeedCentimetersPerSecond.AutoSize = True
        Me.lblzSpeedCentimetersPerSecond.Location = New System.Drawing.Point(92, 81)
        Me.lblzSpeedCentimetersPerSecond.Name = "lblzSpeedCentimetersPerSecond"
        Me.lblzSpeedCentimetersPerSecond.Size = New System.Drawing.Size(104, 13)
        Me.lblzSpeedCentimetersPerSecond.TabIndex = 136
        Me.lblzSpeedCentimetersPerSecond.Text = "Centimeters/Second"
        '
        'lblzSpeedMilesPerHour
        '
        Me.lblzSpeedMilesPerHour.AutoSize = True
        Me.lblzSpeedMilesPerHour.Location = New System.Drawing.Point(444, 23)
        Me.lblzSpeedMilesPerHour.Name = "lblzSpeedMilesPerHour"
        Me.lblzSpeedMilesPerHour.Size = New System.Drawing.Size(59, 13)
        Me.lblzSpeedMilesPerHour.TabIndex = 135
        Me.lblzSpeedMilesPerHour.Text = "Miles/Hour"
        '
        'lblzSpeedFeetPerHour
        '
        Me.lblzSpeedFeetPerHour.AutoSize = True
        Me.lblzSpeedFeetPerHour.Location = New System.Drawing.Point(329, 23)
        Me.lblzSpeedFeetPerHour.Name = "lblzSpeedFeetPerHour"
        Me.lblzSpeedFeetPerHour.Size = New System.Drawing.Size(56, 13)
        Me.lblzSpeedFeetPerHour.TabIndex = 134
        Me.lblzSpeedFeetPerHour.Text = "Feet/Hour"
        '
        'lblzSpeedFeetPerMinute
        '
        Me.lblzSpeedFeetPerMinute.AutoSize = True
        Me.lblzSpeedFeetPerMinute.Location = New System.Drawing.Point(211, 23)
        Me.lblzSpeedFeetPerMinute.Name = "lblzSpeedFeetPerMinute"
        Me.lblzSpeedFeetPerMinute.Size = New System.Drawing.Size(65, 13)
        Me.lblzSpeedFeetPerMinute.TabIndex = 133
        Me.lblzSpeedFeetPerMinute.Text = "Feet/Minute"
        '
        'lblzSpeedFeetPerSecond
        '
        Me.lblzSpeedFeetPerSecond.AutoSize = True
        Me.lblzSpeedFeetPerSecond.Location = New System.Drawing.Point(92, 23)
        Me.lblzSpeedFeetPerSecond.Name = "lblzSpeedFeetPerSecond"
        Me.lblzSpeedFeetPerSecond.Size = New System.Drawing.Size(70, 13)
        Me.lblzSpeedFeetPerSecond.TabIndex = 132
        Me.lblzSpeedFeetPerSecond.Text = "Feet/Second"
        '
        'tbTime
        '
        Me.tbTime.Controls.Add(Me.op365Plus1LeapYear)
        Me.tbTime.Controls.Add(Me.op365PlusLeapYear)
        Me.tbTime.Controls.Add(Me.op365_25)
        Me.tbTime.Controls.Add(Me.PictureBox7)
        Me.tbTime.Controls.Add(Me.txtTimeCenturies)
        Me.tbTime.Controls.Add(Me.txtTimeDecades)
        Me.tbTime.Controls.Add(Me.txtTimeWeeks)
        Me.tbTime.Controls.Add(Me.cmdCalcTime)
        Me.tbTime.Controls.Add(Me.txtTimeYears)
        Me.tbTime.Controls.Add(Me.txtTimeMonths)
        Me.tbTime.Controls.Add(Me.txtTimeDays)
        Me.tbTime.Controls.Add(Me.txtTimeHours)
        Me.tbTime.Controls.Add(Me.txtTimeMinutes)
        Me.tbTime.Controls.Add(Me.txtTimeSeconds)
        Me.tbTime.Controls.Add(Me.txtTimeMilliseconds)
        Me.tbTime.Controls.Add(Me.txtTimeMicroseconds)
        Me.tbTime.Controls.Add(Me.txtTimeNanoseconds)
        Me.tbTime.Controls.Add(Me.lblzTimeCenturies)
        Me.tbTime.Controls.Add(Me.lblzTimeDecades)
        Me.tbTime.Controls.Add(Me.lblzTimeWeeks)
        Me.tbTime.Controls.Add(Me.lblzTimeYears)
        Me.tbTime.Controls.Add(Me.lblzTimeMonths)
        Me.tbTime.Controls.Add(Me.lblzTimeDays)
        Me.tbTime.Controls.Add(Me.lblzTimeHours)
        Me.tbTime.Controls.Add(Me.lblzTimeMinutes)
        Me.tbTime.Controls.Add(Me.lblzTimeSeconds)
        Me.tbTime.Controls.Add(Me.lblzTimeMilliseconds)
        Me.tbTime.Controls.Add(Me.lblzTimeMicroseconds)
        Me.tbTime.Controls.Add(Me.lblzTimeNanoseconds)
        Me.tbTime.Location = New System.Drawing.Point(4, 22)
        Me.tbTime.Name = "tbTime"
        Me.tbTime.Size = New System.Drawing.Size(680, 266)
        Me.tbTime.TabIndex = 7
        Me.tbTime.Text = "Time"
        Me.tbTime.UseVisualStyleBackColor = True
        '
        'op365Plus1LeapYear
        '
        Me.op365Plus1LeapYear.AutoSize = True
        Me.op365Plus1LeapYear.Location = New System.Drawing.Point(95, 234)
        Me.op365Plus1LeapYear.Name = "op365Plus1LeapYear"
        Me.op365Plus1LeapYear.Size = New System.Drawing.Size(219, 17)
        Me.op365Plus1LeapYear.TabIndex = 15
        Me.op365Plus1LeapYear.Text = "Assume a 365 day year with x leap years."
        Me.op365Plus1LeapYear.UseVisualStyleBackColor = True
        Me.op365Plus1LeapYear.Visible = False
        '
        'op365PlusLeapYear
        '
        Me.op365PlusLeapYear.AutoSize = True
        Me.op365PlusLeapYear.Location = New System.Drawing.Point(95, 211)
        Me.op365PlusLeapYear.Name = "op365PlusLeapYear"
        Me.op365PlusLeapYear.Size = New System.Drawing.Size(138, 17)
        Me.op365PlusLeapYear.TabIndex = 14
        Me.op365PlusLeapYear.Text = "Assume a 365 day year."
        Me.op365PlusLeapYear.UseVisualStyleBackColor = True
        '
        'op365_25
        '
        Me.op365_25.AutoSize = True
        Me.op365_25.Checked = True
        Me.op365_25.Location = New System.Drawing.Point(95, 188)
        Me.op365_25.Name = "op365_25"
        Me.op365_25.Size = New System.Drawing.Size(149, 17)
        Me.op365_25.TabIndex = 13
        Me.op365_25.TabStop = True
        Me.op365_25.Text = "Assume 365.25 day years."
        Me.op365_25.UseVisualStyleBackColor = True
        '
        'PictureBox7
        '
        Me.PictureBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.InitialImage = Nothing
        Me.PictureBox7.Location = New System.Drawing.Point(27, 25)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(33, 34)
        Me.PictureBox7.TabIndex = 148
        Me.PictureBox7.TabStop = False
        '
        'txtTimeCenturies
        '
        Me.txtTimeCenturies.Location = New System.Drawing.Point(451, 155)
        Me.txtTimeCenturies.Name = "txtTimeCenturies"
        Me.txtTimeCenturies.Size = New System.Drawing.Size(100, 20)
        Me.txtTimeCenturies.TabIndex = 11
        Me.txtTimeCenturies.Tag = "92"
        '
        'txtTimeDecades
        '
        Me.txtTimeDecades.Location = New System.Drawing.Point(332, 155)
        Me.txtTimeDecades.Name = "txtTimeDecades"
        Me.txtTimeDecades.Size = New System.Drawing.Size(100, 20)
        Me.txtTimeDecades.TabIndex = 10
        Me.txtTimeDecades.Tag = "91"
        '
        'txtTimeWeeks
        '
        Me.txtTimeWeeks.Location = New System.Drawing.Point(447, 97)
        Me.txtTimeWeeks.Name = "txtTimeWeeks"
        Me.txtTimeWeeks.Size = New System.Drawing.Size(100, 20)
        Me.txtTimeWeeks.TabIndex = 7
        Me.txtTimeWeeks.Tag = "88"
        '
        'cmdCalcTime
        '
        Me.cmdCalcTime.Location = New System.Drawing.Point(451, 196)
        Me.cmdCalcTime.Name = "cmdCalcTime"
        Me.cmdCalcTime.Size = New System.Drawing.Size(75, 23)
        Me.cmdCalcTime.TabIndex = 12
        Me.cmdCalcTime.Text = "&Calc Time"
        Me.cmdCalcTime.UseVisualStyleBackColor = True
        '
        'txtTimeYears
        '
        Me.txtTimeYears.Location = New System.Drawing.Point(214, 155)
        Me.txtTimeYears.Name = "txtTimeYears"
        Me.txtTimeYears.Size = New System.Drawing.Size(100, 20)
        Me.txtTimeYears.TabIndex = 9
        Me.txtTimeYears.Tag = "90"
        '
        'txtTimeMonths
        '
        Me.txtTimeMonths.Location = New System.Drawing.Point(95, 155)
        Me.txtTimeMonths.Name = "txtTimeMonths"
        Me.txtTimeMonths.Size = New System.Drawing.Size(100, 20)
        Me.txtTimeMonths.TabIndex = 8
        Me.txtTimeMonths.Tag = "89"
        '
        'txtTimeDays
        '
        Me.txtTimeDays.Location = New System.Drawing.Point(332, 97)
        Me.txtTimeDays.Name = "txtTimeDays"
        Me.txtTimeDays.Size = New System.Drawing.Size(100, 20)
        Me.txtTimeDays.TabIndex = 6
        Me.txtTimeDays.Tag = "87"
        '
        'txtTimeHours
        '
        Me.txtTimeHours.Location = New System.Drawing.Point(214, 97)
        Me.txtTimeHours.Name = "txtTimeHours"
        Me.txtTimeHours.Size = New System.Drawing.Size(100, 20)
        Me.txtTimeHours.TabIndex = 5
        Me.txtTimeHours.Tag = "86"
        '
        'txtTimeMinutes
        '
        Me.txtTimeMinutes.Location = New System.Drawing.Point(95, 97)
        Me.txtTimeMinutes.Name = "txtTimeMinutes"
        Me.txtTimeMinutes.Size = New System.Drawing.Size(100, 20)
        Me.txtTimeMinutes.TabIndex = 4
        Me.txtTimeMinutes.Tag = "85"
        '
        'txtTimeSeconds
        '
        Me.txtTimeSeconds.Location = New System.Drawing.Point(447, 39)
        Me.txtTimeSeconds.Name = "txtTimeSeconds"
        Me.txtTimeSeconds.Size = New System.Drawing.Size(100, 20)
        Me.txtTimeSeconds.TabIndex = 3
        Me.txtTimeSeconds.Tag = "84"
        '
        'txtTimeMilliseconds
        '
        Me.txtTimeMilliseconds.Location = New System.Drawing.Point(332, 39)
        Me.txtTimeMilliseconds.Name = "txtTimeMilliseconds"
        Me.txtTimeMilliseconds.Size = New System.Drawing.Size(100, 20)
        Me.txtTimeMilliseconds.TabIndex = 2
        Me.txtTimeMilliseconds.Tag = "83"
        '
        'txtTimeMicroseconds
        '
        Me.txtTimeMicroseconds.Location = New System.Drawing.Point(214, 39)
        Me.txtTimeMicroseconds.Name = "txtTimeMicroseconds"
        Me.txtTimeMicroseconds.Size = New System.Drawing.Size(100, 20)
        Me.txtTimeMicroseconds.TabIndex = 1
        Me.txtTimeMicroseconds.Tag = "82"
        '
        'txtTimeNanoseconds
        '
        Me.txtTimeNanoseconds.Location = New System.Drawing.Point(95, 39)
        Me.txtTimeNanoseconds.Name = "txtTimeNanoseconds"
        Me.txtTimeNanoseconds.Size = New System.Drawing.Size(100, 20)
        Me.txtTimeNanoseconds.TabIndex = 0
        Me.txtTimeNanoseconds.Tag = "81"
        '
        'lblzTimeCenturies
        '
        Me.lblzTimeCenturies.AutoSize = True
        Me.lblzTimeCenturies.Location = New System.Drawing.Point(448, 139)
        Me.lblzTimeCenturies.Name = "lblzTimeCenturies"
        Me.lblzTimeCenturies.Size = New System.Drawing.Size(51, 13)
        Me.lblzTimeCenturies.TabIndex = 147
        Me.lblzTimeCenturies.Text = "Centuries"
        '
        'lblzTimeDecades
        '
        Me.lblzTimeDecades.AutoSize = True
        Me.lblzTimeDecades.Location = New System.Drawing.Point(329, 139)
        Me.lblzTimeDecades.Name = "lblzTimeDecades"
        Me.lblzTimeDecades.Size = New System.Drawing.Size(50, 13)
        Me.lblzTimeDecades.TabIndex = 146
        Me.lblzTimeDecades.Text = "Decades"
        '
        'lblzTimeWeeks
        '
        Me.lblzTimeWeeks.AutoSize = True
        Me.lblzTimeWeeks.Location = New System.Drawing.Point(444, 81)
        Me.lblzTimeWeeks.Name = "lblzTimeWeeks"
        Me.lblzTimeWeeks.Size = New System.Drawing.Size(41, 13)
        Me.lblzTimeWeeks.TabIndex = 143
        Me.lblzTimeWeeks.Text = "Weeks"
        '
        'lblzTimeYears
        '
        Me.lblzTimeYears.AutoSize = True
        Me.lblzTimeYears.Location = New System.Drawing.Point(211, 139)
        Me.lblzTimeYears.Name = "lblzTimeYears"
        Me.lblzTimeYears.Size = New System.Drawing.Size(34, 13)
        Me.lblzTimeYears.TabIndex = 140
        Me.lblzTimeYears.Text = "Years"
        '
        'lblzTimeMonths
        '
        Me.lblzTimeMonths.AutoSize = True
        Me.lblzTimeMonths.Location = New System.Drawing.Point(92, 139)
        Me.lblzTimeMonths.Name = "lblzTimeMonths"
        Me.lblzTimeMonths.Size = New System.Drawing.Size(42, 13)
        Me.lblzTimeMonths.TabIndex = 139
        Me.lblzTimeMonths.Text = "Months"
        '
        'lblzTimeDays
        '
        Me.lblzTimeDays.AutoSize = True
        Me.lblzTimeDays.Location = New System.Drawing.Point(329, 81)
        Me.lblzTimeDays.Name = "lblzTimeDays"
        Me.lblzTimeDays.Size = New System.Drawing.Size(31, 13)
        Me.lblzTimeDays.TabIndex = 138
        Me.lblzTimeDays.Text = "Days"
        '
        'lblzTimeHours
        '
        Me.lblzTimeHours.AutoSize = True
        Me.lblzTimeHours.Location = New System.Drawing.Point(211, 81)
        Me.lblzTimeHours.Name = "lblzTimeHours"
        Me.lblzTimeHours.Size = New System.Drawing.Size(35, 13)
        Me.lblzTimeHours.TabIndex = 137
        Me.lblzTimeHours.Text = "Hours"
        '
        'lblzTimeMinutes
        '
        Me.lblzTimeMinutes.AutoSize = True
        Me.lblzTimeMinutes.Location = New System.Drawing.Point(92, 81)
        Me.lblzTimeMinutes.Name = "lblzTimeMinutes"
        Me.lblzTimeMinutes.Size = New System.Drawing.Size(44, 13)
        Me.lblzTimeMinutes.TabIndex = 136
        Me.lblzTimeMinutes.Text = "Minutes"
        '
        'lblzTimeSeconds
        '
        Me.lblzTimeSeconds.AutoSize = True
        Me.lblzTimeSeconds.Location = New System.Drawing.Point(444, 23)
        Me.lblzTimeSeconds.Name = "lblzTimeSeconds"
        Me.lblzTimeSeconds.Size = New System.Drawing.Size(49, 13)
        Me.lblzTimeSeconds.TabIndex = 135
        Me.lblzTimeSeconds.Text = "Seconds"
        '
        'lblzTimeMilliseconds
        '
        Me.lblzTimeMilliseconds.AutoSize = True
        Me.lblzTimeMilliseconds.Location = New System.Drawing.Point(329, 23)
        Me.lblzTimeMilliseconds.Name = "lblzTimeMilliseconds"
        Me.lblzTimeMilliseconds.Size = New System.Drawing.Size(64, 13)
        Me.lblzTimeMilliseconds.TabIndex = 134
        Me.lblzTimeMilliseconds.Text = "Milliseconds"
        '
        'lblzTimeMicroseconds
        '
        Me.lblzTimeMicroseconds.AutoSize = True
        Me.lblzTimeMicroseconds.Location = New System.Drawing.Point(211, 23)
        Me.lblzTimeMicroseconds.Name = "lblzTimeMicroseconds"
        Me.lblzTimeMicroseconds.Size = New System.Drawing.Size(73, 13)
        Me.lblzTimeMicroseconds.TabIndex = 133
        Me.lblzTimeMicroseconds.Text = "Microseconds"
        '
        'lblzTimeNanoseconds
        '
        Me.lblzTimeNanoseconds.AutoSize = True
        Me.lblzTimeNanoseconds.Location = New System.Drawing.Point(92, 23)
        Me.lblzTimeNanoseconds.Name = "lblzTimeNanoseconds"
        Me.lblzTimeNanoseconds.Size = New System.Drawing.Size(73, 13)
        Me.lblzTimeNanoseconds.TabIndex = 132
        Me.lblzTimeNanoseconds.Text = "Nanoseconds"
        '
        'tbVolume
        '
        Me.tbVolume.Controls.Add(Me.txtVolumeCubicMeters)
        Me.tbVolume.Controls.Add(Me.txtVolumeLiters)
        Me.tbVolume.Controls.Add(Me.txtVolumeMilliliters)
        Me.tbVolume.Controls.Add(Me.txtVolumeMicroliters)
        Me.tbVolume.Controls.Add(Me.PictureBox8)
        Me.tbVolume.Controls.Add(Me.txtVolumeCubicYards)
        Me.tbVolume.Controls.Add(Me.txtVolumeCubicFeet)
        Me.tbVolume.Controls.Add(Me.txtVolumeFluidOunces)
        Me.tbVolume.Controls.Add(Me.cmdCalcVolume)
        Me.tbVolume.Controls.Add(Me.txtVolumeCubicInches)
        Me.tbVolume.Controls.Add(Me.txtVolumeFluidDrams)
        Me.tbVolume.Controls.Add(Me.txtVolumeGallons)
        Me.tbVolume.Controls.Add(Me.txtVolumeQuarts)
        Me.tbVolume.Controls.Add(Me.txtVolumePints)
        Me.tbVolume.Controls.Add(Me.txtVolumeCups)
        Me.tbVolume.Controls.Add(Me.txtVolumeTablespoons)
        Me.tbVolume.Controls.Add(Me.txtVolumeTeaspoons)
        Me.tbVolume.Controls.Add(Me.txtVolumeDrops)
        Me.tbVolume.Controls.Add(Me.lblzVolumeCubicMeters)
        Me.tbVolume.Controls.Add(Me.lblzVolumeLiters)
        Me.tbVolume.Controls.Add(Me.lblzVolumeMilliliters)
        Me.tbVolume.Controls.Add(Me.lblzVolumeMicroliters)
        Me.tbVolume.Controls.Add(Me.lblzVolumeCubicYards)
        Me.tbVolume.Controls.Add(Me.lblzVolumeCubicFeet)
        Me.tbVolume.Controls.Add(Me.lblzVolumeFluidOunces)
        Me.tbVolume.Controls.Add(Me.lblzVolumeCubicInches)
        Me.tbVolume.Controls.Add(Me.lblzVolumeFluidDrams)
        Me.tbVolume.Controls.Add(Me.lblzVolumeGallons)
        Me.tbVolume.Controls.Add(Me.lblzVolumeQuarts)
        Me.tbVolume.Controls.Add(Me.lblzVolumePints)
        Me.tbVolume.Controls.Add(Me.lblzVolumeCups)
        Me.tbVolume.Controls.Add(Me.lblzVolumeTablespoons)
        Me.tbVolume.Controls.Add(Me.lblzVolumeTeaspoons)
        Me.tbVolume.Controls.Add(Me.lblzVolumeDrops)
        Me.tbVolume.Location = New System.Drawing.Point(4, 22)
        Me.tbVolume.Name = "tbVolume"
        Me.tbVolume.Size = New System.Drawing.Size(680, 266)
        Me.tbVolume.TabIndex = 8
        Me.tbVolume.Text = "Volume"
        Me.tbVolume.UseVisualStyleBackColor = True
        '
        'txtVolumeCubicMeters
        '
        Me.txtVolumeCubicMeters.Location = New System.Drawing.Point(451, 210)
        Me.txtVolumeCubicMeters.Name = "txtVolumeCubicMeters"
        Me.txtVolumeCubicMeters.Size = New System.Drawing.Size(100, 20)
        Me.txtVolumeCubicMeters.TabIndex = 15
        Me.txtVolumeCubicMeters.Tag = "108"
        '
        'txtVolumeLiters
        '
        Me.txtVolumeLiters.Location = New System.Drawing.Point(332, 210)
        Me.txtVolumeLiters.Name = "txtVolumeLiters"
        Me.txtVolumeLiters.Size = New System.Drawing.Size(100, 20)
        Me.txtVolumeLiters.TabIndex = 14
        Me.txtVolumeLiters.Tag = "107"
        '
        'txtVolumeMilliliters
        '
        Me.txtVolumeMilliliters.Location = New System.Drawing.Point(214, 210)
        Me.txtVolumeMilliliters.Name = "txtVolumeMilliliters"
        Me.txtVolumeMilliliters.Size = New System.Drawing.Size(100, 20)
        Me.txtVolumeMilliliters.TabIndex = 13
        Me.txtVolumeMilliliters.Tag = "106"
        '
        'txtVolumeMicroliters
        '
        Me.txtVolumeMicroliters.Location = New System.Drawing.Point(95, 210)
        Me.txtVolumeMicroliters.Name = "txtVolumeMicroliters"
        Me.txtVolumeMicroliters.Size = New System.Drawing.Size(100, 20)
        Me.txtVolumeMicroliters.TabIndex = 12
        Me.txtVolumeMicroliters.Tag = "105"
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.InitialImage = Nothing
        Me.PictureBox8.Location = New System.Drawing.Point(27, 25)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(33, 34)
        Me.PictureBox8.TabIndex = 148
        Me.PictureBox8.TabStop = False
        '
        'txtVolumeCubicYards
        '
        Me.txtVolumeCubicYards.Location = New System.Drawing.Point(451, 155)
        Me.txtVolumeCubicYards.Name = "txtVolumeCubicYards"
        Me.txtVolumeCubicYards.Size = New System.Drawing.Size(100, 20)
        Me.txtVolumeCubicYards.TabIndex = 11
        Me.txtVolumeCubicYards.Tag = "104"
        '
        'txtVolumeCubicFeet
        '
        Me.txtVolumeCubicFeet.Location = New System.Drawing.Point(332, 155)
        Me.txtVolumeCubicFeet.Name = "txtVolumeCubicFeet"
        Me.txtVolumeCubicFeet.Size = New System.Drawing.Size(100, 20)
        Me.txtVolumeCubicFeet.TabIndex = 10
        Me.txtVolumeCubicFeet.Tag = "103"
        '
        'txtVolumeFluidOunces
        '
        Me.txtVolumeFluidOunces.Location = New System.Drawing.Point(447, 97)
        Me.txtVolumeFluidOunces.Name = "txtVolumeFluidOunces"
        Me.txtVolumeFluidOunces.Size = New System.Drawing.Size(100, 20)
        Me.txtVolumeFluidOunces.TabIndex = 7
        Me.txtVolumeFluidOunces.Tag = "100"
        '
        'cmdCalcVolume
        '
        Me.cmdCalcVolume.Location = New System.Drawing.Point(451, 238)
        Me.cmdCalcVolume.Name = "cmdCalcVolume"
        Me.cmdCalcVolume.Size = New System.Drawing.Size(75, 23)
        Me.cmdCalcVolume.TabIndex = 16
        Me.cmdCalcVolume.Text = "&Calc Volume"
        Me.cmdCalcVolume.UseVisualStyleBackColor = True
        '
        'txtVolumeCubicInches
        '
        Me.txtVolumeCubicInches.Location = New System.Drawing.Point(214, 155)
        Me.txtVolumeCubicInches.Name = "txtVolumeCubicInches"
        Me.txtVolumeCubicInches.Size = New System.Drawing.Size(100, 20)
        Me.txtVolumeCubicInches.TabIndex = 9
        Me.txtVolumeCubicInches.Tag = "102"
        '
        'txtVolumeFluidDrams
        '
        Me.txtVolumeFluidDrams.Location = New System.Drawing.Point(95, 155)
        Me.txtVolumeFluidDrams.Name = "txtVolumeFluidDrams"
        Me.txtVolumeFluidDrams.Size = New System.Drawing.Size(100, 20)
        Me.txtVolumeFluidDrams.TabIndex = 8
        Me.txtVolumeFluidDrams.Tag = "101"
        '
        'txtVolumeGallons
        '
        Me.txtVolumeGallons.Location = New System.Drawing.Point(332, 97)
        Me.txtVolumeGallons.Name = "txtVolumeGallons"
        Me.txtVolumeGallons.Size = New System.Drawing.Size(100, 20)
        Me.txtVolumeGallons.TabIndex = 6
        Me.txtVolumeGallons.Tag = "99"
        '
        'txtVolumeQuarts
        '
        Me.txtVolumeQuarts.Location = New System.Drawing.Point(214, 97)
        Me.txtVolumeQuarts.Name = "txtVolumeQuarts"
        Me.txtVolumeQuarts.Size = New System.Drawing.Size(100, 20)
        Me.txtVolumeQuarts.TabIndex = 5
        Me.txtVolumeQuarts.Tag = "98"
        '
        'txtVolumePints
        '
        Me.txtVolumePints.Location = New System.Drawing.Point(95, 97)
        Me.txtVolumePints.Name = "txtVolumePints"
        Me.txtVolumePints.Size = New System.Drawing.Size(100, 20)
        Me.txtVolumePints.TabIndex = 4
        Me.txtVolumePints.Tag = "97"
        '
        'txtVolumeCups
        '
        Me.txtVolumeCups.Location = New System.Drawing.Point(447, 39)
        Me.txtVolumeCups.Name = "txtVolumeCups"
        Me.txtVolumeCups.Size = New System.Drawing.Size(100, 20)
        Me.txtVolumeCups.TabIndex = 3
        Me.txtVolumeCups.Tag = "96"
        '
        'txtVolumeTablespoons
        '
        Me.txtVolumeTablespoons.Location = New System.Drawing.Point(332, 39)
        Me.txtVolumeTablespoons.Name = "txtVolumeTablespoons"
        Me.txtVolumeTablespoons.Size = New System.Drawing.Size(100, 20)
        Me.txtVolumeTablespoons.TabIndex = 2
        Me.txtVolumeTablespoons.Tag = "95"
        '
        'txtVolumeTeaspoons
        '
        Me.txtVolumeTeaspoons.Location = New System.Drawing.Point(214, 39)
        Me.txtVolumeTeaspoons.Name = "txtVolumeTeaspoons"
        Me.txtVolumeTeaspoons.Size = New System.Drawing.Size(100, 20)
        Me.txtVolumeTeaspoons.TabIndex = 1
        Me.txtVolumeTeaspoons.Tag = "94"
        '
        'txtVolumeDrops
        '
        Me.txtVolumeDrops.Location = New System.Drawing.Point(95, 39)
        Me.txtVolumeDrops.Name = "txtVolumeDrops"
        Me.txtVolumeDrops.Size = New System.Drawing.Size(100, 20)
        Me.txtVolumeDrops.TabIndex = 0
        Me.txtVolumeDrops.Tag = "93"
        '
        'lblzVolumeCubicMeters
        '
        Me.lblzVolumeCubicMeters.AutoSize = True
        Me.lblzVolumeCubicMeters.Location = New System.Drawing.Point(448, 194)
        Me.lblzVolumeCubicMeters.Name = "lblzVolumeCubicMeters"
        Me.lblzVolumeCubicMeters.Size = New System.Drawing.Size(69, 13)
        Me.lblzVolumeCubicMeters.TabIndex = 156
        Me.lblzVolumeCubicMeters.Text = "Cubic Meters"
        '
        'lblzVolumeLiters
        '
        Me.lblzVolumeLiters.AutoSize = True
        Me.lblzVolumeLiters.Location = New System.Drawing.Point(329, 194)
        Me.lblzVolumeLiters.Name = "lblzVolumeLiters"
        Me.lblzVolumeLiters.Size = New System.Drawing.Size(32, 13)
        Me.lblzVolumeLiters.TabIndex = 155
        Me.lblzVolumeLiters.Text = "Liters"
        '
        'lblzVolumeMilliliters
        '
        Me.lblzVolumeMilliliters.AutoSize = True
        Me.lblzVolumeMilliliters.Location = New System.Drawing.Point(211, 194)
        Me.lblzVolumeMilliliters.Name = "lblzVolumeMilliliters"
        Me.lblzVolumeMilliliters.Size = New System.Drawing.Size(45, 13)
        Me.lblzVolumeMilliliters.TabIndex = 152
        Me.lblzVolumeMilliliters.Text = "Milliliters"
        '
        'lblzVolumeMicroliters
        '
        Me.lblzVolumeMicroliters.AutoSize = True
        Me.lblzVolumeMicroliters.Location = New System.Drawing.Point(92, 194)
        Me.lblzVolumeMicroliters.Name = "lblzVolumeMicroliters"
        Me.lblzVolumeMicroliters.Size = New System.Drawing.Size(54, 13)
        Me.lblzVolumeMicroliters.TabIndex = 151
        Me.lblzVolumeMicroliters.Text = "Microliters"
        '
        'lblzVolumeCubicYards
        '
        Me.lblzVolumeCubicYards.AutoSize = True
        Me.lblzVolumeCubicYards.Location = New System.Drawing.Point(448, 139)
        Me.lblzVolumeCubicYards.Name = "lblzVolumeCubicYards"
        Me.lblzVolumeCubicYards.Size = New System.Drawing.Size(64, 13)
        Me.lblzVolumeCubicYards.TabIndex = 147
        Me.lblzVolumeCubicYards.Text = "Cubic Yards"
        '
        'lblzVolumeCubicFeet
        '
        Me.lblzVolumeCubicFeet.AutoSize = True
        Me.lblzVolumeCubicFeet.Location = New System.Drawing.Point(329, 139)
        Me.lblzVolumeCubicFeet.Name = "lblzVolumeCubicFeet"
        Me.lblzVolumeCubicFeet.Size = New System.Drawing.Size(58, 13)
        Me.lblzVolumeCubicFeet.TabIndex = 146
        Me.lblzVolumeCubicFeet.Text = "Cubic Feet"
        '
        'lblzVolumeFluidOunces
        '
        Me.lblzVolumeFluidOunces.AutoSize = True
        Me.lblzVolumeFluidOunces.Location = New System.Drawing.Point(444, 81)
        Me.lblzVolumeFluidOunces.Name = "lblzVolumeFluidOunces"
        Me.lblzVolumeFluidOunces.Size = New System.Drawing.Size(69, 13)
        Me.lblzVolumeFluidOunces.TabIndex = 143
        Me.lblzVolumeFluidOunces.Text = "Fluid Ounces"
        '
        'lblzVolumeCubicInches
        '
        Me.lblzVolumeCubicInches.AutoSize = True
        Me.lblzVolumeCubicInches.Location = New System.Drawing.Point(211, 139)
        Me.lblzVolumeCubicInches.Name = "lblzVolumeCubicInches"
        Me.lblzVolumeCubicInches.Size = New System.Drawing.Size(69, 13)
        Me.lblzVolumeCubicInches.TabIndex = 140
        Me.lblzVolumeCubicInches.Text = "Cubic Inches"
        '
        'lblzVolumeFluidDrams
        '
        Me.lblzVolumeFluidDrams.AutoSize = True
        Me.lblzVolumeFluidDrams.Location = New System.Drawing.Point(92, 139)
        Me.lblzVolumeFluidDrams.Name = "lblzVolumeFluidDrams"
        Me.lblzVolumeFluidDrams.Size = New System.Drawing.Size(92, 13)
        Me.lblzVolumeFluidDrams.TabIndex = 139
        Me.lblzVolumeFluidDrams.Text = "Fluid Drams (U.S.)"
        '
        'lblzVolumeGallons
        '
        Me.lblzVolumeGallons.AutoSize = True
        Me.lblzVolumeGallons.Location = New System.Drawing.Point(329, 81)
        Me.lblzVolumeGallons.Name = "lblzVolumeGallons"
        Me.lblzVolumeGallons.Size = New System.Drawing.Size(42, 13)
        Me.lblzVolumeGallons.TabIndex = 138
        Me.lblzVolumeGallons.Text = "Gallons"
        '
        'lblzVolumeQuarts
        '
        Me.lblzVolumeQuarts.AutoSize = True
        Me.lblzVolumeQuarts.Location = New System.Drawing.Point(211, 81)
        Me.lblzVolumeQuarts.Name = "lblzVolumeQuarts"
        Me.lblzVolumeQuarts.Size = New System.Drawing.Size(38, 13)
        Me.lblzVolumeQuarts.TabIndex = 137
        Me.lblzVolumeQuarts.Text = "Quarts"
        '
        'lblzVolumePints
        '
        Me.lblzVolumePints.AutoSize = True
        Me.lblzVolumePints.Location = New System.Drawing.Point(92, 81)
        Me.lblzVolumePints.Name = "lblzVolumePints"
        Me.lblzVolumePints.Size = New System.Drawing.Size(30, 13)
        Me.lblzVolumePints.TabIndex = 136
        Me.lblzVolumePints.Text = "Pints"
        '
        'lblzVolumeCups
        '
        Me.lblzVolumeCups.AutoSize = True
        Me.lblzVolumeCups.Location = New System.Drawing.Point(444, 23)
        Me.lblzVolumeCups.Name = "lblzVolumeCups"
        Me.lblzVolumeCups.Size = New System.Drawing.Size(31, 13)
        Me.lblzVolumeCups.TabIndex = 135
        Me.lblzVolumeCups.Text = "Cups"
        '
        'lblzVolumeTablespoons
        '
        Me.lblzVolumeTablespoons.AutoSize = True
        Me.lblzVolumeTablespoons.Location = New System.Drawing.Point(329, 23)
        Me.lblzVolumeTablespoons.Name = "lblzVolumeTablespoons"
        Me.lblzVolumeTablespoons.Size = New System.Drawing.Size(68, 13)
        Me.lblzVolumeTablespoons.TabIndex = 134
        Me.lblzVolumeTablespoons.Text = "Tablespoons"
        '
        'lblzVolumeTeaspoons
        '
        Me.lblzVolumeTeaspoons.AutoSize = True
        Me.lblzVolumeTeaspoons.Location = New System.Drawing.Point(211, 23)
        Me.lblzVolumeTeaspoons.Name = "lblzVolumeTeaspoons"
        Me.lblzVolumeTeaspoons.Size = New System.Drawing.Size(60, 13)
        Me.lblzVolumeTeaspoons.TabIndex = 133
        Me.lblzVolumeTeaspoons.Text = "Teaspoons"
        '
        'lblzVolumeDrops
        '
        Me.lblzVolumeDrops.AutoSize = True
        Me.lblzVolumeDrops.Location = New System.Drawing.Point(92, 23)
        Me.lblzVolumeDrops.Name = "lblzVolumeDrops"
        Me.lblzVolumeDrops.Size = New System.Drawing.Size(79, 13)
        Me.lblzVolumeDrops.TabIndex = 132
        Me.lblzVolumeDrops.Text = "Drops (approx.)"
        '
        'tbWeight
        '
        Me.tbWeight.Controls.Add(Me.PictureBox9)
        Me.tbWeight.Controls.Add(Me.txtWeightMetricTons)
        Me.tbWeight.Controls.Add(Me.txtWeightKilograms)
        Me.tbWeight.Controls.Add(Me.txtWeightTons)
        Me.tbWeight.Controls.Add(Me.cmdCalcWeight)
        Me.tbWeight.Controls.Add(Me.txtWeightGrams)
        Me.tbWeight.Controls.Add(Me.txtWeightMilligrams)
        Me.tbWeight.Controls.Add(Me.txtWeightPounds)
    End Sub

End Class
