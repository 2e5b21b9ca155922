Partial Public Class BramevanMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The unit box entered last; until one is, the plain GenTextBox stands for it.
    ''' </summary>
    Private CurrTextBox As TextBox

    ''' <summary>
    ''' Gives every unit its factor and definition (../shared/units.md), and finds the box of
    ''' each tag inside its tab page.
    ''' </summary>
    Private Sub LoadUnitValueData()
        CurrTextBox = GenTextBox
        DefineUnits(AngleMinTag, "degree", "second", 1 / 3600, "minute", 1 / 60, "degree", 1, "degree (deg-min-sec)", 1, "radian", 180 / Math.PI, "sign", 30, "circle", 360, "grade", 0.9, "quadrant", 90)
        DefineUnits(AreaMinTag, "square meter", "square inch", 0.00064516, "square foot", 0.09290304, "square yard", 0.83612736, "square mile", 2589988.110336, "square millimeter", 0.000001, "square centimeter", 0.0001, "square meter", 1, "square kilometer", 1000000.0, "are", 100, "acre", 4046.8564224, "circular millimeter", Math.PI / 4 * 0.000001, "circular mil", Math.PI / 4 * 0.00000000064516)
        DefineUnits(EnergyMinTag, "joule", "BTU", 1055.05585262, "foot-pound", 1.3558179483314, "horsepower-hour", 2684519.537696, "liter-atmosphere", 101.325, "calorie", 4.184, "kilocalorie", 4184, "watt-hour", 3600, "kilowatt-hour", 3600000.0, "erg", 0.0000001, "millijoule", 0.001, "joule", 1, "kilogram-meter", 9.80665)
        DefineUnits(LengthMinTag, "meter", "mil", 0.0000254, "inch", 0.0254, "foot", 0.3048, "yard", 0.9144, "mile", 1609.344, "kilometer", 1000, "centimeter", 0.01, "meter", 1, "angstrom", 0.0000000001, "nanometer", 0.000000001, "micron", 0.000001, "millimeter", 0.001)
        DefineUnits(PowerMinTag, "watt", "BTU per hour", 0.29307107017, "BTU per minute", 17.5842642102, "foot-pound per minute", 0.02259696580552, "horsepower", 745.69987158227, "calorie per hour", 4.184 / 3600, "calorie per minute", 4.184 / 60, "kilocalorie per hour", 4184 / 3600, "kilocalorie per minute", 4184 / 60, "erg per second", 0.0000001, "joule per second", 1, "watt", 1, "kilowatt", 1000)
        DefineUnits(PressureMinTag, "pascal", "mmHg", 133.322387415, "atmosphere", 101325, "PSI", 6894.757293168, "bar", 100000.0, "pascal", 1)
        DefineUnits(TempMinTag, Nothing, "Degrees Celsius: C = (F - 32) x 5/9 = K - 273", 1, "Degrees Fahrenheit: F = C x 9/5 + 32", 1, "Kelvin: K = C + 273", 1)
        DefineUnits(BPMinTag, Nothing, "The boiling point at 760 mmHg, in degrees C", 1, "The boiling point at the pressure given, in degrees C", 1, "The pressure of the boiling point, in mmHg", 1)
        DefineUnits(SpeedMinTag, "meter per second", "foot per second", 0.3048, "foot per minute", 0.00508, "foot per hour", 0.3048 / 3600, "mile per hour", 0.44704, "centimeter per second", 0.01, "meter per minute", 1 / 60, "kilometer per hour", 1 / 3.6, "knot", 1852 / 3600)
        DefineUnits(AccelerationMinTag, "meter per second squared", "foot per second squared", 0.3048, "mile per hour per second", 0.44704, "centimeter per second squared", 0.01, "kilometer per hour per second", 1 / 3.6)
        DefineUnits(TimeMinTag, "second", "nanosecond", 0.000000001, "microsecond", 0.000001, "millisecond", 0.001, "second", 1, "minute", 60, "hour", 3600, "day", 86400, "week", 604800)
        DefineUnits(txtTimeMonths.Tag, "year", "month", 1 / 12, "year", 1, "decade", 10, "century", 100)
        DefineUnits(VolumeMinTag, "liter", "drop", 0.00005, "teaspoon", 0.00492892159375, "tablespoon", 0.01478676478125, "cup", 0.2365882365, "pint", 0.473176473, "quart", 0.946352946, "gallon", 3.785411784, "fluid ounce", 0.0295735295625, "fluid dram", 0.0036966911953125, "cubic inch", 0.016387064, "cubic foot", 28.316846592, "cubic yard", 764.554857984, "microliter", 0.000001, "milliliter", 0.001, "liter", 1, "cubic meter", 1000)
        DefineUnits(WeightMinTag, "gram", "grain", 0.06479891, "carat", 0.2, "dram", 1.7718451953125, "stone", 6350.29318, "microgram", 0.000001, "ounce", 28.349523125, "pound", 453.59237, "ton", 907184.74, "milligram", 0.001, "gram", 1, "kilogram", 1000, "metric ton", 1000000.0)

        For Each Page As TabPage In tbcConversions.TabPages
            For Index As Integer = 0 To Page.Controls.Count - 1
                If TypeOf Page.Controls(Index) Is TextBox AndAlso IsNumeric(Page.Controls(Index).Tag) Then
                    UnitValue(CInt(Page.Controls(Index).Tag)).ControlIndex = Index
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Empties the unit boxes of the tab that is showing and zeroes their values.
    ''' </summary>
    Private Sub ClearValues()
        For Each Ctrl As Control In tbcConversions.SelectedTab.Controls
            If TypeOf Ctrl Is TextBox AndAlso IsNumeric(Ctrl.Tag) Then
                Ctrl.Text = ""
                UnitValue(CInt(Ctrl.Tag)).Value = 0
            End If
        Next
    End Sub

    ''' <summary>
    ''' True when a unit box holds text that is not a number (for the deg-min-sec box, not a
    ''' deg-min-sec entry); ErrorSetFlag is then set until the text changes.
    ''' </summary>
    Private Function GeneralValidationRoutine(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) As Boolean
        Dim Box As TextBox = CType(sender, TextBox)
        Dim Text As String = Box.Text.Trim()
        If Text = "" Then Return False
        If Box.Tag = 4 Then
            GeneralValidationRoutine = Not IsDegMinSec(Text)
        Else
            GeneralValidationRoutine = Not IsNumeric(Text)
        End If
        ErrorSetFlag = GeneralValidationRoutine
    End Function

    ''' <summary>
    ''' Refuses a temperature below absolute zero on the box's scale (F, K, or C for the other
    ''' boxes, the boiling points among them).
    ''' </summary>
    Private Sub Temp_Validating_Routine(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        Dim Box As TextBox = CType(sender, TextBox)
        If e.Cancel OrElse Box.Text.Trim() = "" Then Exit Sub
        Dim AbsoluteZero As Double = -273.15
        If Box Is txtTempDegF Then AbsoluteZero = -459.67
        If Box Is txtTempDegK Then AbsoluteZero = 0
        If Val(Box.Text) < AbsoluteZero Then
            MessageBox.Show("A temperature cannot be below absolute zero (" & AbsoluteZero & ").", "BRAMEVAN Input Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ErrorSetFlag = True
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Refuses a negative pressure.
    ''' </summary>
    Private Sub Pressure_Validating_Routine(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        Dim Box As TextBox = CType(sender, TextBox)
        If e.Cancel Then Exit Sub
        If Val(Box.Text) < 0 Then
            MessageBox.Show("A pressure cannot be negative.", "BRAMEVAN Input Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ErrorSetFlag = True
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' While the "calculate this value?" panel is up (False) the rest of the form waits; True
    ''' puts everything back, hides the panel and its arrows and enables cmdCalcBP again.
    ''' </summary>
    Private Sub BoilingPointEnableControls(ByVal Enable As Boolean)
        For Each Ctrl As Control In tbPressTempBP.Controls
            If Ctrl IsNot pnlCalcThis Then Ctrl.Enabled = Enable
        Next
        For Each Ctrl As Control In {mnsMainMenu, cmdOK, cmdUnitDef, cmdClear, cmdExit}
            Ctrl.Enabled = Enable
        Next
        If Enable Then
            pnlCalcThis.Visible = False
            picArrowBP.Visible = False
            picBP_at_Press.Visible = False
            picArrowPress.Visible = False
            cmdCalcBP.Enabled = True
        End If
    End Sub

End Class
