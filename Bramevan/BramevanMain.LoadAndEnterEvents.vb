Option Strict Off                       'Turn off the requirement for explicit reverences to other classes, modules, etc.
Option Explicit On

Imports Microsoft.Win32.Registry        'Make using the registry easier and less error prone.
Imports Microsoft.VisualBasic.Constants 'Make the VB6 constants available.

Partial Public Class BramevanMain
    Inherits System.Windows.Forms.Form

    Private Sub BramevanMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' This stays True until the first Activated event, so handlers fired while controls are
        ' filled during load can tell they are not user edits.
        MainFormLoading = True      'Indicate the form is loading and so the events triggered are loading events.
        MainForm = Me

        'Read the configuration file.
        Dim fn As String = Application.StartupPath & "\BramevanConfiguration.xml"

        Dim ConfigReader As New ReadConfigurationClass(fn, True)
        ReadConfig = ConfigReader
        ConfigHashTable = ReadConfig.ConfigurationSettingsHashTable

        SetConfig = New SetConfigurationClass(ConfigHashTable, "Application__Specific")

        'Read the section specific to this application.
        Call ReadApplicationSpecificData()
        ' Processes pending window messages so the splash screen can repaint before the longer
        ' reads that follow.
        System.Windows.Forms.Application.DoEvents()

        'Read the user information
        'Get the coordinate and menu locations.
        SetConfig.SectionName = "User__Info"
        ' The section name is switched here, so ReadApplicationSpecificData must run before this
        ' line while SetConfig still points at "Application__Specific", and ReadUserInfo after it.
        Call ReadUserInfo()

        'With the application specific data read, remove the splash screen.
        Call SplashScreenControl(True)

        ' After loading, the name is never empty; an empty value becomes placeholder text.
        If ConfigurationValuesToSave.DefaultDatabaseName = "" Then _
            ConfigurationValuesToSave.DefaultDatabaseName = _
            "No Database Selected"

        'The data is read.  The configuration file is no longer needed.
        ConfigReader = Nothing

        'Move the splash screen to the top.
        SplashScreenClass.MoveToTop()

        'Set the values read from the Configuration File.
        Call SetConfigValuesToApp("")

        ''Set the window to the location set in the Configuration File.
        Me.Top = ConfigurationValuesToSave.AppTop
        Me.Left = ConfigurationValuesToSave.AppLeft

        'Assign the unit values and load the txtBoxes with those values.
        Call LoadUnitValueData()

        'Initialize the focus order array.
        BPFocusOrderTag(1) = Asc("B")
        BPFocusOrderTag(2) = Asc("C")
        BPFocusOrderTag(3) = Asc("D")

    End Sub

    Private Sub BramevanMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' Only the first activation changes anything; later activations find the flag already
        ' False.
        If MainFormLoading Then MainFormLoading = False     'Indicate the loading is complete.

    End Sub

    Private Sub BramevanMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        'Save the current configuration.
        SaveConfiguration()

    End Sub

    Private Sub Gen_txtAngle_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAngleCircles.Enter, txtAngleDegrees.Enter, _
        txtAngleDegMinSec.Enter, txtAngleGrades.Enter, txtAngleMinutes.Enter, txtAngleQuadrants.Enter, _
        txtAngleRadians.Enter, txtAngleSeconds.Enter, txtAngleSigns.Enter

        ' CType throws InvalidCastException if a non-TextBox control is ever added to this Handles
        ' list.
        CurrTextBox = CType(sender, TextBox)
        ' Tag is an Object; with Option Strict Off it converts to an Integer index into UnitValue.
        ' Each angle box's Tag must be an integer from AngleMinTag to AngleMaxTag, or the wrong
        ' entry is flagged or the index is out of range.
        UnitValueFocusTag = CurrTextBox.Tag

        Dim x As Integer
        ' Only the Angle range is cleared, so each unit group keeps its own single focused entry
        ' independent of the others.
        For x = AngleMinTag To AngleMaxTag                   'For each UnitValue in the Angle set, 
            UnitValue(x).CurrentFocus = False               'set the UnitValue to indicate it is not the currently selected.
        Next

        UnitValue(CurrTextBox.Tag).CurrentFocus = True      'Set the selected UnitValue to the Current Selection.

    End Sub

    Private Sub Gen_txtArea_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAreaAcres.Enter, txtAreaAres.Enter, _
        txtAreaCirMils.Enter, txtAreaCirMM.Enter, txtAreaSqCM.Enter, txtAreaSqFt.Enter, txtAreaSqIn.Enter, _
        txtAreaSqKM.Enter, txtAreaSqMeters.Enter, txtAreaSqMiles.Enter, txtAreaSqMM.Enter, txtAreaSqYds.Enter

        ' Each area box's Tag must be an integer from AreaMinTag to AreaMaxTag for this index to
        ' work.
        CurrTextBox = CType(sender, TextBox)
        UnitValueFocusTag = CurrTextBox.Tag

        Dim x As Integer
        For x = AreaMinTag To AreaMaxTag                   'For each UnitValue in the Area set, 
            UnitValue(x).CurrentFocus = False               'set the UnitValue to indicate it is not the currently selected.
        Next

        UnitValue(CurrTextBox.Tag).CurrentFocus = True      'Set the selected UnitValue to the Current Selection.

    End Sub

    Private Sub Gen_Energy_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtEnergyKilogramMeters.Enter, _
        txtEnergyJoules.Enter, txtEnergyKwHours.Enter, txtEnergyMillijoules.Enter, txtEnergyErges.Enter, _
        txtEnergyWattHours.Enter, txtEnergyKilocalories.Enter, txtEnergyCalories.Enter, txtEnergyLiterAtmospheres.Enter, _
        txtEnergyHpHours.Enter, txtEnergyFootPounds.Enter, txtEnergyBTUs.Enter

        ' Each energy box's Tag must be an integer from EnergyMinTag to EnergyMaxTag for this
        ' index to work.
        CurrTextBox = CType(sender, TextBox)
        UnitValueFocusTag = CurrTextBox.Tag

        Dim x As Integer
        For x = EnergyMinTag To EnergyMaxTag                'For each UnitValue in the Energy set, 
            UnitValue(x).CurrentFocus = False               'set the UnitValue to indicate it is not the currently selected.
        Next

        UnitValue(CurrTextBox.Tag).CurrentFocus = True      'Set the selected UnitValue to the Current Selection.

    End Sub

    Private Sub Gen_Length_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLengthMillimeters.Enter, _
        txtLengthMicrons.Enter, txtLengthMeter.Enter, txtLengthNanometers.Enter, txtLengthAngstroms.Enter, _
        txtLengthCentimeters.Enter, txtLengthKilometers.Enter, txtLengthMiles.Enter, txtLengthYards.Enter, _
        txtLengthFeet.Enter, txtLengthInches.Enter, txtLengthMils.Enter

        ' Each length box's Tag must be an integer from LengthMinTag to LengthMaxTag for this
        ' index to work.
        CurrTextBox = CType(sender, TextBox)
        UnitValueFocusTag = CurrTextBox.Tag

        Dim x As Integer
        For x = LengthMinTag To LengthMaxTag                'For each UnitValue in the Length set, 
            UnitValue(x).CurrentFocus = False               'set the UnitValue to indicate it is not the currently selected.
        Next

        UnitValue(CurrTextBox.Tag).CurrentFocus = True      'Set the selected UnitValue to the Current Selection.

    End Sub

    Private Sub Gen_Power_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPowerKilowatts.Enter, txtPowerWatts.Enter, _
        txtPowerKilocaloriesPerMinute.Enter, txtPowerJoulesPerSecond.Enter, txtPowerErgsPerSecond.Enter, _
        txtPowerKilocaloriesPerHour.Enter, txtPowerCaloriesPerMinute.Enter, txtPowerHorsepower.Enter, txtPowerFootPoundsPerMinute.Enter, txtPowerBTUsPerMinute.Enter, _
        txtPowerBTUsPerHour.Enter, txtPowerCaloriesPerHour.Enter

        ' Each power box's Tag must be an integer from PowerMinTag to PowerMaxTag for this index
        ' to work.
        CurrTextBox = CType(sender, TextBox)
        UnitValueFocusTag = CurrTextBox.Tag

        Dim x As Integer
        For x = PowerMinTag To PowerMaxTag                  'For each UnitValue in the Power set, 
            UnitValue(x).CurrentFocus = False               'set the UnitValue to indicate it is not the currently selected.
        Next

        UnitValue(CurrTextBox.Tag).CurrentFocus = True      'Set the selected UnitValue to the Current Selection.

    End Sub

    Private Sub Gen_Speed_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSpeedFeetPerHour.Enter, txtSpeedFeetPerMinute.Enter, _
        txtSpeedFeetPerSecond.Enter, txtSpeedKilometersPerHour.Enter, txtSpeedKnots.Enter, txtSpeedCentimetersPerSecond.Enter, _
        txtSpeedMetersPerMinute.Enter, txtSpeedMilesPerHour.Enter

        CurrTextBox = CType(sender, TextBox)
        UnitValueFocusTag = CurrTextBox.Tag         'Save where the focus is.

        ' UnitValueFocusTag is overwritten by every group's Enter handler, so this keeps the last
        ' speed box on its own.
        SpeedUnitValueFocusTag = CurrTextBox.Tag            'In speed, flip between speeds and differences.

        Dim x As Integer
        For x = SpeedMinTag To SpeedMaxTag                  'For each UnitValue in the Speed set, 
            UnitValue(x).CurrentFocus = False               'set the UnitValue to indicate it is not the currently selected.
        Next

        UnitValue(CurrTextBox.Tag).CurrentFocus = True      'Set the selected UnitValue to the Current Selection.

    End Sub

    Private Sub Gen_Acceleration_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles txtAccelerationCentimetersPerSecSec.Enter, _
                txtAccelerationFeetPerSecSec.Enter, _
                txtAccelerationKilometersPerHourSec.Enter, _
                txtAccelerationMilesPerHourSec.Enter

        CurrTextBox = CType(sender, TextBox)
        UnitValueFocusTag = CurrTextBox.Tag         'Save where the focus is.

        ' This keeps the last acceleration box on its own, since UnitValueFocusTag changes
        ' whenever any other group's box gets focus.
        AccelUnitValueFocusTag = CurrTextBox.Tag            'Save where the focus is in the acceleration set.

        Dim x As Integer
        For x = AccelerationMinTag To AccelerationMaxTag    'For each UnitValue in the Acceleration set, 
            UnitValue(x).CurrentFocus = False               'set the UnitValue to indicate it is not the currently selected.
        Next

        UnitValue(CurrTextBox.Tag).CurrentFocus = True      'Set the selected UnitValue to the Current Selection.

    End Sub

End Class
