Partial Class BramevanMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtWeightStones As System.Windows.Forms.TextBox
    Friend WithEvents txtWeightDrams As System.Windows.Forms.TextBox
    Friend WithEvents txtWeightCarats As System.Windows.Forms.TextBox
    Friend WithEvents txtWeightGrains As System.Windows.Forms.TextBox
    Friend WithEvents lblzVolumeCubicMeters As System.Windows.Forms.Label
    Friend WithEvents lblzVolumeLiters As System.Windows.Forms.Label
    Friend WithEvents txtVolumeCubicMeters As System.Windows.Forms.TextBox
    Friend WithEvents txtVolumeLiters As System.Windows.Forms.TextBox
    Friend WithEvents lblzVolumeMilliliters As System.Windows.Forms.Label
    Friend WithEvents lblzVolumeMicroliters As System.Windows.Forms.Label
    Friend WithEvents txtVolumeMilliliters As System.Windows.Forms.TextBox
    Friend WithEvents txtVolumeMicroliters As System.Windows.Forms.TextBox
    Friend WithEvents lblzPressurePascals As System.Windows.Forms.Label
    Friend WithEvents txtPressurePascals As System.Windows.Forms.TextBox
    Friend WithEvents lblzPressureBars As System.Windows.Forms.Label
    Friend WithEvents txtPressureBars As System.Windows.Forms.TextBox
    Friend WithEvents picTempPressBPIcon As System.Windows.Forms.PictureBox
    Friend WithEvents lblzPressurePSI As System.Windows.Forms.Label
    Friend WithEvents lblzPressureAtmospheres As System.Windows.Forms.Label
    Friend WithEvents lblzPressuremmHg As System.Windows.Forms.Label
    Friend WithEvents txtPressurePSI As System.Windows.Forms.TextBox
    Friend WithEvents txtPressureAtmospheres As System.Windows.Forms.TextBox
    Friend WithEvents txtPressuremmHg As System.Windows.Forms.TextBox
    Friend WithEvents lblzTemperatureGroup As System.Windows.Forms.Label
    Friend WithEvents lblzPressureGroup As System.Windows.Forms.Label
    Friend WithEvents lblzTempDegK As System.Windows.Forms.Label
    Friend WithEvents txtTempDegK As System.Windows.Forms.TextBox
    Friend WithEvents lblzTempDegF As System.Windows.Forms.Label
    Friend WithEvents txtTempDegF As System.Windows.Forms.TextBox
    Friend WithEvents lblzTempDegC As System.Windows.Forms.Label
    Friend WithEvents txtTempDegC As System.Windows.Forms.TextBox
    Friend WithEvents lblzBPGroup As System.Windows.Forms.Label
    Friend WithEvents lblzBPPressure As System.Windows.Forms.Label
    Friend WithEvents txtBPPressure As System.Windows.Forms.TextBox
    Friend WithEvents lblzBPatPressure As System.Windows.Forms.Label
    Friend WithEvents txtBPatPressure As System.Windows.Forms.TextBox
    Friend WithEvents lblzBPat760 As System.Windows.Forms.Label
    Friend WithEvents txtBPat760 As System.Windows.Forms.TextBox
    Friend WithEvents lblzBPCompoundGroup As System.Windows.Forms.Label
    Friend WithEvents cmdCalcPressTemp As System.Windows.Forms.Button
    Friend WithEvents txtCompoundGroup As System.Windows.Forms.TextBox
End Class
