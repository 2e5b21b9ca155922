' Click handlers that turn the value typed in the focused unit box into every other unit of the
' same quantity and write the results back into that quantity's text boxes. Most handlers follow
' the same path: they read the focused box with Val into the shared UnitValue array and call
' GeneralConversionRoutine over the quantity's index range. If the shared OverflowError flag was
' raised, they clear it and stop. Otherwise they refresh every box without focus, rounded to six
' or seven significant figures, and TestLargeValues reformats the current box. Angle also updates
' the wedge drawing, time routes through days and years and rebuilds its leap-year options,
' temperature uses fixed formulas, and boiling point counts empty fields to decide whether to
' calculate at once or ask first.
Partial Public Class BramevanMain
    Inherits System.Windows.Forms.Form

    Private Sub cmdCalcAngles_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCalcAngles.Click
        Dim Cnt1 As Integer
        Dim DegZero As Boolean

        ' A box whose Tag is 4 holds degrees, minutes and seconds. It is parsed with
        ' DegMinSecToDeg and rewritten with FormatDegMinSec instead of being read with Val.
        If tbAngle.Controls(UnitValue(UnitValueFocusTag).ControlIndex).Tag = 4 Then
            UnitValue(UnitValueFocusTag).Value = DegMinSecToDeg(tbAngle.Controls(UnitValue(UnitValueFocusTag).ControlIndex).Text, DegZero)
            ' The focused box is rewritten in its formatted form before the overflow test, so its
            ' text changes even when the handler then stops.
            tbAngle.Controls(UnitValue(UnitValueFocusTag).ControlIndex).Text = FormatDegMinSec(UnitValue(UnitValueFocusTag).Value)
            ' OverflowError is shared state, so it is cleared before leaving; otherwise the next
            ' calculation would stop at its first check.
            If OverflowError = True Then OverflowError = False : Exit Sub
            ' DegZero is only tested after the DegMinSecToDeg call; when it is True, nothing is
            ' converted and the other boxes keep their old text.
            If DegZero = True Then
                Exit Sub
            End If
        Else
            ' Val reads only the leading numeric part of the text, so a box that does not start
            ' with a number converts as 0.
            UnitValue(UnitValueFocusTag).Value = Val(tbAngle.Controls(UnitValue(UnitValueFocusTag).ControlIndex).Text)
        End If

        GeneralConversionRoutine(UnitValueFocusTag, AngleMinTag, AngleMaxTag)
        If OverflowError = True Then OverflowError = False : Exit Sub

        For Cnt1 = AngleMinTag To AngleMaxTag
            ' The focused box is skipped so the user's typing is not overwritten, except a Tag 4
            ' box, which is always redisplayed in its formatted form.
            If UnitValue(Cnt1).CurrentFocus = False Or tbAngle.Controls(UnitValue(Cnt1).ControlIndex).Tag = 4 Then
                If tbAngle.Controls(UnitValue(Cnt1).ControlIndex).Tag = 4 Then
                    tbAngle.Controls(UnitValue(Cnt1).ControlIndex).Text = FormatDegMinSec(UnitValue(Cnt1).Value)
                Else
                    tbAngle.Controls(UnitValue(Cnt1).ControlIndex).Text = RoundToSigFig(UnitValue(Cnt1).Value, 6)
                End If
            End If
        Next Cnt1

        ' Val(txtAngleDegrees.Text) is negated, and Mod keeps the sign of the dividend, so 450
        ' degrees gives a sweep of -450 Mod 360 = -90.
        sweepAngle = (-1) * Val(txtAngleDegrees.Text)
        sweepAngle = sweepAngle Mod 360
        ' Integer division counts whole turns: 450 \ 360 = 1.
        Revolutions = Val(txtAngleDegrees.Text) \ 360

        ' An even number of turns draws a red wedge on a black circle and an odd number swaps the
        ' colours, so each full turn flips the picture; 450 degrees (1 turn) gives a black wedge
        ' on red.
        If (Revolutions \ 2) = (Revolutions / 2) Then
            WedgeColor = Color.Red
            CircleColor = Color.Black
        Else
            WedgeColor = Color.Black
            CircleColor = Color.Red
        End If
        ' Refresh repaints the picture box at once, so the drawing reflects the new sweepAngle and
        ' colours.
        picAngleDisplay.Refresh()

        ' TestLargeValues is skipped for a Tag 4 box because its text is not a plain number.
        If Not (tbAngle.Controls(UnitValue(UnitValueFocusTag).ControlIndex).Tag = 4) Then TestLargeValues()
    End Sub

    Private Sub cmdCalcArea_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCalcArea.Click
        Dim Cnt1 As Integer
        UnitValue(UnitValueFocusTag).Value = Val(tbArea.Controls(UnitValue(UnitValueFocusTag).ControlIndex).Text)
        GeneralConversionRoutine(UnitValueFocusTag, AreaMinTag, AreaMaxTag)
        If OverflowError = True Then OverflowError = False : Exit Sub
        For Cnt1 = AreaMinTag To AreaMaxTag
            ' Area and length results keep seven significant figures; the other quantities keep
            ' six.
            If UnitValue(Cnt1).CurrentFocus = False Then tbArea.Controls(UnitValue(Cnt1).ControlIndex).Text = RoundToSigFig(UnitValue(Cnt1).Value, 7)
        Next Cnt1
        TestLargeValues()
    End Sub

    Private Sub cmdCalcEnergy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCalcEnergy.Click
        Dim Cnt1 As Integer
        UnitValue(UnitValueFocusTag).Value = Val(tbEnergy.Controls(UnitValue(UnitValueFocusTag).ControlIndex).Text)
        GeneralConversionRoutine(UnitValueFocusTag, EnergyMinTag, EnergyMaxTag)
        If OverflowError = True Then OverflowError = False : Exit Sub
        For Cnt1 = EnergyMinTag To EnergyMaxTag
            If UnitValue(Cnt1).CurrentFocus = False Then tbEnergy.Controls(UnitValue(Cnt1).ControlIndex).Text = RoundToSigFig(UnitValue(Cnt1).Value, 6)
        Next Cnt1
        TestLargeValues()
    End Sub

    Private Sub cmdCalcLength_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCalcLength.Click
        Dim Cnt1 As Integer
        UnitValue(UnitValueFocusTag).Value = Val(tbLength.Controls(UnitValue(UnitValueFocusTag).ControlIndex).Text)
        GeneralConversionRoutine(UnitValueFocusTag, LengthMinTag, LengthMaxTag)
        If OverflowError = True Then OverflowError = False : Exit Sub
        For Cnt1 = LengthMinTag To LengthMaxTag
            If UnitValue(Cnt1).CurrentFocus = False Then tbLength.Controls(UnitValue(Cnt1).ControlIndex).Text = RoundToSigFig(UnitValue(Cnt1).Value, 7)
        Next Cnt1
        TestLargeValues()
    End Sub

    Private Sub cmdCalcPower_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCalcPower.Click
        Dim Cnt1 As Integer
        UnitValue(UnitValueFocusTag).Value = Val(tbPower.Controls(UnitValue(UnitValueFocusTag).ControlIndex).Text)
        GeneralConversionRoutine(UnitValueFocusTag, PowerMinTag, PowerMaxTag)
        If OverflowError = True Then OverflowError = False : Exit Sub
        For Cnt1 = PowerMinTag To PowerMaxTag
            If UnitValue(Cnt1).CurrentFocus = False Then tbPower.Controls(UnitValue(Cnt1).ControlIndex).Text = RoundToSigFig(UnitValue(Cnt1).Value, 6)
        Next Cnt1
        TestLargeValues()
    End Sub

    Private Sub cmdSpeed_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdSpeed.Click
        Dim Cnt1 As Integer
        ' Speed and acceleration share tbSpeedAccel but each has its own focus tag, so each button
        ' converts only its own group from that group's last focused box.
        UnitValue(SpeedUnitValueFocusTag).Value = Val(tbSpeedAccel.Controls(UnitValue(SpeedUnitValueFocusTag).ControlIndex).Text)
        GeneralConversionRoutine(SpeedUnitValueFocusTag, SpeedMinTag, SpeedMaxTag)
        If OverflowError = True Then OverflowError = False : Exit Sub
        For Cnt1 = SpeedMinTag To SpeedMaxTag
            If UnitValue(Cnt1).CurrentFocus = False Then tbSpeedAccel.Controls(UnitValue(Cnt1).ControlIndex).Text = RoundToSigFig(UnitValue(Cnt1).Value, 6)
        Next Cnt1
        TestLargeValues()
    End Sub

    Private Sub cmdCalcAcceleration_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCalcAcceleration.Click
        Dim Cnt1 As Integer
        UnitValue(AccelUnitValueFocusTag).Value = Val(tbSpeedAccel.Controls(UnitValue(AccelUnitValueFocusTag).ControlIndex).Text)
        GeneralConversionRoutine(AccelUnitValueFocusTag, AccelerationMinTag, AccelerationMaxTag)
        If OverflowError = True Then OverflowError = False : Exit Sub
        For Cnt1 = AccelerationMinTag To AccelerationMaxTag
            If UnitValue(Cnt1).CurrentFocus = False Then tbSpeedAccel.Controls(UnitValue(Cnt1).ControlIndex).Text = RoundToSigFig(UnitValue(Cnt1).Value, 6)
        Next Cnt1
        TestLargeValues()
    End Sub

    Private Sub cmdCalcTime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCalcTime.Click
        Dim Cnt1 As Integer
        ' IncludeLeapYear is True only for the 365.25-day option, which uses a fractional year
        ' length instead of adding whole leap days.
        Dim IncludeLeapYear As Boolean
        Dim YearsSpanVal, DaysSpanVal As Single

        UnitValue(UnitValueFocusTag).Value = Val(tbTime.Controls(UnitValue(UnitValueFocusTag).ControlIndex).Text)

        ' If no option is checked, LeapYears and YearLen keep the values set by the previous
        ' calculation.
        If op365_25.Checked = True Then
            LeapYears = 0
            YearLen = 365.25
            IncludeLeapYear = True
        ElseIf op365PlusLeapYear.Checked = True Then
            LeapYears = LeapYear1
            YearLen = 365
        ElseIf op365Plus1LeapYear.Checked = True Then
            LeapYears = LeapYear2
            YearLen = 365
        End If

        ' Indices from TimeMinTag up to the weeks box are day-based units and are converted among
        ' themselves. The rest, from months to TimeMaxTag, are year-based, so the two groups are
        ' linked through the days and years entries.
        If UnitValueFocusTag >= TimeMinTag And UnitValueFocusTag <= txtTimeWeeks.Tag Then
            GeneralConversionRoutine(UnitValueFocusTag, TimeMinTag, txtTimeWeeks.Tag)
            If OverflowError = True Then OverflowError = False : Exit Sub
            If IncludeLeapYear = True Then
                YearsSpanVal = UnitValue(txtTimeDays.Tag).Value / 365.25
            Else
                ' Leap days are removed before dividing. For example, 1461 days with 1 leap year
                ' gives (1461 - 1) / 365 = 4 years.
                YearsSpanVal = (UnitValue(txtTimeDays.Tag).Value - LeapYears) / YearLen
            End If
            UnitValue(txtTimeYears.Tag).Value = YearsSpanVal
            ' The years value is then spread to the remaining year-based units.
            GeneralConversionRoutine(txtTimeYears.Tag, txtTimeMonths.Tag, TimeMaxTag)
        Else
            GeneralConversionRoutine(UnitValueFocusTag, txtTimeMonths.Tag, TimeMaxTag)
            If OverflowError = True Then OverflowError = False : Exit Sub
            If IncludeLeapYear = True Then
                DaysSpanVal = UnitValue(txtTimeYears.Tag).Value * 365.25
            Else
                ' This is the inverse of the day-to-year step: 4 years * 365 + 1 leap day = 1461
                ' days.
                DaysSpanVal = UnitValue(txtTimeYears.Tag).Value * YearLen + LeapYears
            End If
            UnitValue(txtTimeDays.Tag).Value = DaysSpanVal
            ' The rebuilt days value is spread back over the day-based units.
            GeneralConversionRoutine(txtTimeDays.Tag, TimeMinTag, txtTimeWeeks.Tag)
            If OverflowError = True Then OverflowError = False : Exit Sub
        End If

        For Cnt1 = TimeMinTag To TimeMaxTag
            If UnitValue(Cnt1).CurrentFocus = False Then tbTime.Controls(UnitValue(Cnt1).ControlIndex).Text = RoundToSigFig(UnitValue(Cnt1).Value, 6)
        Next Cnt1

        ' The leap-year choices are rebuilt from the new year count. Under one year, only a plain
        ' 365-day option is shown. A whole multiple of four years has an exact count, so one
        ' option is shown. Any other count shows two options, for the rounded-down count and that
        ' count plus one.
        If UnitValue(txtTimeYears.Tag).Value < 1 Then
            op365PlusLeapYear.Visible = True
            op365PlusLeapYear.Text = "Assume a 365 day year."
            op365Plus1LeapYear.Visible = False
            ' SkipOption1 is set only when the second option was chosen. Once that option is
            ' hidden, the check moves to the first visible option.
            If SkipOption1 = True Then op365PlusLeapYear.Checked = True
            SkipOption1 = False
        ElseIf Int(UnitValue(txtTimeYears.Tag).Value / 4) = UnitValue(txtTimeYears.Tag).Value / 4 Then
            op365PlusLeapYear.Visible = True
            LeapYear1 = UnitValue(txtTimeYears.Tag).Value / 4
            If LeapYear1 = 1 Then
                op365PlusLeapYear.Text = "Assume 365 day years and include " + Str(LeapYear1) + " leap year."
            Else
                op365PlusLeapYear.Text = "Assume 365 day years and include " + Str(LeapYear1) + " leap years."
            End If
            op365Plus1LeapYear.Visible = False
            If SkipOption1 = True Then op365PlusLeapYear.Checked = True
            SkipOption1 = False
        Else
            op365PlusLeapYear.Visible = True
            op365Plus1LeapYear.Visible = True
            ' For 6 years, LeapYear1 = Int(1.5) = 1 and LeapYear2 = 2.
            LeapYear1 = Int(UnitValue(txtTimeYears.Tag).Value / 4)
            LeapYear2 = LeapYear1 + 1
            If LeapYear1 = 1 Then
                op365PlusLeapYear.Text = "Assume 365 day years and include " + Str(LeapYear1) + " leap year."
            Else
                op365PlusLeapYear.Text = "Assume 365 day years and include " + Str(LeapYear1) + " leap years."
            End If
            If LeapYear2 = 1 Then
                op365Plus1LeapYear.Text = "Assume 365 day years and include " + Str(LeapYear2) + " leap year."
            Else
                op365Plus1LeapYear.Text = "Assume 365 day years and include " + Str(LeapYear2) + " leap years."
            End If
            ' Recording the second option's state here lets a later calculation that hides it move
            ' the check to the first option.
            If op365Plus1LeapYear.Checked = True Then SkipOption1 = True Else SkipOption1 = False
        End If
        TestLargeValues()

    End Sub

    Private Sub cmdCalcVolume_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCalcVolume.Click
        Dim Cnt1 As Integer
        UnitValue(UnitValueFocusTag).Value = Val(tbVolume.Controls(UnitValue(UnitValueFocusTag).ControlIndex).Text)
        GeneralConversionRoutine(UnitValueFocusTag, VolumeMinTag, VolumeMaxTag)
        If OverflowError = True Then OverflowError = False : Exit Sub
        For Cnt1 = VolumeMinTag To VolumeMaxTag
            If UnitValue(Cnt1).CurrentFocus = False Then tbVolume.Controls(UnitValue(Cnt1).ControlIndex).Text = RoundToSigFig(UnitValue(Cnt1).Value, 6)
        Next Cnt1
        TestLargeValues()
    End Sub

    Private Sub cmdCalcWeight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCalcWeight.Click
        Dim Cnt1 As Integer
        UnitValue(UnitValueFocusTag).Value = Val(tbWeight.Controls(UnitValue(UnitValueFocusTag).ControlIndex).Text)
        GeneralConversionRoutine(UnitValueFocusTag, WeightMinTag, WeightMaxTag)
        If OverflowError = True Then OverflowError = False : Exit Sub
        For Cnt1 = WeightMinTag To WeightMaxTag
            If UnitValue(Cnt1).CurrentFocus = False Then tbWeight.Controls(UnitValue(Cnt1).ControlIndex).Text = RoundToSigFig(UnitValue(Cnt1).Value, 6)
        Next Cnt1
        TestLargeValues()
    End Sub

    Public Sub cmdCalcPressTemp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCalcPressTemp.Click
        Dim Cnt1 As Integer, Cnt2 As Integer

        ' Pressure is always recalculated, while temperature is recalculated only when the focus
        ' is inside the temperature range.
        UnitValue(PressureUnitValueFocusTag).Value = Val(tbPressTempBP.Controls(UnitValue(PressureUnitValueFocusTag).ControlIndex).Text)
        GeneralConversionRoutine(PressureUnitValueFocusTag, PressureMinTag, PressureMaxTag)
        If OverflowError = True Then OverflowError = False : Exit Sub
        For Cnt1 = PressureMinTag To PressureMaxTag
            If UnitValue(Cnt1).CurrentFocus = False Then tbPressTempBP.Controls(UnitValue(Cnt1).ControlIndex).Text = RoundToSigFig(UnitValue(Cnt1).Value, 6)
        Next Cnt1

        If (UnitValueFocusTag >= TempMinTag) And (UnitValueFocusTag <= TempMaxTag) Then
            ' An empty temperature box blanks the other temperature boxes instead of showing
            ' converted zeros.
            If tbPressTempBP.Controls(UnitValue(TempUnitValueFocusTag).ControlIndex).Text = "" Then
                For Cnt2 = TempMinTag To TempMaxTag
                    If UnitValue(Cnt2).CurrentFocus = False Then tbPressTempBP.Controls(UnitValue(Cnt2).ControlIndex).Text = ""
                Next Cnt2
            Else
                ' The overflow test runs on the raw text before the formulas, and this handler
                ' shows the message itself before clearing the flag.
                TestForOverflow(Val(tbPressTempBP.Controls(UnitValue(TempUnitValueFocusTag).ControlIndex).Text))
                If OverflowError = True Then DisplayOverflowErrorMsg() : OverflowError = False : Exit Sub
                UnitValue(TempUnitValueFocusTag).Value = Val(tbPressTempBP.Controls(UnitValue(TempUnitValueFocusTag).ControlIndex).Text)
                ' Indices 63, 64 and 65 are linked by fixed formulas (x * 9 / 5 + 32 and x + 273),
                ' with 63 as the base. For example, 100 in box 63 gives 212 in box 64 and 373 in
                ' box 65.
                Select Case TempUnitValueFocusTag
                    Case 63
                        UnitValue(64).Value = UnitValue(TempUnitValueFocusTag).Value * 9 / 5 + 32
                        UnitValue(65).Value = UnitValue(TempUnitValueFocusTag).Value + 273
                    Case 64
                        UnitValue(63).Value = (UnitValue(TempUnitValueFocusTag).Value - 32) * 5 / 9
                        UnitValue(65).Value = ((UnitValue(TempUnitValueFocusTag).Value - 32) * 5 / 9) + 273
                    Case 65
                        UnitValue(63).Value = UnitValue(TempUnitValueFocusTag).Value - 273
                        UnitValue(64).Value = ((UnitValue(TempUnitValueFocusTag).Value - 273) * 9 / 5) + 32
                End Select
                For Cnt2 = TempMinTag To TempMaxTag
                    If UnitValue(Cnt2).CurrentFocus = False Then tbPressTempBP.Controls(UnitValue(Cnt2).ControlIndex).Text = RoundToSigFig(UnitValue(Cnt2).Value, 6)
                Next Cnt2
            End If
        End If
        TestLargeValues()
    End Sub

    ''' <summary>
    ''' TestLargeValues acts on CurrTextBox, not on the quantity's boxes, and leaves text that
    ''' already contains an exponent unchanged.
    ''' </summary>
    Private Sub TestLargeValues()
        If (CurrTextBox.Text.IndexOf("e") >= 0 Or CurrTextBox.Text.IndexOf("E") >= 0) Then Exit Sub
        ' When ConvertLargeValues reports "Error", the value is shown in exponent form with up to
        ' five decimals; for example, 123456789 becomes 1.23457e08, and zero is shown as 0.
        If ConvertLargeValues(CurrTextBox.Text) = "Error" Then
            CurrTextBox.Text = Val(CurrTextBox.Text).ToString("0.0####e00;-0.0####e00;0")
        Else
            CurrTextBox.Text = ConvertLargeValues(CurrTextBox.Text)
        End If
    End Sub

    Private Sub cmdCalcBP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCalcBP.Click
        Dim Cnt As Integer
        ' The three boiling-point fields are copied both into T760, TP and P and into UnitValue
        ' entries 66 to 68 for the later calculation.
        T760 = Val(txtBPat760.Text)
        TP = Val(txtBPatPressure.Text)
        P = Val(txtBPPressure.Text)
        ' AlternateCalcValues = 3 is the index used below in BPFocusOrderTag to choose which field
        ' gets the arrow.
        AlternateCalcValues = 3
        TestForOverflow(Val(tbPressTempBP.Controls(UnitValue(TempUnitValueFocusTag).ControlIndex).Text))
        If OverflowError = True Then DisplayOverflowErrorMsg() : OverflowError = False : Exit Sub
        With Me
            UnitValue(UnitValueFocusTag).Value = Val(tbVolume.Controls(UnitValue(UnitValueFocusTag).ControlIndex).Text)
            UnitValue(66).Value = Val(.txtBPat760.Text)
            UnitValue(67).Value = Val(.txtBPatPressure.Text)
            UnitValue(68).Value = Val(.txtBPPressure.Text)
            ' CalcBP_SetZerosTag updates NoOfZeros and ZeroTag for each field in the boiling-point
            ' range. The resulting count decides the next step: more than one gives nothing to
            ' solve, exactly one is calculated at once, and none asks the user which field to
            ' recalculate.
            NoOfZeros = 0
            For Cnt = BPMinTag To BPMaxTag
                CalcBP_SetZerosTag(NoOfZeros, ZeroTag, Cnt)
            Next Cnt
            If NoOfZeros > 1 Then
                Exit Sub
            ElseIf NoOfZeros = 1 Then
                cmdCalcThisYes_Click(sender, e)
            Else
                ' The confirmation panel takes over: the Calculate button, the copy menus and the
                ' other boiling-point controls are disabled until the user answers.
                .pnlCalcThis.Visible = True
                .cmdCalcBP.Enabled = False
                SetBP_CopyMenusVisibilityToFalse()
                .cmdCalcThisYes.Focus()
                BoilingPointEnableControls(False)
                ' The offset from BPMinTag picks which of the three fields gets the arrow.
                Select Case BPFocusOrderTag(AlternateCalcValues) - BPMinTag
                    Case 0
                        .picArrowBP.Visible = True
                    Case 1
                        .picBP_at_Press.Visible = True
                    Case 2
                        .picArrowPress.Visible = True
                End Select
            End If
        End With
    End Sub
End Class
