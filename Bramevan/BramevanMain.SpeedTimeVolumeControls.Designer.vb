Imports System.Drawing

Partial Public Class BramevanMain
    Inherits System.Windows.Forms.Form

#Region "General Components"
#Region "Properties"
#Region "Speed"
   Friend WithEvents txtSpeedMilesPerHour As System.Windows.Forms.TextBox
   Friend WithEvents txtSpeedFeetPerHour As System.Windows.Forms.TextBox
   Friend WithEvents txtSpeedFeetPerMinute As System.Windows.Forms.TextBox
   Friend WithEvents txtSpeedFeetPerSecond As System.Windows.Forms.TextBox
   Friend WithEvents lblzAcceleration As System.Windows.Forms.Label
   Friend WithEvents lblzSpeed As System.Windows.Forms.Label
   Friend WithEvents cmdSpeed As System.Windows.Forms.Button
   Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
#End Region
#End Region
#End Region

#Region "Property Specific Components"
#Region "Time"
   Friend WithEvents lblzTimeCenturies As System.Windows.Forms.Label
   Friend WithEvents lblzTimeDecades As System.Windows.Forms.Label

   Friend WithEvents txtTimeCenturies As System.Windows.Forms.TextBox
   Friend WithEvents txtTimeDecades As System.Windows.Forms.TextBox
   Friend WithEvents lblzTimeWeeks As System.Windows.Forms.Label
   Friend WithEvents txtTimeWeeks As System.Windows.Forms.TextBox
   Friend WithEvents cmdCalcTime As System.Windows.Forms.Button
   Friend WithEvents lblzTimeYears As System.Windows.Forms.Label
   Friend WithEvents lblzTimeMonths As System.Windows.Forms.Label
   Friend WithEvents lblzTimeDays As System.Windows.Forms.Label
   Friend WithEvents lblzTimeHours As System.Windows.Forms.Label
   Friend WithEvents lblzTimeMinutes As System.Windows.Forms.Label
   Friend WithEvents lblzTimeSeconds As System.Windows.Forms.Label
   Friend WithEvents lblzTimeMilliseconds As System.Windows.Forms.Label
   Friend WithEvents lblzTimeMicroseconds As System.Windows.Forms.Label
   Friend WithEvents lblzTimeNanoseconds As System.Windows.Forms.Label
   Friend WithEvents txtTimeYears As System.Windows.Forms.TextBox
   Friend WithEvents txtTimeMonths As System.Windows.Forms.TextBox
   Friend WithEvents txtTimeDays As System.Windows.Forms.TextBox
   Friend WithEvents txtTimeHours As System.Windows.Forms.TextBox
   Friend WithEvents txtTimeMinutes As System.Windows.Forms.TextBox
   Friend WithEvents txtTimeSeconds As System.Windows.Forms.TextBox
   Friend WithEvents txtTimeMilliseconds As System.Windows.Forms.TextBox
   Friend WithEvents txtTimeMicroseconds As System.Windows.Forms.TextBox
   Friend WithEvents txtTimeNanoseconds As System.Windows.Forms.TextBox
   Friend WithEvents op365PlusLeapYear As System.Windows.Forms.RadioButton
   Friend WithEvents op365_25 As System.Windows.Forms.RadioButton
#End Region

#Region "Volume"
   Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
   Friend WithEvents lblzVolumeCubicYards As System.Windows.Forms.Label
   Friend WithEvents lblzVolumeCubicFeet As System.Windows.Forms.Label
   Friend WithEvents txtVolumeCubicYards As System.Windows.Forms.TextBox
   Friend WithEvents txtVolumeCubicFeet As System.Windows.Forms.TextBox
   Friend WithEvents lblzVolumeFluidOunces As System.Windows.Forms.Label
#End Region

#End Region

End Class
