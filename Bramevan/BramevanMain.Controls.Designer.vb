#Region " Imports"
Imports System.Windows.Forms.MenuStrip
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Data.OleDb
#End Region

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BramevanMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' This field holds the components container, typed as IContainer, and is Nothing until
    ''' something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblzAreaSqFt As System.Windows.Forms.Label
    Friend WithEvents lblzAreaSqIn As System.Windows.Forms.Label
    Friend WithEvents txtAreaAcres As System.Windows.Forms.TextBox
    Friend WithEvents txtAreaAres As System.Windows.Forms.TextBox
    Friend WithEvents txtAreaSqMeters As System.Windows.Forms.TextBox
    Friend WithEvents txtAreaSqCM As System.Windows.Forms.TextBox
    Friend WithEvents txtAreaSqMM As System.Windows.Forms.TextBox
    Friend WithEvents txtAreaSqMiles As System.Windows.Forms.TextBox
    Friend WithEvents txtAreaSqYds As System.Windows.Forms.TextBox
    Friend WithEvents txtAreaSqFt As System.Windows.Forms.TextBox
    Friend WithEvents txtAreaSqIn As System.Windows.Forms.TextBox
    Friend WithEvents lblzAreaSqKM As System.Windows.Forms.Label
    Friend WithEvents txtAreaSqKM As System.Windows.Forms.TextBox
    Friend WithEvents lblzAreaCirMils As System.Windows.Forms.Label
    Friend WithEvents lblzAreaCirMM As System.Windows.Forms.Label
    Friend WithEvents txtAreaCirMils As System.Windows.Forms.TextBox
    Friend WithEvents txtAreaCirMM As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblzEnergyKilogramMeters As System.Windows.Forms.Label
    Friend WithEvents lblzEnergyJoules As System.Windows.Forms.Label
    Friend WithEvents txtEnergyKilogramMeters As System.Windows.Forms.TextBox
    Friend WithEvents txtEnergyJoules As System.Windows.Forms.TextBox
    Friend WithEvents lblzEnergyKwHours As System.Windows.Forms.Label
    Friend WithEvents txtEnergyKwHours As System.Windows.Forms.TextBox
    Friend WithEvents cmdCalcEnergy As System.Windows.Forms.Button
    Friend WithEvents lblzEnergyMillijoules As System.Windows.Forms.Label
    Friend WithEvents lblzEnergyErges As System.Windows.Forms.Label
    Friend WithEvents lblzEnergyWattHours As System.Windows.Forms.Label
    Friend WithEvents lblzEnergyKilocalories As System.Windows.Forms.Label
    Friend WithEvents lblzEnergyCalories As System.Windows.Forms.Label
    Friend WithEvents lblzEnergyLiterAtmospheres As System.Windows.Forms.Label
    Friend WithEvents lblzEnergyHpHours As System.Windows.Forms.Label
    Friend WithEvents lblzEnergyFootPounds As System.Windows.Forms.Label
    Friend WithEvents lblzEnergyBTUs As System.Windows.Forms.Label
    Friend WithEvents txtEnergyMillijoules As System.Windows.Forms.TextBox
    Friend WithEvents txtEnergyErges As System.Windows.Forms.TextBox
    Friend WithEvents txtEnergyWattHours As System.Windows.Forms.TextBox
    Friend WithEvents txtEnergyKilocalories As System.Windows.Forms.TextBox
    Friend WithEvents lblzPowerErgsPerSecond As System.Windows.Forms.Label
    Friend WithEvents lblzPowerKilocaloriesPerHour As System.Windows.Forms.Label
    Friend WithEvents lblzPowerCaloriesPerMinute As System.Windows.Forms.Label
    Friend WithEvents lblzPowerCaloriesPerHour As System.Windows.Forms.Label
    Friend WithEvents lblzPowerHorsepower As System.Windows.Forms.Label
    Friend WithEvents lblzPowerFootPoundsPerMinute As System.Windows.Forms.Label
    Friend WithEvents lblzPowerBTUsPerMinute As System.Windows.Forms.Label
    Friend WithEvents lblzPowerBTUsPerHour As System.Windows.Forms.Label
    Friend WithEvents txtPowerJoulesPerSecond As System.Windows.Forms.TextBox
    Friend WithEvents txtPowerErgsPerSecond As System.Windows.Forms.TextBox
    Friend WithEvents txtPowerKilocaloriesPerHour As System.Windows.Forms.TextBox
    Friend WithEvents txtPowerCaloriesPerMinute As System.Windows.Forms.TextBox
    Friend WithEvents txtPowerCaloriesPerHour As System.Windows.Forms.TextBox
    Friend WithEvents txtPowerHorsepower As System.Windows.Forms.TextBox
    Friend WithEvents txtPowerFootPoundsPerMinute As System.Windows.Forms.TextBox
    Friend WithEvents txtPowerBTUsPerMinute As System.Windows.Forms.TextBox
    Friend WithEvents txtPowerBTUsPerHour As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents lblzAccelerationKilometersPerHourSec As System.Windows.Forms.Label
    Friend WithEvents lblzAccelerationCentimetersPerSecSec As System.Windows.Forms.Label
    Friend WithEvents txtAccelerationKilometersPerHourSec As System.Windows.Forms.TextBox
    Friend WithEvents txtAccelerationCentimetersPerSecSec As System.Windows.Forms.TextBox
    Friend WithEvents lblzSpeedKnots As System.Windows.Forms.Label
    Friend WithEvents txtSpeedKnots As System.Windows.Forms.TextBox
    Friend WithEvents cmdCalcAcceleration As System.Windows.Forms.Button
    Friend WithEvents lblzAccelerationMilesPerHourSec As System.Windows.Forms.Label
    Friend WithEvents lblzAccelerationFeetPerSecSec As System.Windows.Forms.Label
    Friend WithEvents lblzSpeedKilometersPerHour As System.Windows.Forms.Label
    Friend WithEvents lblzSpeedMetersPerMinute As System.Windows.Forms.Label
    Friend WithEvents lblzSpeedCentimetersPerSecond As System.Windows.Forms.Label
    Friend WithEvents lblzSpeedMilesPerHour As System.Windows.Forms.Label
    Friend WithEvents lblzSpeedFeetPerHour As System.Windows.Forms.Label
    Friend WithEvents lblzSpeedFeetPerMinute As System.Windows.Forms.Label
    Friend WithEvents lblzSpeedFeetPerSecond As System.Windows.Forms.Label
    Friend WithEvents txtAccelerationMilesPerHourSec As System.Windows.Forms.TextBox
    Friend WithEvents txtAccelerationFeetPerSecSec As System.Windows.Forms.TextBox
    Friend WithEvents txtSpeedKilometersPerHour As System.Windows.Forms.TextBox
    Friend WithEvents txtSpeedMetersPerMinute As System.Windows.Forms.TextBox
    Friend WithEvents txtSpeedCentimetersPerSecond As System.Windows.Forms.TextBox
    Friend WithEvents cmdDisplayCompoundGroups As System.Windows.Forms.Button
    Friend WithEvents op365Plus1LeapYear As System.Windows.Forms.RadioButton
    Friend WithEvents pnlCalcThis As System.Windows.Forms.Panel
    Friend WithEvents lblzCalcThisValue As System.Windows.Forms.Label
    Friend WithEvents cmdCalcThisNo As System.Windows.Forms.Button
    Friend WithEvents cmdCalcThisYes As System.Windows.Forms.Button
    Friend WithEvents picArrowBP As System.Windows.Forms.PictureBox
    Friend WithEvents picBP_at_Press As System.Windows.Forms.PictureBox
    Friend WithEvents picArrowPress As System.Windows.Forms.PictureBox
    Friend WithEvents cmdCalcBP As System.Windows.Forms.Button
    Friend WithEvents mnsEditCopyPresToBP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnsEditCopyTempToBP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnsEditCopyBPat760toTemp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnsEditCopyBPatPresstoTemp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnsEditCopyBPPressToPress As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnsEditCopyTempToBPat760 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents picAngleDisplay As System.Windows.Forms.PictureBox
    Friend WithEvents mnsListsSIPrefixes As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' An OleDbDataAdapter that uses this connection while it is closed opens it for the fill or
    ''' update and closes it again afterward. If the connection is already open, the adapter leaves
    ''' it open.
    ''' </summary>
    Friend WithEvents cnOleDbMatList As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' A data adapter runs its select command on Fill and its insert, update and delete commands on
    ''' Update. Each command runs only when the adapter has one assigned and the rows in the DataSet
    ''' are in the matching state.
    ''' </summary>
    Friend WithEvents daOleDbMatList As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' This field is typed as the dsMatList class in the Bramevan namespace, so its tables and
    ''' columns are reached through that class's members. It is Nothing until an instance is
    ''' assigned.
    ''' </summary>
    Friend WithEvents DsMatList1 As Bramevan.dsMatList
    ''' <summary>
    ''' The dialog returns a DialogResult from ShowDialog. Its FileName is meaningful only after
    ''' that result is OK.
    ''' </summary>
    Friend WithEvents dlgOpenFileMatList As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Like the adapter above, this one only acts through the command objects assigned to it. Rows
    ''' it fills land in whichever DataSet is passed to Fill.
    ''' </summary>
    Friend WithEvents daOleDbStatus As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' This field is typed as Bramevan.dsStatus and is Nothing until an instance is assigned.
    ''' </summary>
    Friend WithEvents DsStatus1 As Bramevan.dsStatus
    Friend WithEvents mnsListsMaterialsList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnsListsDensityList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnsHelpBRAMEVANHelpIndex As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnsAboutBRAMEVAN As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents mnsEditExpFloatingPt As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' This field starts at 0 until it is assigned.
    ''' </summary>
    Private Revolutions As Double
    ''' <summary>
    ''' In Visual Basic one As clause types every name in the list, so all five of these are Single,
    ''' not only the last. A Single keeps about seven significant digits. Assigning a Double to one
    ''' of them narrows the value; for example, 0.123456789 is stored as roughly 0.1234568. Each
    ''' starts at 0 until it is assigned.
    ''' </summary>
    Private T760, TP, P, PhiTP, PhiT760 As Single
    ''' <summary>
    ''' Both fields are Int32 and start at 0, so code that reads them before assigning them sees
    ''' zero, not an unset marker.
    ''' </summary>
    Private NoOfZeros, ZeroTag As Int32
#End Region

End Class
