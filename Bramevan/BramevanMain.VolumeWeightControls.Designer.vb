Partial Class BramevanMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtVolumeFluidOunces As System.Windows.Forms.TextBox
    Friend WithEvents cmdCalcVolume As System.Windows.Forms.Button
    Friend WithEvents lblzVolumeCubicInches As System.Windows.Forms.Label
    Friend WithEvents lblzVolumeFluidDrams As System.Windows.Forms.Label
    Friend WithEvents lblzVolumeGallons As System.Windows.Forms.Label
    Friend WithEvents lblzVolumeQuarts As System.Windows.Forms.Label
    Friend WithEvents lblzVolumePints As System.Windows.Forms.Label
    Friend WithEvents lblzVolumeCups As System.Windows.Forms.Label
    Friend WithEvents lblzVolumeTablespoons As System.Windows.Forms.Label
    Friend WithEvents lblzVolumeTeaspoons As System.Windows.Forms.Label
    Friend WithEvents lblzVolumeDrops As System.Windows.Forms.Label
    Friend WithEvents txtVolumeCubicInches As System.Windows.Forms.TextBox
    Friend WithEvents txtVolumeFluidDrams As System.Windows.Forms.TextBox
    Friend WithEvents txtVolumeGallons As System.Windows.Forms.TextBox
    Friend WithEvents txtVolumeQuarts As System.Windows.Forms.TextBox
    Friend WithEvents txtVolumePints As System.Windows.Forms.TextBox
    Friend WithEvents txtVolumeCups As System.Windows.Forms.TextBox
    Friend WithEvents txtVolumeTablespoons As System.Windows.Forms.TextBox
    Friend WithEvents txtVolumeTeaspoons As System.Windows.Forms.TextBox
    Friend WithEvents txtVolumeDrops As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents lblzWeightMetricTons As System.Windows.Forms.Label
    Friend WithEvents lblzWeightKilograms As System.Windows.Forms.Label
    Friend WithEvents txtWeightMetricTons As System.Windows.Forms.TextBox
    Friend WithEvents txtWeightKilograms As System.Windows.Forms.TextBox
    Friend WithEvents lblzWeightTons As System.Windows.Forms.Label
    Friend WithEvents txtWeightTons As System.Windows.Forms.TextBox
    Friend WithEvents cmdCalcWeight As System.Windows.Forms.Button
    Friend WithEvents lblzWeightGrams As System.Windows.Forms.Label
    Friend WithEvents lblzWeightMilligrams As System.Windows.Forms.Label
    Friend WithEvents lblzWeightPounds As System.Windows.Forms.Label
    Friend WithEvents lblzWeightOunces As System.Windows.Forms.Label
    Friend WithEvents lblzWeightMicrograms As System.Windows.Forms.Label
    Friend WithEvents lblzWeightStones As System.Windows.Forms.Label
    Friend WithEvents lblzWeightDrams As System.Windows.Forms.Label
    Friend WithEvents lblzWeightCarats As System.Windows.Forms.Label
    Friend WithEvents lblzWeightGrains As System.Windows.Forms.Label
    Friend WithEvents txtWeightGrams As System.Windows.Forms.TextBox
    Friend WithEvents txtWeightMilligrams As System.Windows.Forms.TextBox
    Friend WithEvents txtWeightPounds As System.Windows.Forms.TextBox
    Friend WithEvents txtWeightOunces As System.Windows.Forms.TextBox
    Friend WithEvents txtWeightMicrograms As System.Windows.Forms.TextBox
End Class
