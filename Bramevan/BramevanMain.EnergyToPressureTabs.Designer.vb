Partial Class BramevanMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeEnergyToPressureTabs()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BramevanMain))
        '
        'lblzAreaSqYd
        '
        Me.lblzAreaSqYd.Size = New System.Drawing.Size(71, 13)
        Me.lblzAreaSqYd.TabIndex = 30
        Me.lblzAreaSqYd.Text = "Square Yards"
        '
        'lblzAreaSqFt
        '
        Me.lblzAreaSqFt.AutoSize = True
        Me.lblzAreaSqFt.Location = New System.Drawing.Point(211, 23)
        Me.lblzAreaSqFt.Name = "lblzAreaSqFt"
        Me.lblzAreaSqFt.Size = New System.Drawing.Size(65, 13)
        Me.lblzAreaSqFt.TabIndex = 29
        Me.lblzAreaSqFt.Text = "Square Feet"
        '
        'lblzAreaSqIn
        '
        Me.lblzAreaSqIn.AutoSize = True
        Me.lblzAreaSqIn.Location = New System.Drawing.Point(92, 23)
        Me.lblzAreaSqIn.Name = "lblzAreaSqIn"
        Me.lblzAreaSqIn.Size = New System.Drawing.Size(76, 13)
        Me.lblzAreaSqIn.TabIndex = 28
        Me.lblzAreaSqIn.Text = "Square Inches"
        '
        'tbEnergy
        '
        Me.tbEnergy.Controls.Add(Me.PictureBox3)
        Me.tbEnergy.Controls.Add(Me.txtEnergyKilogramMeters)
        Me.tbEnergy.Controls.Add(Me.txtEnergyJoules)
        Me.tbEnergy.Controls.Add(Me.txtEnergyKwHours)
        Me.tbEnergy.Controls.Add(Me.cmdCalcEnergy)
        Me.tbEnergy.Controls.Add(Me.txtEnergyMillijoules)
        Me.tbEnergy.Controls.Add(Me.txtEnergyErges)
        Me.tbEnergy.Controls.Add(Me.txtEnergyWattHours)
        Me.tbEnergy.Controls.Add(Me.txtEnergyKilocalories)
        Me.tbEnergy.Controls.Add(Me.txtEnergyCalories)
        Me.tbEnergy.Controls.Add(Me.txtEnergyLiterAtmospheres)
        Me.tbEnergy.Controls.Add(Me.txtEnergyHpHours)
        Me.tbEnergy.Controls.Add(Me.txtEnergyFootPounds)
        Me.tbEnergy.Controls.Add(Me.txtEnergyBTUs)
        Me.tbEnergy.Controls.Add(Me.lblzEnergyKilogramMeters)
        Me.tbEnergy.Controls.Add(Me.lblzEnergyJoules)
        Me.tbEnergy.Controls.Add(Me.lblzEnergyKwHours)
        Me.tbEnergy.Controls.Add(Me.lblzEnergyMillijoules)
        Me.tbEnergy.Controls.Add(Me.lblzEnergyErges)
        Me.tbEnergy.Controls.Add(Me.lblzEnergyWattHours)
        Me.tbEnergy.Controls.Add(Me.lblzEnergyKilocalories)
        Me.tbEnergy.Controls.Add(Me.lblzEnergyCalories)
        Me.tbEnergy.Controls.Add(Me.lblzEnergyLiterAtmospheres)
        Me.tbEnergy.Controls.Add(Me.lblzEnergyHpHours)
        Me.tbEnergy.Controls.Add(Me.lblzEnergyFootPounds)
        Me.tbEnergy.Controls.Add(Me.lblzEnergyBTUs)
        Me.tbEnergy.Location = New System.Drawing.Point(4, 22)
        Me.tbEnergy.Name = "tbEnergy"
        Me.tbEnergy.Size = New System.Drawing.Size(680, 266)
        Me.tbEnergy.TabIndex = 2
        Me.tbEnergy.Text = "Energy"
        Me.tbEnergy.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.InitialImage = Nothing
        Me.PictureBox3.Location = New System.Drawing.Point(27, 25)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(33, 34)
        Me.PictureBox3.TabIndex = 70
        Me.PictureBox3.TabStop = False
        '
        'txtEnergyKilogramMeters
        '
        Me.txtEnergyKilogramMeters.Location = New System.Drawing.Point(451, 155)
        Me.txtEnergyKilogramMeters.Name = "txtEnergyKilogramMeters"
        Me.txtEnergyKilogramMeters.Size = New System.Drawing.Size(100, 20)
        Me.txtEnergyKilogramMeters.TabIndex = 11
        Me.txtEnergyKilogramMeters.Tag = "33"
        '
        'txtEnergyJoules
        '
        Me.txtEnergyJoules.Location = New System.Drawing.Point(332, 155)
        Me.txtEnergyJoules.Name = "txtEnergyJoules"
        Me.txtEnergyJoules.Size = New System.Drawing.Size(100, 20)
        Me.txtEnergyJoules.TabIndex = 10
        Me.txtEnergyJoules.Tag = "32"
        '
        'txtEnergyKwHours
        '
        Me.txtEnergyKwHours.Location = New System.Drawing.Point(447, 97)
        Me.txtEnergyKwHours.Name = "txtEnergyKwHours"
        Me.txtEnergyKwHours.Size = New System.Drawing.Size(100, 20)
        Me.txtEnergyKwHours.TabIndex = 7
        Me.txtEnergyKwHours.Tag = "29"
        '
        'cmdCalcEnergy
        '
        Me.cmdCalcEnergy.Location = New System.Drawing.Point(451, 196)
        Me.cmdCalcEnergy.Name = "cmdCalcEnergy"
        Me.cmdCalcEnergy.Size = New System.Drawing.Size(75, 23)
        Me.cmdCalcEnergy.TabIndex = 12
        Me.cmdCalcEnergy.Text = "&Calc Energy"
        Me.cmdCalcEnergy.UseVisualStyleBackColor = True
        '
        'txtEnergyMillijoules
        '
        Me.txtEnergyMillijoules.Location = New System.Drawing.Point(214, 155)
        Me.txtEnergyMillijoules.Name = "txtEnergyMillijoules"
        Me.txtEnergyMillijoules.Size = New System.Drawing.Size(100, 20)
        Me.txtEnergyMillijoules.TabIndex = 9
        Me.txtEnergyMillijoules.Tag = "31"
        '
        'txtEnergyErges
        '
        Me.txtEnergyErges.Location = New System.Drawing.Point(95, 155)
        Me.txtEnergyErges.Name = "txtEnergyErges"
        Me.txtEnergyErges.Size = New System.Drawing.Size(100, 20)
        Me.txtEnergyErges.TabIndex = 8
        Me.txtEnergyErges.Tag = "30"
        '
        'txtEnergyWattHours
        '
        Me.txtEnergyWattHours.Location = New System.Drawing.Point(332, 97)
        Me.txtEnergyWattHours.Name = "txtEnergyWattHours"
        Me.txtEnergyWattHours.Size = New System.Drawing.Size(100, 20)
        Me.txtEnergyWattHours.TabIndex = 6
        Me.txtEnergyWattHours.Tag = "28"
        '
        'txtEnergyKilocalories
        '
        Me.txtEnergyKilocalories.Location = New System.Drawing.Point(214, 97)
        Me.txtEnergyKilocalories.Name = "txtEnergyKilocalories"
        Me.txtEnergyKilocalories.Size = New System.Drawing.Size(100, 20)
        Me.txtEnergyKilocalories.TabIndex = 5
        Me.txtEnergyKilocalories.Tag = "27"
        '
        'txtEnergyCalories
        '
        Me.txtEnergyCalories.Location = New System.Drawing.Point(95, 97)
        Me.txtEnergyCalories.Name = "txtEnergyCalories"
        Me.txtEnergyCalories.Size = New System.Drawing.Size(100, 20)
        Me.txtEnergyCalories.TabIndex = 4
        Me.txtEnergyCalories.Tag = "26"
        '
        'txtEnergyLiterAtmospheres
        '
        Me.txtEnergyLiterAtmospheres.Location = New System.Drawing.Point(447, 39)
        Me.txtEnergyLiterAtmospheres.Name = "txtEnergyLiterAtmospheres"
        Me.txtEnergyLiterAtmospheres.Size = New System.Drawing.Size(100, 20)
        Me.txtEnergyLiterAtmospheres.TabIndex = 3
        Me.txtEnergyLiterAtmospheres.Tag = "25"
        '
        'txtEnergyHpHours
        '
        Me.txtEnergyHpHours.Location = New System.Drawing.Point(332, 39)
        Me.txtEnergyHpHours.Name = "txtEnergyHpHours"
        Me.txtEnergyHpHours.Size = New System.Drawing.Size(100, 20)
        Me.txtEnergyHpHours.TabIndex = 2
        Me.txtEnergyHpHours.Tag = "24"
        '
        'txtEnergyFootPounds
        '
        Me.txtEnergyFootPounds.Location = New System.Drawing.Point(214, 39)
        Me.txtEnergyFootPounds.Name = "txtEnergyFootPounds"
        Me.txtEnergyFootPounds.Size = New System.Drawing.Size(100, 20)
        Me.txtEnergyFootPounds.TabIndex = 1
        Me.txtEnergyFootPounds.Tag = "23"
        '
        'txtEnergyBTUs
        '
        Me.txtEnergyBTUs.Location = New System.Drawing.Point(95, 39)
        Me.txtEnergyBTUs.Name = "txtEnergyBTUs"
        Me.txtEnergyBTUs.Size = New System.Drawing.Size(100, 20)
        Me.txtEnergyBTUs.TabIndex = 0
        Me.txtEnergyBTUs.Tag = "22"
        '
        'lblzEnergyKilogramMeters
        '
        Me.lblzEnergyKilogramMeters.AutoSize = True
        Me.lblzEnergyKilogramMeters.Location = New System.Drawing.Point(448, 139)
        Me.lblzEnergyKilogramMeters.Name = "lblzEnergyKilogramMeters"
        Me.lblzEnergyKilogramMeters.Size = New System.Drawing.Size(82, 13)
        Me.lblzEnergyKilogramMeters.TabIndex = 69
        Me.lblzEnergyKilogramMeters.Text = "Kilogram-Meters"
        '
        'lblzEnergyJoules
        '
        Me.lblzEnergyJoules.AutoSize = True
        Me.lblzEnergyJoules.Location = New System.Drawing.Point(329, 139)
        Me.lblzEnergyJoules.Name = "lblzEnergyJoules"
        Me.lblzEnergyJoules.Size = New System.Drawing.Size(37, 13)
        Me.lblzEnergyJoules.TabIndex = 68
        Me.lblzEnergyJoules.Text = "Joules"
        '
        'lblzEnergyKwHours
        '
        Me.lblzEnergyKwHours.AutoSize = True
        Me.lblzEnergyKwHours.Location = New System.Drawing.Point(444, 81)
        Me.lblzEnergyKwHours.Name = "lblzEnergyKwHours"
        Me.lblzEnergyKwHours.Size = New System.Drawing.Size(56, 13)
        Me.lblzEnergyKwHours.TabIndex = 65
        Me.lblzEnergyKwHours.Text = "KW-Hours"
        '
        'lblzEnergyMillijoules
        '
        Me.lblzEnergyMillijoules.AutoSize = True
        Me.lblzEnergyMillijoules.Location = New System.Drawing.Point(211, 139)
        Me.lblzEnergyMillijoules.Name = "lblzEnergyMillijoules"
        Me.lblzEnergyMillijoules.Size = New System.Drawing.Size(51, 13)
        Me.lblzEnergyMillijoules.TabIndex = 62
        Me.lblzEnergyMillijoules.Text = "Millijoules"
        '
        'lblzEnergyErges
        '
        Me.lblzEnergyErges.AutoSize = True
        Me.lblzEnergyErges.Location = New System.Drawing.Point(92, 139)
        Me.lblzEnergyErges.Name = "lblzEnergyErges"
        Me.lblzEnergyErges.Size = New System.Drawing.Size(34, 13)
        Me.lblzEnergyErges.TabIndex = 61
        Me.lblzEnergyErges.Text = "Erges"
        '
        'lblzEnergyWattHours
        '
        Me.lblzEnergyWattHours.AutoSize = True
        Me.lblzEnergyWattHours.Location = New System.Drawing.Point(329, 81)
        Me.lblzEnergyWattHours.Name = "lblzEnergyWattHours"
        Me.lblzEnergyWattHours.Size = New System.Drawing.Size(61, 13)
        Me.lblzEnergyWattHours.TabIndex = 60
        Me.lblzEnergyWattHours.Text = "Watt-Hours"
        '
        'lblzEnergyKilocalories
        '
        Me.lblzEnergyKilocalories.AutoSize = True
        Me.lblzEnergyKilocalories.Location = New System.Drawing.Point(211, 81)
        Me.lblzEnergyKilocalories.Name = "lblzEnergyKilocalories"
        Me.lblzEnergyKilocalories.Size = New System.Drawing.Size(60, 13)
        Me.lblzEnergyKilocalories.TabIndex = 59
        Me.lblzEnergyKilocalories.Text = "Kilocalories"
        '
        'lblzEnergyCalories
        '
        Me.lblzEnergyCalories.AutoSize = True
        Me.lblzEnergyCalories.Location = New System.Drawing.Point(92, 81)
        Me.lblzEnergyCalories.Name = "lblzEnergyCalories"
        Me.lblzEnergyCalories.Size = New System.Drawing.Size(44, 13)
        Me.lblzEnergyCalories.TabIndex = 58
        Me.lblzEnergyCalories.Text = "Calories"
        '
        'lblzEnergyLiterAtmospheres
        '
        Me.lblzEnergyLiterAtmospheres.AutoSize = True
        Me.lblzEnergyLiterAtmospheres.Location = New System.Drawing.Point(444, 23)
        Me.lblzEnergyLiterAtmospheres.Name = "lblzEnergyLiterAtmospheres"
        Me.lblzEnergyLiterAtmospheres.Size = New System.Drawing.Size(91, 13)
        Me.lblzEnergyLiterAtmospheres.TabIndex = 57
        Me.lblzEnergyLiterAtmospheres.Text = "Liter-Atmospheres"
        '
        'lblzEnergyHpHours
        '
        Me.lblzEnergyHpHours.AutoSize = True
        Me.lblzEnergyHpHours.Location = New System.Drawing.Point(329, 23)
        Me.lblzEnergyHpHours.Name = "lblzEnergyHpHours"
        Me.lblzEnergyHpHours.Size = New System.Drawing.Size(55, 13)
        Me.lblzEnergyHpHours.TabIndex = 56
        Me.lblzEnergyHpHours.Text = "Hp.-Hours"
        '
        'lblzEnergyFootPounds
        '
        Me.lblzEnergyFootPounds.AutoSize = True
        Me.lblzEnergyFootPounds.Location = New System.Drawing.Point(211, 23)
        Me.lblzEnergyFootPounds.Name = "lblzEnergyFootPounds"
        Me.lblzEnergyFootPounds.Size = New System.Drawing.Size(67, 13)
        Me.lblzEnergyFootPounds.TabIndex = 55
        Me.lblzEnergyFootPounds.Text = "Foot-Pounds"
        '
        'lblzEnergyBTUs
        '
        Me.lblzEnergyBTUs.AutoSize = True
        Me.lblzEnergyBTUs.Location = New System.Drawing.Point(92, 23)
        Me.lblzEnergyBTUs.Name = "lblzEnergyBTUs"
        Me.lblzEnergyBTUs.Size = New System.Drawing.Size(34, 13)
        Me.lblzEnergyBTUs.TabIndex = 54
        Me.lblzEnergyBTUs.Text = "BTUs"
        '
        'tbLength
        '
        Me.tbLength.Controls.Add(Me.PictureBox4)
        Me.tbLength.Controls.Add(Me.txtLengthMillimeters)
        Me.tbLength.Controls.Add(Me.txtLengthMicrons)
        Me.tbLength.Controls.Add(Me.txtLengthMeter)
        Me.tbLength.Controls.Add(Me.cmdCalcLength)
        Me.tbLength.Controls.Add(Me.txtLengthNanometers)
        Me.tbLength.Controls.Add(Me.txtLengthAngstroms)
        Me.tbLength.Controls.Add(Me.txtLengthCentimeters)
        Me.tbLength.Controls.Add(Me.txtLengthKilometers)
        Me.tbLength.Controls.Add(Me.txtLengthMiles)
        Me.tbLength.Controls.Add(Me.txtLengthYards)
        Me.tbLength.Controls.Add(Me.txtLengthFeet)
        Me.tbLength.Controls.Add(Me.txtLengthInches)
        Me.tbLength.Controls.Add(Me.txtLengthMils)
        Me.tbLength.Controls.Add(Me.lblzLengthMillimeters)
        Me.tbLength.Controls.Add(Me.lblzLengthMicrons)
        Me.tbLength.Controls.Add(Me.lblzLengthMeters)
        Me.tbLength.Controls.Add(Me.lblzLengthNanometers)
        Me.tbLength.Controls.Add(Me.lblzLengthAngstroms)
        Me.tbLength.Controls.Add(Me.lblzLengthCentimeters)
        Me.tbLength.Controls.Add(Me.lblzLengthKilometers)
        Me.tbLength.Controls.Add(Me.lblzLengthMiles)
        Me.tbLength.Controls.Add(Me.lblzLengthYards)
        Me.tbLength.Controls.Add(Me.lblzLengthFeet)
        Me.tbLength.Controls.Add(Me.lblzLengthInches)
        Me.tbLength.Controls.Add(Me.lblzLengthMils)
        Me.tbLength.Location = New System.Drawing.Point(4, 22)
        Me.tbLength.Name = "tbLength"
        Me.tbLength.Size = New System.Drawing.Size(680, 266)
        Me.tbLength.TabIndex = 3
        Me.tbLength.Text = "Length"
        Me.tbLength.UseVisualStyleBackColor = True
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.InitialImage = Nothing
        Me.PictureBox4.Location = New System.Drawing.Point(27, 25)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(33, 34)
        Me.PictureBox4.TabIndex = 96
        Me.PictureBox4.TabStop = False
        '
        'txtLengthMillimeters
        '
        Me.txtLengthMillimeters.Location = New System.Drawing.Point(451, 155)
        Me.txtLengthMillimeters.Name = "txtLengthMillimeters"
        Me.txtLengthMillimeters.Size = New System.Drawing.Size(100, 20)
        Me.txtLengthMillimeters.TabIndex = 11
        Me.txtLengthMillimeters.Tag = "45"
        '
        'txtLengthMicrons
        '
        Me.txtLengthMicrons.Location = New System.Drawing.Point(332, 155)
        Me.txtLengthMicrons.Name = "txtLengthMicrons"
        Me.txtLengthMicrons.Size = New System.Drawing.Size(100, 20)
        Me.txtLengthMicrons.TabIndex = 10
        Me.txtLengthMicrons.Tag = "44"
        '
        'txtLengthMeter
        '
        Me.txtLengthMeter.Location = New System.Drawing.Point(447, 97)
        Me.txtLengthMeter.Name = "txtLengthMeter"
        Me.txtLengthMeter.Size = New System.Drawing.Size(100, 20)
        Me.txtLengthMeter.TabIndex = 7
        Me.txtLengthMeter.Tag = "41"
        '
        'cmdCalcLength
        '
        Me.cmdCalcLength.Location = New System.Drawing.Point(451, 196)
        Me.cmdCalcLength.Name = "cmdCalcLength"
        Me.cmdCalcLength.Size = New System.Drawing.Size(75, 23)
        Me.cmdCalcLength.TabIndex = 12
        Me.cmdCalcLength.Text = "&Calc Length"
        Me.cmdCalcLength.UseVisualStyleBackColor = True
        '
        'txtLengthNanometers
        '
        Me.txtLengthNanometers.Location = New System.Drawing.Point(214, 155)
        Me.txtLengthNanometers.Name = "txtLengthNanometers"
        Me.txtLengthNanometers.Size = New System.Drawing.Size(100, 20)
        Me.txtLengthNanometers.TabIndex = 9
        Me.txtLengthNanometers.Tag = "43"
        '
        'txtLengthAngstroms
        '
        Me.txtLengthAngstroms.Location = New System.Drawing.Point(95, 155)
        Me.txtLengthAngstroms.Name = "txtLengthAngstroms"
        Me.txtLengthAngstroms.Size = New System.Drawing.Size(100, 20)
        Me.txtLengthAngstroms.TabIndex = 8
        Me.txtLengthAngstroms.Tag = "42"
        '
        'txtLengthCentimeters
        '
        Me.txtLengthCentimeters.Location = New System.Drawing.Point(332, 97)
        Me.txtLengthCentimeters.Name = "txtLengthCentimeters"
        Me.txtLengthCentimeters.Size = New System.Drawing.Size(100, 20)
        Me.txtLengthCentimeters.TabIndex = 6
        Me.txtLengthCentimeters.Tag = "40"
        '
        'txtLengthKilometers
        '
        Me.txtLengthKilometers.Location = New System.Drawing.Point(214, 97)
        Me.txtLengthKilometers.Name = "txtLengthKilometers"
        Me.txtLengthKilometers.Size = New System.Drawing.Size(100, 20)
        Me.txtLengthKilometers.TabIndex = 5
        Me.txtLengthKilometers.Tag = "39"
        '
        'txtLengthMiles
        '
        Me.txtLengthMiles.Location = New System.Drawing.Point(95, 97)
        Me.txtLengthMiles.Name = "txtLengthMiles"
        Me.txtLengthMiles.Size = New System.Drawing.Size(100, 20)
        Me.txtLengthMiles.TabIndex = 4
        Me.txtLengthMiles.Tag = "38"
        '
        'txtLengthYards
        '
        Me.txtLengthYards.Location = New System.Drawing.Point(447, 39)
        Me.txtLengthYards.Name = "txtLengthYards"
        Me.txtLengthYards.Size = New System.Drawing.Size(100, 20)
        Me.txtLengthYards.TabIndex = 3
        Me.txtLengthYards.Tag = "37"
        '
        'txtLengthFeet
        '
        Me.txtLengthFeet.Location = New System.Drawing.Point(332, 39)
        Me.txtLengthFeet.Name = "txtLengthFeet"
        Me.txtLengthFeet.Size = New System.Drawing.Size(100, 20)
        Me.txtLengthFeet.TabIndex = 2
        Me.txtLengthFeet.Tag = "36"
        '
        'txtLengthInches
        '
        Me.txtLengthInches.Location = New System.Drawing.Point(214, 39)
        Me.txtLengthInches.Name = "txtLengthInches"
        Me.txtLengthInches.Size = New System.Drawing.Size(100, 20)
        Me.txtLengthInches.TabIndex = 1
        Me.txtLengthInches.Tag = "35"
        '
        'txtLengthMils
        '
        Me.txtLengthMils.Location = New System.Drawing.Point(95, 39)
        Me.txtLengthMils.Name = "txtLengthMils"
        Me.txtLengthMils.Size = New System.Drawing.Size(100, 20)
        Me.txtLengthMils.TabIndex = 0
        Me.txtLengthMils.Tag = "34"
        '
        'lblzLengthMillimeters
        '
        Me.lblzLengthMillimeters.AutoSize = True
        Me.lblzLengthMillimeters.Location = New System.Drawing.Point(448, 139)
        Me.lblzLengthMillimeters.Name = "lblzLengthMillimeters"
        Me.lblzLengthMillimeters.Size = New System.Drawing.Size(55, 13)
        Me.lblzLengthMillimeters.TabIndex = 95
        Me.lblzLengthMillimeters.Text = "Millimeters"
        '
        'lblzLengthMicrons
        '
        Me.lblzLengthMicrons.AutoSize = True
        Me.lblzLengthMicrons.Location = New System.Drawing.Point(329, 139)
        Me.lblzLengthMicrons.Name = "lblzLengthMicrons"
        Me.lblzLengthMicrons.Size = New System.Drawing.Size(44, 13)
        Me.lblzLengthMicrons.TabIndex = 94
        Me.lblzLengthMicrons.Text = "Microns"
        '
        'lblzLengthMeters
        '
        Me.lblzLengthMeters.AutoSize = True
        Me.lblzLengthMeters.Location = New System.Drawing.Point(444, 81)
        Me.lblzLengthMeters.Name = "lblzLengthMeters"
        Me.lblzLengthMeters.Size = New System.Drawing.Size(39, 13)
        Me.lblzLengthMeters.TabIndex = 91
        Me.lblzLengthMeters.Text = "Meters"
        '
        'lblzLengthNanometers
        '
        Me.lblzLengthNanometers.AutoSize = True
        Me.lblzLengthNanometers.Location = New System.Drawing.Point(211, 139)
        Me.lblzLengthNanometers.Name = "lblzLengthNanometers"
        Me.lblzLengthNanometers.Size = New System.Drawing.Size(64, 13)
        Me.lblzLengthNanometers.TabIndex = 88
        Me.lblzLengthNanometers.Text = "Nanometers"
        '
        'lblzLengthAngstroms
        '
        Me.lblzLengthAngstroms.AutoSize = True
        Me.lblzLengthAngstroms.Location = New System.Drawing.Point(92, 139)
        Me.lblzLengthAngstroms.Name = "lblzLengthAngstroms"
        Me.lblzLengthAngstroms.Size = New System.Drawing.Size(56, 13)
        Me.lblzLengthAngstroms.TabIndex = 87
        Me.lblzLengthAngstroms.Text = "Angstroms"
        '
        'lblzLengthCentimeters
        '
        Me.lblzLengthCentimeters.AutoSize = True
        Me.lblzLengthCentimeters.Location = New System.Drawing.Point(329, 81)
        Me.lblzLengthCentimeters.Name = "lblzLengthCentimeters"
        Me.lblzLengthCentimeters.Size = New System.Drawing.Size(62, 13)
        Me.lblzLengthCentimeters.TabIndex = 86
        Me.lblzLengthCentimeters.Text = "Centimeters"
        '
        'lblzLengthKilometers
        '
        Me.lblzLengthKilometers.AutoSize = True
        Me.lblzLengthKilometers.Location = New System.Drawing.Point(211, 81)
        Me.lblzLengthKilometers.Name = "lblzLengthKilometers"
        Me.lblzLengthKilometers.Size = New System.Drawing.Size(55, 13)
        Me.lblzLengthKilometers.TabIndex = 85
        Me.lblzLengthKilometers.Text = "Kilometers"
        '
        'lblzLengthMiles
        '
        Me.lblzLengthMiles.AutoSize = True
        Me.lblzLengthMiles.Location = New System.Drawing.Point(92, 81)
        Me.lblzLengthMiles.Name = "lblzLengthMiles"
        Me.lblzLengthMiles.Size = New System.Drawing.Size(31, 13)
        Me.lblzLengthMiles.TabIndex = 84
        Me.lblzLengthMiles.Text = "Miles"
        '
        'lblzLengthYards
        '
        Me.lblzLengthYards.AutoSize = True
        Me.lblzLengthYards.Location = New System.Drawing.Point(444, 23)
        Me.lblzLengthYards.Name = "lblzLengthYards"
        Me.lblzLengthYards.Size = New System.Drawing.Size(34, 13)
        Me.lblzLengthYards.TabIndex = 83
        Me.lblzLengthYards.Text = "Yards"
        '
        'lblzLengthFeet
        '
        Me.lblzLengthFeet.AutoSize = True
        Me.lblzLengthFeet.Location = New System.Drawing.Point(329, 23)
        Me.lblzLengthFeet.Name = "lblzLengthFeet"
        Me.lblzLengthFeet.Size = New System.Drawing.Size(28, 13)
        Me.lblzLengthFeet.TabIndex = 82
        Me.lblzLengthFeet.Text = "Feet"
        '
        'lblzLengthInches
        '
        Me.lblzLengthInches.AutoSize = True
        Me.lblzLengthInches.Location = New System.Drawing.Point(211, 23)
        Me.lblzLengthInches.Name = "lblzLengthInches"
        Me.lblzLengthInches.Size = New System.Drawing.Size(39, 13)
        Me.lblzLengthInches.TabIndex = 81
        Me.lblzLengthInches.Text = "Inches"
        '
        'lblzLengthMils
        '
        Me.lblzLengthMils.AutoSize = True
        Me.lblzLengthMils.Location = New System.Drawing.Point(92, 23)
        Me.lblzLengthMils.Name = "lblzLengthMils"
        Me.lblzLengthMils.Size = New System.Drawing.Size(25, 13)
        Me.lblzLengthMils.TabIndex = 80
        Me.lblzLengthMils.Text = "Mils"
        '
        'tbPower
        '
        Me.tbPower.Controls.Add(Me.PictureBox5)
        Me.tbPower.Controls.Add(Me.txtPowerKilowatts)
        Me.tbPower.Controls.Add(Me.txtPowerWatts)
        Me.tbPower.Controls.Add(Me.txtPowerKilocaloriesPerMinute)
        Me.tbPower.Controls.Add(Me.cmdCalcPower)
        Me.tbPower.Controls.Add(Me.txtPowerJoulesPerSecond)
        Me.tbPower.Controls.Add(Me.txtPowerErgsPerSecond)
        Me.tbPower.Controls.Add(Me.txtPowerKilocaloriesPerHour)
        Me.tbPower.Controls.Add(Me.txtPowerCaloriesPerMinute)
        Me.tbPower.Controls.Add(Me.txtPowerCaloriesPerHour)
        Me.tbPower.Controls.Add(Me.txtPowerHorsepower)
        Me.tbPower.Controls.Add(Me.txtPowerFootPoundsPerMinute)
        Me.tbPower.Controls.Add(Me.txtPowerBTUsPerMinute)
        Me.tbPower.Controls.Add(Me.txtPowerBTUsPerHour)
        Me.tbPower.Controls.Add(Me.lblzPowerKilowatts)
        Me.tbPower.Controls.Add(Me.lblzPowerWatts)
        Me.tbPower.Controls.Add(Me.lblzPowerKilocaloriesPerMinute)
        Me.tbPower.Controls.Add(Me.lblzPowerJoulesPerSecond)
        Me.tbPower.Controls.Add(Me.lblzPowerErgsPerSecond)
        Me.tbPower.Controls.Add(Me.lblzPowerKilocaloriesPerHour)
        Me.tbPower.Controls.Add(Me.lblzPowerCaloriesPerMinute)
        Me.tbPower.Controls.Add(Me.lblzPowerCaloriesPerHour)
        Me.tbPower.Controls.Add(Me.lblzPowerHorsepower)
        Me.tbPower.Controls.Add(Me.lblzPowerFootPoundsPerMinute)
        Me.tbPower.Controls.Add(Me.lblzPowerBTUsPerMinute)
        Me.tbPower.Controls.Add(Me.lblzPowerBTUsPerHour)
        Me.tbPower.Location = New System.Drawing.Point(4, 22)
        Me.tbPower.Name = "tbPower"
        Me.tbPower.Size = New System.Drawing.Size(680, 266)
        Me.tbPower.TabIndex = 4
        Me.tbPower.Text = "Power"
        Me.tbPower.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.InitialImage = Nothing
        Me.PictureBox5.Location = New System.Drawing.Point(27, 25)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(33, 34)
        Me.PictureBox5.TabIndex = 122
        Me.PictureBox5.TabStop = False
        '
        'txtPowerKilowatts
        '
        Me.txtPowerKilowatts.Location = New System.Drawing.Point(451, 155)
        Me.txtPowerKilowatts.Name = "txtPowerKilowatts"
        Me.txtPowerKilowatts.Size = New System.Drawing.Size(100, 20)
        Me.txtPowerKilowatts.TabIndex = 11
        Me.txtPowerKilowatts.Tag = "57"
        '
        'txtPowerWatts
        '
        Me.txtPowerWatts.Location = New System.Drawing.Point(332, 155)
        Me.txtPowerWatts.Name = "txtPowerWatts"
        Me.txtPowerWatts.Size = New System.Drawing.Size(100, 20)
        Me.txtPowerWatts.TabIndex = 10
        Me.txtPowerWatts.Tag = "56"
        '
        'txtPowerKilocaloriesPerMinute
        '
        Me.txtPowerKilocaloriesPerMinute.Location = New System.Drawing.Point(447, 97)
        Me.txtPowerKilocaloriesPerMinute.Name = "txtPowerKilocaloriesPerMinute"
        Me.txtPowerKilocaloriesPerMinute.Size = New System.Drawing.Size(100, 20)
        Me.txtPowerKilocaloriesPerMinute.TabIndex = 7
        Me.txtPowerKilocaloriesPerMinute.Tag = "53"
        '
        'cmdCalcPower
        '
        Me.cmdCalcPower.Location = New System.Drawing.Point(451, 196)
        Me.cmdCalcPower.Name = "cmdCalcPower"
        Me.cmdCalcPower.Size = New System.Drawing.Size(75, 23)
        Me.cmdCalcPower.TabIndex = 12
        Me.cmdCalcPower.Text = "&Calc Power"
        Me.cmdCalcPower.UseVisualStyleBackColor = True
        '
        'txtPowerJoulesPerSecond
        '
        Me.txtPowerJoulesPerSecond.Location = New System.Drawing.Point(214, 155)
        Me.txtPowerJoulesPerSecond.Name = "txtPowerJoulesPerSecond"
        Me.txtPowerJoulesPerSecond.Size = New System.Drawing.Size(100, 20)
        Me.txtPowerJoulesPerSecond.TabIndex = 9
        Me.txtPowerJoulesPerSecond.Tag = "55"
        '
        'txtPowerErgsPerSecond
        '
        Me.txtPowerErgsPerSecond.Location = New System.Drawing.Point(95, 155)
        Me.txtPowerErgsPerSecond.Name = "txtPowerErgsPerSecond"
        Me.txtPowerErgsPerSecond.Size = New System.Drawing.Size(100, 20)
        Me.txtPowerErgsPerSecond.TabIndex = 8
        Me.txtPowerErgsPerSecond.Tag = "54"
        '
        'txtPowerKilocaloriesPerHour
        '
        Me.txtPowerKilocaloriesPerHour.Location = New System.Drawing.Point(332, 97)
        Me.txtPowerKilocaloriesPerHour.Name = "txtPowerKilocaloriesPerHour"
        Me.txtPowerKilocaloriesPerHour.Size = New System.Drawing.Size(100, 20)
        Me.txtPowerKilocaloriesPerHour.TabIndex = 6
        Me.txtPowerKilocaloriesPerHour.Tag = "52"
        '
        'txtPowerCaloriesPerMinute
        '
        Me.txtPowerCaloriesPerMinute.Location = New System.Drawing.Point(214, 97)
        Me.txtPowerCaloriesPerMinute.Name = "txtPowerCaloriesPerMinute"
        Me.txtPowerCaloriesPerMinute.Size = New System.Drawing.Size(100, 20)
        Me.txtPowerCaloriesPerMinute.TabIndex = 5
        Me.txtPowerCaloriesPerMinute.Tag = "51"
        '
        'txtPowerCaloriesPerHour
        '
        Me.txtPowerCaloriesPerHour.Location = New System.Drawing.Point(95, 97)
        Me.txtPowerCaloriesPerHour.Name = "txtPowerCaloriesPerHour"
        Me.txtPowerCaloriesPerHour.Size = New System.Drawing.Size(100, 20)
        Me.txtPowerCaloriesPerHour.TabIndex = 4
        Me.txtPowerCaloriesPerHour.Tag = "50"
        '
        'txtPowerHorsepower
        '
        Me.txtPowerHorsepower.Location = New System.Drawing.Point(447, 39)
        Me.txtPowerHorsepower.Name = "txtPowerHorsepower"
        Me.txtPowerHorsepower.Size = New System.Drawing.Size(100, 20)
        Me.txtPowerHorsepower.TabIndex = 3
        Me.txtPowerHorsepower.Tag = "49"
        '
        'txtPowerFootPoundsPerMinute
        '
        Me.txtPowerFootPoundsPerMinute.Location = New System.Drawing.Point(332, 39)
        Me.txtPowerFootPoundsPerMinute.Name = "txtPowerFootPoundsPerMinute"
        Me.txtPowerFootPoundsPerMinute.Size = New System.Drawing.Size(100, 20)
        Me.txtPowerFootPoundsPerMinute.TabIndex = 2
        Me.txtPowerFootPoundsPerMinute.Tag = "48"
        '
        'txtPowerBTUsPerMinute
        '
        Me.txtPowerBTUsPerMinute.Location = New System.Drawing.Point(214, 39)
        Me.txtPowerBTUsPerMinute.Name = "txtPowerBTUsPerMinute"
        Me.txtPowerBTUsPerMinute.Size = New System.Drawing.Size(100, 20)
        Me.txtPowerBTUsPerMinute.TabIndex = 1
        Me.txtPowerBTUsPerMinute.Tag = "47"
        '
        'txtPowerBTUsPerHour
        '
        Me.txtPowerBTUsPerHour.Location = New System.Drawing.Point(95, 39)
        Me.txtPowerBTUsPerHour.Name = "txtPowerBTUsPerHour"
        Me.txtPowerBTUsPerHour.Size = New System.Drawing.Size(100, 20)
        Me.txtPowerBTUsPerHour.TabIndex = 0
        Me.txtPowerBTUsPerHour.Tag = "46"
        '
        'lblzPowerKilowatts
        '
        Me.lblzPowerKilowatts.AutoSize = True
        Me.lblzPowerKilowatts.Location = New System.Drawing.Point(448, 139)
        Me.lblzPowerKilowatts.Name = "lblzPowerKilowatts"
        Me.lblzPowerKilowatts.Size = New System.Drawing.Size(49, 13)
        Me.lblzPowerKilowatts.TabIndex = 121
        Me.lblzPowerKilowatts.Text = "Kilowatts"
        '
        'lblzPowerWatts
        '
        Me.lblzPowerWatts.AutoSize = True
        Me.lblzPowerWatts.Location = New System.Drawing.Point(329, 139)
        Me.lblzPowerWatts.Name = "lblzPowerWatts"
        Me.lblzPowerWatts.Size = New System.Drawing.Size(35, 13)
        Me.lblzPowerWatts.TabIndex = 120
        Me.lblzPowerWatts.Text = "Watts"
        '
        'lblzPowerKilocaloriesPerMinute
        '
        Me.lblzPowerKilocaloriesPerMinute.AutoSize = True
        Me.lblzPowerKilocaloriesPerMinute.Location = New System.Drawing.Point(444, 81)
        Me.lblzPowerKilocaloriesPerMinute.Name = "lblzPowerKilocaloriesPerMinute"
        Me.lblzPowerKilocaloriesPerMinute.Size = New System.Drawing.Size(97, 13)
        Me.lblzPowerKilocaloriesPerMinute.TabIndex = 117
        Me.lblzPowerKilocaloriesPerMinute.Text = "Kilocalories/Minute"
        '
        'lblzPowerJoulesPerSecond
        '
        Me.lblzPowerJoulesPerSecond.AutoSize = True
        Me.lblzPowerJoulesPerSecond.Location = New System.Drawing.Point(211, 139)
        Me.lblzPowerJoulesPerSecond.Name = "lblzPowerJoulesPerSecond"
        Me.lblzPowerJoulesPerSecond.Size = New System.Drawing.Size(79, 13)
        Me.lblzPowerJoulesPerSecond.TabIndex = 114
        Me.lblzPowerJoulesPerSecond.Text = "Joules/Second"
        '
        'lblzPowerErgsPerSecond
        '
        Me.lblzPowerErgsPerSecond.AutoSize = True
        Me.lblzPowerErgsPerSecond.Location = New System.Drawing.Point(92, 139)
        Me.lblzPowerErgsPerSecond.Name = "lblzPowerErgsPerSecond"
        Me.lblzPowerErgsPerSecond.Size = New System.Drawing.Size(70, 13)
        Me.lblzPowerErgsPerSecond.TabIndex = 113
        Me.lblzPowerErgsPerSecond.Text = "Ergs/Second"
        '
        'lblzPowerKilocaloriesPerHour
        '
        Me.lblzPowerKilocaloriesPerHour.AutoSize = True
        Me.lblzPowerKilocaloriesPerHour.Location = New System.Drawing.Point(329, 81)
        Me.lblzPowerKilocaloriesPerHour.Name = "lblzPowerKilocaloriesPerHour"
        Me.lblzPowerKilocaloriesPerHour.Size = New System.Drawing.Size(88, 13)
        Me.lblzPowerKilocaloriesPerHour.TabIndex = 112
        Me.lblzPowerKilocaloriesPerHour.Text = "Kilocalories/Hour"
        '
        'lblzPowerCaloriesPerMinute
        '
        Me.lblzPowerCaloriesPerMinute.AutoSize = True
        Me.lblzPowerCaloriesPerMinute.Location = New System.Drawing.Point(211, 81)
        Me.lblzPowerCaloriesPerMinute.Name = "lblzPowerCaloriesPerMinute"
        Me.lblzPowerCaloriesPerMinute.Size = New System.Drawing.Size(81, 13)
        Me.lblzPowerCaloriesPerMinute.TabIndex = 111
        Me.lblzPowerCaloriesPerMinute.Text = "Calories/Minute"
        '
        'lblzPowerCaloriesPerHour
        '
        Me.lblzPowerCaloriesPerHour.AutoSize = True
        Me.lblzPowerCaloriesPerHour.Location = New System.Drawing.Point(92, 81)
        Me.lblzPowerCaloriesPerHour.Name = "lblzPowerCaloriesPerHour"
        Me.lblzPowerCaloriesPerHour.Size = New System.Drawing.Size(72, 13)
        Me.lblzPowerCaloriesPerHour.TabIndex = 110
        Me.lblzPowerCaloriesPerHour.Text = "Calories/Hour"
        '
        'lblzPowerHorsepower
        '
        Me.lblzPowerHorsepower.AutoSize = True
        Me.lblzPowerHorsepower.Location = New System.Drawing.Point(444, 23)
        Me.lblzPowerHorsepower.Name = "lblzPowerHorsepower"
        Me.lblzPowerHorsepower.Size = New System.Drawing.Size(64, 13)
        Me.lblzPowerHorsepower.TabIndex = 109
        Me.lblzPowerHorsepower.Text = "Horsepower"
        '
        'lblzPowerFootPoundsPerMinute
        '
        Me.lblzPowerFootPoundsPerMinute.AutoSize = True
        Me.lblzPowerFootPoundsPerMinute.Location = New System.Drawing.Point(329, 23)
        Me.lblzPowerFootPoundsPerMinute.Name = "lblzPowerFootPoundsPerMinute"
        Me.lblzPowerFootPoundsPerMinute.Size = New System.Drawing.Size(104, 13)
        Me.lblzPowerFootPoundsPerMinute.TabIndex = 108
        Me.lblzPowerFootPoundsPerMinute.Text = "Foot-Pounds/Minute"
        '
        'lblzPowerBTUsPerMinute
        '
        Me.lblzPowerBTUsPerMinute.AutoSize = True
        Me.lblzPowerBTUsPerMinute.Location = New System.Drawing.Point(211, 23)
        Me.lblzPowerBTUsPerMinute.Name = "lblzPowerBTUsPerMinute"
        Me.lblzPowerBTUsPerMinute.Size = New System.Drawing.Size(71, 13)
        Me.lblzPowerBTUsPerMinute.TabIndex = 107
        Me.lblzPowerBTUsPerMinute.Text = "BTUs/Minute"
        '
        'lblzPowerBTUsPerHour
        '
        Me.lblzPowerBTUsPerHour.AutoSize = True
        Me.lblzPowerBTUsPerHour.Location = New System.Drawing.Point(92, 23)
        Me.lblzPowerBTUsPerHour.Name = "lblzPowerBTUsPerHour"
        Me.lblzPowerBTUsPerHour.Size = New System.Drawing.Size(62, 13)
        Me.lblzPowerBTUsPerHour.TabIndex = 106
        Me.lblzPowerBTUsPerHour.Text = "BTUs/Hour"
        '
        'tbPressTempBP
        '
        Me.tbPressTempBP.BackColor = System.Drawing.Color.White
        Me.tbPressTempBP.Controls.Add(Me.cmdCalcBP)
        Me.tbPressTempBP.Controls.Add(Me.picArrowPress)
        Me.tbPressTempBP.Controls.Add(Me.picBP_at_Press)
        Me.tbPressTempBP.Controls.Add(Me.picArrowBP)
        Me.tbPressTempBP.Controls.Add(Me.pnlCalcThis)
        Me.tbPressTempBP.Controls.Add(Me.txtCompoundGroup)
        Me.tbPressTempBP.Controls.Add(Me.cmdDisplayCompoundGroups)
        Me.tbPressTempBP.Controls.Add(Me.cmdCalcPressTemp)
        Me.tbPressTempBP.Controls.Add(Me.lblzBPCompoundGroup)
        Me.tbPressTempBP.Controls.Add(Me.txtBPPressure)
        Me.tbPressTempBP.Controls.Add(Me.txtBPatPressure)
        Me.tbPressTempBP.Controls.Add(Me.txtBPat760)
        Me.tbPressTempBP.Controls.Add(Me.lblzBPGroup)
        Me.tbPressTempBP.Controls.Add(Me.txtTempDegK)
        Me.tbPressTempBP.Controls.Add(Me.txtTempDegF)
        Me.tbPressTempBP.Controls.Add(Me.txtTempDegC)
        Me.tbPressTempBP.Controls.Add(Me.lblzTemperatureGroup)
        Me.tbPressTempBP.Controls.Add(Me.lblzPressureGroup)
        Me.tbPressTempBP.Controls.Add(Me.txtPressurePascals)
        Me.tbPressTempBP.Controls.Add(Me.txtPressureBars)
        Me.tbPressTempBP.Controls.Add(Me.picTempPressBPIcon)
        Me.tbPressTempBP.Controls.Add(Me.txtPressurePSI)
        Me.tbPressTempBP.Controls.Add(Me.txtPressureAtmospheres)
        Me.tbPressTempBP.Controls.Add(Me.txtPressuremmHg)
        Me.tbPressTempBP.Controls.Add(Me.lblzBPPressure)
        Me.tbPressTempBP.Controls.Add(Me.lblzBPatPressure)
        Me.tbPressTempBP.Controls.Add(Me.lblzBPat760)
        Me.tbPressTempBP.Controls.Add(Me.lblzTempDegK)
        Me.tbPressTempBP.Controls.Add(Me.lblzTempDegF)
        Me.tbPressTempBP.Controls.Add(Me.lblzTempDegC)
        Me.tbPressTempBP.Controls.Add(Me.lblzPressurePascals)
        Me.tbPressTempBP.Controls.Add(Me.lblzPressureBars)
        Me.tbPressTempBP.Controls.Add(Me.lblzPressurePSI)
        Me.tbPressTempBP.Controls.Add(Me.lblzPressureAtmospheres)
        Me.tbPressTempBP.Controls.Add(Me.lblzPressuremmHg)
        Me.tbPressTempBP.Location = New System.Drawing.Point(4, 22)
        Me.tbPressTempBP.Name = "tbPressTempBP"
        Me.tbPressTempBP.Size = New System.Drawing.Size(680, 266)
        Me.tbPressTempBP.TabIndex = 5
        Me.tbPressTempBP.Text = "Pressure/Temp/BP"
        '
        'cmdCalcBP
        '
        Me.cmdCalcBP.Location = New System.Drawing.Point(470, 30)
        Me.cmdCalcBP.Name = "cmdCalcBP"
        Me.cmdCalcBP.Size = New System.Drawing.Size(101, 25)
        Me.cmdCalcBP.TabIndex = 13
        Me.cmdCalcBP.Text = "Calc &Boiling Point"
        Me.cmdCalcBP.UseVisualStyleBackColor = True
        '
        'picArrowPress
        '
        Me.picArrowPress.Image = CType(resources.GetObject("picArrowPress.Image"), System.Drawing.Image)
        Me.picArrowPress.Location = New System.Drawing.Point(569, 146)
        Me.picArrowPress.Name = "picArrowPress"
        Me.picArrowPress.Size = New System.Drawing.Size(12, 61)
        Me.picArrowPress.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picArrowPress.TabIndex = 185
        Me.picArrowPress.TabStop = False
        Me.picArrowPress.Tag = "68"
        Me.picArrowPress.Visible = False
        '
        'picBP_at_Press
        '
        Me.picBP_at_Press.Image = CType(resources.GetObject("picBP_at_Press.Image"), System.Drawing.Image)
        Me.picBP_at_Press.Location = New System.Drawing.Point(495, 144)
        Me.picBP_at_Press.Name = "picBP_at_Press"
        Me.picBP_at_Press.Size = New System.Drawing.Size(67, 65)
        Me.picBP_at_Press.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picBP_at_Press.TabIndex = 184
        Me.picBP_at_Press.TabStop = False
        Me.picBP_at_Press.Tag = "67"
        Me.picBP_at_Press.Visible = False
        '
        'picArrowBP
        '
        Me.picArrowBP.Image = CType(resources.GetObject("picArrowBP.Image"), System.Drawing.Image)
        Me.picArrowBP.Location = New System.Drawing.Point(483, 147)
        Me.picArrowBP.Name = "picArrowBP"
        Me.picArrowBP.Size = New System.Drawing.Size(80, 24)
        Me.picArrowBP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picArrowBP.TabIndex = 183
        Me.picArrowBP.TabStop = False
        Me.picArrowBP.Tag = "66"
        Me.picArrowBP.Visible = False
        '
        'pnlCalcThis
        '
        Me.pnlCalcThis.Controls.Add(Me.lblzCalcThisValue)
        Me.pnlCalcThis.Controls.Add(Me.cmdCalcThisNo)
        Me.pnlCalcThis.Controls.Add(Me.cmdCalcThisYes)
        Me.pnlCalcThis.Location = New System.Drawing.Point(497, 90)
        Me.pnlCalcThis.Name = "pnlCalcThis"
        Me.pnlCalcThis.Size = New System.Drawing.Size(153, 52)
        Me.pnlCalcThis.TabIndex = 182
        Me.pnlCalcThis.Visible = False
        '
        'lblzCalcThisValue
        '
        Me.lblzCalcThisValue.AutoSize = True
        Me.lblzCalcThisValue.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblzCalcThisValue.Location = New System.Drawing.Point(9, 6)
        Me.lblzCalcThisValue.Name = "lblzCalcThisValue"
        Me.lblzCalcThisValue.Size = New System.Drawing.Size(137, 17)
        Me.lblzCalcThisValue.TabIndex = 2
        Me.lblzCalcThisValue.Text = "Calculate This Value"
        '
        'cmdCalcThisNo
        '
        Me.cmdCalcThisNo.Location = New System.Drawing.Point(80, 27)
        Me.cmdCalcThisNo.Name = "cmdCalcThisNo"
        Me.cmdCalcThisNo.Size = New System.Drawing.Size(64, 21)
        Me.cmdCalcThisNo.TabIndex = 1
        Me.cmdCalcThisNo.Text = "&No"
        Me.cmdCalcThisNo.UseVisualStyleBackColor = True
        '
        'cmdCalcThisYes
        '
        Me.cmdCalcThisYes.Location = New System.Drawing.Point(10, 27)
        Me.cmdCalcThisYes.Name = "cmdCalcThisYes"
        Me.cmdCalcThisYes.Size = New System.Drawing.Size(64, 21)
        Me.cmdCalcThisYes.TabIndex = 0
        Me.cmdCalcThisYes.Text = "&Yes"
        Me.cmdCalcThisYes.UseVisualStyleBackColor = True
        '
        'txtCompoundGroup
        '
        Me.txtCompoundGroup.Location = New System.Drawing.Point(446, 92)
        Me.txtCompoundGroup.Name = "txtCompoundGroup"
        Me.txtCompoundGroup.Size = New System.Drawing.Size(29, 20)
        Me.txtCompoundGroup.TabIndex = 12
        Me.txtCompoundGroup.Text = "4"
        Me.txtCompoundGroup.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdDisplayCompoundGroups
        '
        Me.cmdDisplayCompoundGroups.Location = New System.Drawing.Point(516, 91)
        Me.cmdDisplayCompoundGroups.Name = "cmdDisplayCompoundGroups"
        Me.cmdDisplayCompoundGroups.Size = New System.Drawing.Size(117, 44)
        Me.cmdDisplayCompoundGroups.TabIndex = 180
        Me.cmdDisplayCompoundGroups.Text = "&Display Compound Classes..."
        Me.cmdDisplayCompoundGroups.UseVisualStyleBackColor = True
        '
        'cmdCalcPressTemp
        '
        Me.cmdCalcPressTemp.Location = New System.Drawing.Point(194, 22)
        Me.cmdCalcPressTemp.Name = "cmdCalcPressTemp"
        Me.cmdCalcPressTemp.Size = New System.Drawing.Size(97, 41)
        Me.cmdCalcPressTemp.TabIndex = 5
        Me.cmdCalcPressTemp.Text = "&Calc Pressure Temperature"
        Me.cmdCalcPressTemp.UseVisualStyleBackColor = True
        '
        'lblzBPCompoundGroup
        '
        Me.lblzBPCompoundGroup.BackColor = System.Drawing.Color.Transparent
        Me.lblzBPCompoundGroup.Location = New System.Drawing.Point(365, 91)
        Me.lblzBPCompoundGroup.Name = "lblzBPCompoundGroup"
        Me.lblzBPCompoundGroup.Size = New System.Drawing.Size(63, 32)
        Me.lblzBPCompoundGroup.TabIndex = 178
        Me.lblzBPCompoundGroup.Text = "Compound Class (1-8)"
        '
        'txtBPPressure
        '
        Me.txtBPPressure.Location = New System.Drawing.Point(516, 230)
        Me.txtBPPressure.Name = "txtBPPressure"
        Me.txtBPPressure.Size = New System.Drawing.Size(100, 20)
        Me.txtBPPressure.TabIndex = 11
        Me.txtBPPressure.Tag = "68"
        '
        'txtBPatPressure
        '
        Me.txtBPatPressure.Location = New System.Drawing.Point(368, 230)
        Me.txtBPatPressure.Name = "txtBPatPressure"
        Me.txtBPatPressure.Size = New System.Drawing.Size(100, 20)
        Me.txtBPatPressure.TabIndex = 10
        Me.txtBPatPressure.Tag = "67"
        '
        'txtBPat760
        '
        Me.txtBPat760.Location = New System.Drawing.Point(368, 165)
        Me.txtBPat760.Name = "txtBPat760"
        Me.txtBPat760.Size = New System.Drawing.Size(100, 20)
        Me.txtBPat760.TabIndex = 9
        Me.txtBPat760.Tag = "66"
        '
        'lblzBPGroup
        '
        Me.lblzBPGroup.AutoSize = True
        Me.lblzBPGroup.BackColor = System.Drawing.Color.Transparent
        Me.lblzBPGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblzBPGroup.Location = New System.Drawing.Point(350, 59)
        Me.lblzBPGroup.Name = "lblzBPGroup"
        Me.lblzBPGroup.Size = New System.Drawing.Size(78, 13)
        Me.lblzBPGroup.TabIndex = 171
        Me.lblzBPGroup.Text = "Boiling Point"
        '
        'txtTempDegK
        '
        Me.txtTempDegK.Location = New System.Drawing.Point(194, 230)
        Me.txtTempDegK.Name = "txtTempDegK"
        Me.txtTempDegK.Size = New System.Drawing.Size(100, 20)
        Me.txtTempDegK.TabIndex = 8
        Me.txtTempDegK.Tag = "65"
        '
        'txtTempDegF
        '
        Me.txtTempDegF.Location = New System.Drawing.Point(194, 185)
        Me.txtTempDegF.Name = "txtTempDegF"
        Me.txtTempDegF.Size = New System.Drawing.Size(100, 20)
        Me.txtTempDegF.TabIndex = 7
        Me.txtTempDegF.Tag = "64"
        '
        'txtTempDegC
        '
        Me.txtTempDegC.Location = New System.Drawing.Point(194, 138)
        Me.txtTempDegC.Name = "txtTempDegC"
        Me.txtTempDegC.Size = New System.Drawing.Size(100, 20)
        Me.txtTempDegC.TabIndex = 6
        Me.txtTempDegC.Tag = "63"
        '
        'lblzTemperatureGroup
        '
        Me.lblzTemperatureGroup.AutoSize = True
        Me.lblzTemperatureGroup.BackColor = System.Drawing.Color.Transparent
        Me.lblzTemperatureGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblzTemperatureGroup.Location = New System.Drawing.Point(170, 90)
        Me.lblzTemperatureGroup.Name = "lblzTemperatureGroup"
        Me.lblzTemperatureGroup.Size = New System.Drawing.Size(78, 13)
        Me.lblzTemperatureGroup.TabIndex = 164
        Me.lblzTemperatureGroup.Text = "Temperature"
        '
        'lblzPressureGroup
        '
        Me.lblzPressureGroup.AutoSize = True
        Me.lblzPressureGroup.BackColor = System.Drawing.Color.Transparent
        Me.lblzPressureGroup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblzPressureGroup.Location = New System.Drawing.Point(30, 11)
        Me.lblzPressureGroup.Name = "lblzPressureGroup"
        Me.lblzPressureGroup.Size = New System.Drawing.Size(56, 13)
        Me.lblzPressureGroup.TabIndex = 163
        Me.lblzPressureGroup.Text = "Pressure"
        '
        'txtPressurePascals
        '
        Me.txtPressurePascals.Location = New System.Drawing.Point(52, 230)
        Me.txtPressurePascals.Name = "txtPressurePascals"
        Me.txtPressurePascals.Size = New System.Drawing.Size(100, 20)
        Me.txtPressurePascals.TabIndex = 4
        Me.txtPressurePascals.Tag = "62"
        '
        'txtPressureBars
        '
        Me.txtPressureBars.Location = New System.Drawing.Point(52, 185)
        Me.txtPressureBars.Name = "txtPressureBars"
        Me.txtPressureBars.Size = New System.Drawing.Size(100, 20)
        Me.txtPressureBars.TabIndex = 3
        Me.txtPressureBars.Tag = "61"
        '
        'picTempPressBPIcon
        '
        Me.picTempPressBPIcon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picTempPressBPIcon.Image = CType(resources.GetObject("picTempPressBPIcon.Image"), System.Drawing.Image)
    End Sub
End Class
