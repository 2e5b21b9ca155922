Partial Class BramevanMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtEnergyCalories As System.Windows.Forms.TextBox
    Friend WithEvents txtEnergyLiterAtmospheres As System.Windows.Forms.TextBox
    Friend WithEvents txtEnergyHpHours As System.Windows.Forms.TextBox
    Friend WithEvents txtEnergyFootPounds As System.Windows.Forms.TextBox
    Friend WithEvents txtEnergyBTUs As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents lblzLengthMillimeters As System.Windows.Forms.Label
    Friend WithEvents lblzLengthMicrons As System.Windows.Forms.Label
    Friend WithEvents txtLengthMillimeters As System.Windows.Forms.TextBox
    Friend WithEvents txtLengthMicrons As System.Windows.Forms.TextBox
    Friend WithEvents lblzLengthMeters As System.Windows.Forms.Label
    Friend WithEvents txtLengthMeter As System.Windows.Forms.TextBox
    Friend WithEvents cmdCalcLength As System.Windows.Forms.Button
    Friend WithEvents lblzLengthNanometers As System.Windows.Forms.Label
    Friend WithEvents lblzLengthAngstroms As System.Windows.Forms.Label
    Friend WithEvents lblzLengthCentimeters As System.Windows.Forms.Label
    Friend WithEvents lblzLengthKilometers As System.Windows.Forms.Label
    Friend WithEvents lblzLengthMiles As System.Windows.Forms.Label
    Friend WithEvents lblzLengthYards As System.Windows.Forms.Label
    Friend WithEvents lblzLengthFeet As System.Windows.Forms.Label
    Friend WithEvents lblzLengthInches As System.Windows.Forms.Label
    Friend WithEvents lblzLengthMils As System.Windows.Forms.Label
    Friend WithEvents txtLengthNanometers As System.Windows.Forms.TextBox
    Friend WithEvents txtLengthAngstroms As System.Windows.Forms.TextBox
    Friend WithEvents txtLengthCentimeters As System.Windows.Forms.TextBox
    Friend WithEvents txtLengthKilometers As System.Windows.Forms.TextBox
    Friend WithEvents txtLengthMiles As System.Windows.Forms.TextBox
    Friend WithEvents txtLengthYards As System.Windows.Forms.TextBox
    Friend WithEvents txtLengthFeet As System.Windows.Forms.TextBox
    Friend WithEvents txtLengthInches As System.Windows.Forms.TextBox
    Friend WithEvents txtLengthMils As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents lblzPowerKilowatts As System.Windows.Forms.Label
    Friend WithEvents lblzPowerWatts As System.Windows.Forms.Label
    Friend WithEvents txtPowerKilowatts As System.Windows.Forms.TextBox
    Friend WithEvents txtPowerWatts As System.Windows.Forms.TextBox
    Friend WithEvents lblzPowerKilocaloriesPerMinute As System.Windows.Forms.Label
    Friend WithEvents txtPowerKilocaloriesPerMinute As System.Windows.Forms.TextBox
    Friend WithEvents cmdCalcPower As System.Windows.Forms.Button
    Friend WithEvents lblzPowerJoulesPerSecond As System.Windows.Forms.Label

End Class
