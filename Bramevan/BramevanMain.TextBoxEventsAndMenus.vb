' Handles the text-box and menu events of the unit conversion form. Enter handlers read each box's
' Tag as an index into UnitValue, mark that entry as the one focused box of its unit group, and
' store the tag in UnitValueFocusTag; Gen_EditCopyToTempPressBP later reads that tag to decide
' which temperature, pressure and boiling-point copy items to show. Validating handlers pass
' through Gen_Validating_Routine, which skips its check while Bramevan.ErrorSetFlag is set, and
' every TextChanged handler clears that flag, so editing any box turns the check back on. Menu
' handlers cover clipboard edits, exponent formatting, copying values between boxes, and lists
' loaded from the materials database.
Imports System.Data.OleDb


Partial Public Class BramevanMain

    Inherits System.Windows.Forms.Form

#Region "TextBox Enter Events"


    ''' <summary>
    ''' Shared Enter handler for all time boxes. Each box's Tag must be an integer index into
    ''' UnitValue lying between TimeMinTag and TimeMaxTag; the loop clears CurrentFocus over that
    ''' whole range and then sets it on the entered box alone, so one time entry is left marked. It
    ''' also stores the box in the form-level CurrTextBox.
    ''' </summary>
    Private Sub Gen_Time_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtTimeCenturies.Enter, _
    txtTimeDecades.Enter, _
    txtTimeWeeks.Enter, _
    txtTimeYears.Enter, _
        txtTimeMonths.Enter, _
        txtTimeDays.Enter, _
        txtTimeHours.Enter, _
        txtTimeMinutes.Enter, _
        txtTimeSeconds.Enter, _
        txtTimeMilliseconds.Enter, _
        txtTimeMicroseconds.Enter, _
        txtTimeNanoseconds.Enter
        Dim J As Integer

        CurrTextBox = CType(sender, System.Windows.Forms.TextBox)  'cast the current object as a textbox
        UnitValueFocusTag = CInt(CurrTextBox.Tag) 'identify the current box via the tag property
        ' Clearing the whole range first is what removes the mark left by the previously entered
        ' box of the same group.
        For J = TimeMinTag To TimeMaxTag 'iterate from the first item to the las in the group
            UnitValue(J).CurrentFocus = False 'resetting the UnitValue array
        Next
        UnitValue(CInt(CurrTextBox.Tag)).CurrentFocus = True

    End Sub

    ''' <summary>
    ''' Same pattern for the volume group over VolumeMinTag to VolumeMaxTag. The CurrTextBox stored
    ''' here is also what mnsEditExpFloatingPt_Click works on when the active control is not a text
    ''' box.
    ''' </summary>
    Private Sub Gen_Volume_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtVolumeCubicYards.Enter, _
        txtVolumeCubicFeet.Enter, _
        txtVolumeFluidOunces.Enter, _
        txtVolumeCubicInches.Enter, _
        txtVolumeFluidDrams.Enter, _
        txtVolumeGallons.Enter, _
        txtVolumeQuarts.Enter, _
        txtVolumePints.Enter, _
        txtVolumeCups.Enter, _
        txtVolumeTablespoons.Enter, _
        txtVolumeTeaspoons.Enter, _
        txtVolumeDrops.Enter, _
        txtVolumeCubicMeters.Enter, _
        txtVolumeLiters.Enter, _
        txtVolumeMilliliters.Enter, _
        txtVolumeMicroliters.Enter
        Dim J As Integer

        CurrTextBox = CType(sender, System.Windows.Forms.TextBox)  'cast the current object as a textbox
        UnitValueFocusTag = CInt(CurrTextBox.Tag) 'identify the current box via the tag property

        For J = VolumeMinTag To VolumeMaxTag 'iterate from the first item to the las in the group
            UnitValue(J).CurrentFocus = False 'reseting the UnitValue array
        Next
        UnitValue(CInt(CurrTextBox.Tag)).CurrentFocus = True

    End Sub

    ''' <summary>
    ''' Same pattern for the weight group over WeightMinTag to WeightMaxTag.
    ''' </summary>
    Private Sub Gen_Weight_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtWeightMetricTons.Enter, _
        txtWeightKilograms.Enter, _
        txtWeightTons.Enter, _
        txtWeightGrams.Enter, _
        txtWeightMilligrams.Enter, _
        txtWeightPounds.Enter, _
        txtWeightOunces.Enter, _
        txtWeightMicrograms.Enter, _
        txtWeightStones.Enter, _
        txtWeightDrams.Enter, _
        txtWeightCarats.Enter, _
        txtWeightGrains.Enter
        Dim J As Integer

        CurrTextBox = CType(sender, System.Windows.Forms.TextBox)  'cast the current object as a textbox
        UnitValueFocusTag = CInt(CurrTextBox.Tag) 'identify the current box via the tag property
        For J = WeightMinTag To WeightMaxTag 'iterate from the first item to the las in the group
            UnitValue(J).CurrentFocus = False 'resetting the UnitValue array
        Next
        UnitValue(CInt(CurrTextBox.Tag)).CurrentFocus = True

    End Sub

    ''' <summary>
    ''' Same pattern for pressure. It also writes PressureUnitValueFocusTag, which the other groups'
    ''' Enter handlers leave alone, so it keeps naming the last pressure box even after focus moves
    ''' to another group.
    ''' </summary>
    Private Sub Gen_Pressure_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtPressurePascals.Enter, _
        txtPressureBars.Enter, _
        txtPressurePSI.Enter, _
        txtPressureAtmospheres.Enter, _
        txtPressuremmHg.Enter
        Dim J As Integer

        CurrTextBox = CType(sender, System.Windows.Forms.TextBox)  'cast the current object as a textbox
        UnitValueFocusTag = CInt(CurrTextBox.Tag) 'identify the current box via the tag property
        PressureUnitValueFocusTag = CInt(CurrTextBox.Tag) 'identify the current box via the tag property
        For J = PressureMinTag To PressureMaxTag 'iterate from the first item to the las in the group
            UnitValue(J).CurrentFocus = False 'reseting the UnitValue array
        Next
        UnitValue(CInt(CurrTextBox.Tag)).CurrentFocus = True

        ' Must follow the UnitValueFocusTag assignment, because the menu refresh reads that tag to
        ' pick which copy items to show.
        Gen_EditCopyToTempPressBP()

    End Sub

    ''' <summary>
    ''' Same pattern for temperature. TempUnitValueFocusTag keeps the last temperature box in the
    ''' way PressureUnitValueFocusTag does for pressure, and the copy menus are refreshed after the
    ''' tag is set.
    ''' </summary>
    Private Sub Gen_Temp_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtTempDegK.Enter, _
        txtTempDegF.Enter, _
        txtTempDegC.Enter
        Dim J As Integer

        CurrTextBox = CType(sender, System.Windows.Forms.TextBox)  'cast the current object as a textbox
        UnitValueFocusTag = CInt(CurrTextBox.Tag) 'identify the current box via the tag property
        TempUnitValueFocusTag = CInt(CurrTextBox.Tag) 'identify the current box via the tag property
        For J = TempMinTag To TempMaxTag 'iterate from the first item to the las in the group
            UnitValue(J).CurrentFocus = False 'reseting the UnitValue array
        Next
        UnitValue(CInt(CurrTextBox.Tag)).CurrentFocus = True
        Gen_EditCopyToTempPressBP()

    End Sub

    ''' <summary>
    ''' Besides marking focus, keeps BPFocusOrderTag(1) to BPFocusOrderTag(3) as the boiling-point
    ''' boxes in order of most recent entry, with slot 1 holding the latest.
    ''' </summary>
    Private Sub Gen_BP_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtBPPressure.Enter, _
        txtBPatPressure.Enter, _
        txtBPat760.Enter
        Dim J, K As Integer
        CurrTextBox = CType(sender, System.Windows.Forms.TextBox)  'cast the current object as a textbox
        UnitValueFocusTag = CInt(CurrTextBox.Tag) 'identify the current box via the tag property
        For J = BPMinTag To BPMaxTag 'iterate from the first item to the las in the group
            UnitValue(J).CurrentFocus = False 'reseting the UnitValue array
        Next
        UnitValue(CInt(CurrTextBox.Tag)).CurrentFocus = True

        ' When this box is already first, nothing is reordered; the copy menus are still refreshed.
        If BPFocusOrderTag(1) = CurrTextBox.Tag Then
            Gen_EditCopyToTempPressBP()
            Exit Sub
        ElseIf BPFocusOrderTag(2) = CurrTextBox.Tag Then
            ' The box was second: the old first moves down to slot 2 and the assignment below puts
            ' this box in slot 1, so the two swap while slot 3 stays as it was.
            BPFocusOrderTag(2) = BPFocusOrderTag(1)
        Else
            ' The box was third or in no slot: slots 1 and 2 shift down one place and slot 3's old
            ' value is dropped. For the order A, B, C with C entered, K=3 copies B into slot 3,
            ' K=2 copies A into slot 2, and slot 1 then gets C, giving C, A, B. Running the loop
            ' downward copies each slot before it is overwritten.
            For K = 3 To 2 Step -1
                BPFocusOrderTag(K) = BPFocusOrderTag(K - 1)
            Next
        End If
        BPFocusOrderTag(1) = CInt(CurrTextBox.Tag)

        Gen_EditCopyToTempPressBP()

    End Sub

#End Region

#Region "TextBox Validation Events"

    ''' <summary>
    ''' Every unit group's Validating handler delegates to Gen_Validating_Routine, so all groups
    ''' share one check and one error message.
    ''' </summary>
    Private Sub Gen_Angle_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles txtAngleDegrees.Validating, _
        txtAngleMinutes.Validating, _
        txtAngleSeconds.Validating, _
        txtAngleQuadrants.Validating, _
        txtAngleGrades.Validating, _
        txtAngleSigns.Validating, _
        txtAngleCircles.Validating, _
        txtAngleRadians.Validating

        Gen_Validating_Routine(sender, e)

    End Sub
    ''' <summary>
    ''' The degrees-minutes-seconds box has its own handler but runs the same general check as the
    ''' other angle boxes.
    ''' </summary>
    Private Sub txtAngleDegMinSec_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles txtAngleDegMinSec.Validating

        Gen_Validating_Routine(sender, e)

    End Sub
    Private Sub Gen_Area_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles txtAreaAcres.Validating, _
        txtAreaAres.Validating, _
        txtAreaSqMeters.Validating, _
        txtAreaSqCM.Validating, _
        txtAreaSqMM.Validating, _
        txtAreaSqMiles.Validating, _
        txtAreaSqYds.Validating, _
        txtAreaSqFt.Validating, _
        txtAreaSqIn.Validating, _
        txtAreaSqKM.Validating, _
        txtAreaCirMils.Validating, _
        txtAreaCirMM.Validating

        Gen_Validating_Routine(sender, e)

    End Sub
    Private Sub Gen_Energy_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles txtEnergyKilogramMeters.Validating, _
        txtEnergyJoules.Validating, _
        txtEnergyKwHours.Validating, _
        txtEnergyMillijoules.Validating, _
        txtEnergyErges.Validating, _
        txtEnergyWattHours.Validating, _
        txtEnergyKilocalories.Validating, _
        txtEnergyCalories.Validating, _
        txtEnergyLiterAtmospheres.Validating, _
        txtEnergyHpHours.Validating, _
        txtEnergyFootPounds.Validating, _
        txtEnergyBTUs.Validating

        Gen_Validating_Routine(sender, e)

    End Sub
    Private Sub Gen_Length_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles txtLengthMillimeters.Validating, _
        txtLengthMicrons.Validating, _
        txtLengthMeter.Validating, _
        txtLengthNanometers.Validating, _
        txtLengthAngstroms.Validating, _
        txtLengthCentimeters.Validating, _
        txtLengthMiles.Validating, _
        txtLengthKilometers.Validating, _
        txtLengthYards.Validating, _
        txtLengthFeet.Validating, _
        txtLengthInches.Validating, _
        txtLengthMils.Validating

        Gen_Validating_Routine(sender, e)

    End Sub
    Private Sub Gen_Power_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles txtPowerKilowatts.Validating, _
        txtPowerWatts.Validating, _
        txtPowerKilocaloriesPerMinute.Validating, _
        txtPowerJoulesPerSecond.Validating, _
        txtPowerErgsPerSecond.Validating, _
        txtPowerKilocaloriesPerHour.Validating, _
        txtPowerCaloriesPerMinute.Validating, _
        txtPowerHorsepower.Validating, _
        txtPowerFootPoundsPerMinute.Validating, _
        txtPowerBTUsPerMinute.Validating, _
        txtPowerBTUsPerHour.Validating, _
        txtPowerCaloriesPerHour.Validating

        Gen_Validating_Routine(sender, e)

    End Sub
    Private Sub Gen_Speed_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles txtSpeedKnots.Validating, _
        txtSpeedMetersPerMinute.Validating, _
        txtSpeedCentimetersPerSecond.Validating, _
        txtSpeedMilesPerHour.Validating, _
        txtSpeedKilometersPerHour.Validating, _
        txtSpeedFeetPerHour.Validating, _
        txtSpeedFeetPerMinute.Validating, _
        txtSpeedFeetPerSecond.Validating

        Gen_Validating_Routine(sender, e)

    End Sub
    Private Sub Gen_Acceleration_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles txtAccelerationKilometersPerHourSec.Validating, _
        txtAccelerationCentimetersPerSecSec.Validating, _
        txtAccelerationMilesPerHourSec.Validating, _
        txtAccelerationFeetPerSecSec.Validating

        Gen_Validating_Routine(sender, e)

    End Sub
    Private Sub Gen_Time_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles txtTimeCenturies.Validating, _
        txtTimeDecades.Validating, _
        txtTimeWeeks.Validating, _
        txtTimeYears.Validating, _
        txtTimeMonths.Validating, _
        txtTimeDays.Validating, _
        txtTimeHours.Validating, _
        txtTimeMinutes.Validating, _
        txtTimeSeconds.Validating, _
        txtTimeMilliseconds.Validating, _
        txtTimeMicroseconds.Validating, _
        txtTimeNanoseconds.Validating

        Gen_Validating_Routine(sender, e)

    End Sub
    Private Sub Gen_Volume_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles txtVolumeCubicYards.Validating, _
        txtVolumeCubicFeet.Validating, _
        txtVolumeFluidOunces.Validating, _
        txtVolumeCubicInches.Validating, _
        txtVolumeFluidDrams.Validating, _
        txtVolumeGallons.Validating, _
        txtVolumeQuarts.Validating, _
        txtVolumePints.Validating, _
        txtVolumeCups.Validating, _
        txtVolumeTablespoons.Validating, _
        txtVolumeTeaspoons.Validating, _
        txtVolumeDrops.Validating, _
        txtVolumeCubicMeters.Validating, _
        txtVolumeLiters.Validating, _
        txtVolumeMilliliters.Validating, _
        txtVolumeMicroliters.Validating

        Gen_Validating_Routine(sender, e)

    End Sub
    Private Sub Gen_Weight_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles txtWeightMetricTons.Validating, _
        txtWeightKilograms.Validating, _
        txtWeightTons.Validating, _
        txtWeightGrams.Validating, _
        txtWeightMilligrams.Validating, _
        txtWeightPounds.Validating, _
        txtWeightOunces.Validating, _
        txtWeightMicrograms.Validating, _
        txtWeightStones.Validating, _
        txtWeightDrams.Validating, _
        txtWeightCarats.Validating, _
        txtWeightGrains.Validating

        Gen_Validating_Routine(sender, e)

    End Sub
    ''' <summary>
    ''' Returns at once while Bramevan.ErrorSetFlag is True, so after an error has been flagged no
    ''' further message appears until a TextChanged handler clears the flag.
    ''' GeneralValidationRoutine returns True when it had to change the input. In that case the
    ''' message is shown and the event is cancelled. CancelEventArgs is a reference type, so setting
    ''' Cancel reaches the caller whether e is passed ByRef or ByVal.
    ''' </summary>
    Private Sub Gen_Validating_Routine(ByVal sender As Object, ByRef e As System.ComponentModel.CancelEventArgs)
        Dim ItemEdited As Boolean

        ItemEdited = False
        If Bramevan.ErrorSetFlag = True Then Exit Sub
        ItemEdited = GeneralValidationRoutine(sender, e)
        If ItemEdited = True Then
            MessageBox.Show(Bramevan.GenErrorInputMsg, "BRAMEVAN Input Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Cancelling keeps focus in the offending box, so the user cannot tab away until the
            ' value passes.
            e.Cancel = True

        End If

    End Sub

    ''' <summary>
    ''' The general check runs first, then the pressure-specific one. Pressure_Validating_Routine is
    ''' called even when the general check has already cancelled the event.
    ''' </summary>
    Private Sub Gen_Pressure_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles txtPressurePascals.Validating, _
        txtPressureBars.Validating, _
        txtPressurePSI.Validating, _
        txtPressureAtmospheres.Validating, _
        txtPressuremmHg.Validating

        Gen_Validating_Routine(sender, e)
        Pressure_Validating_Routine(sender, e)

    End Sub
    Private Sub Gen_Temp_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles txtTempDegK.Validating, _
        txtTempDegF.Validating, _
        txtTempDegC.Validating

        ' Same two-stage order for temperature boxes, with the temperature-specific routine always
        ' called second.
        Gen_Validating_Routine(sender, e)
        Temp_Validating_Routine(sender, e)

    End Sub
    ''' <summary>
    ''' Sends each boiling-point box to the specific check that matches its control Name. The two
    ''' boiling-point temperature boxes go to the temperature routine and the pressure box to the
    ''' pressure routine. A box whose Name matches none of these strings gets only the general
    ''' check.
    ''' </summary>
    Private Sub Gen_BP_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles txtBPPressure.Validating, _
        txtBPatPressure.Validating, _
        txtBPat760.Validating

        Gen_Validating_Routine(sender, e) 'performing basic validation operation
        Dim BPBox As System.Windows.Forms.TextBox = CType(sender, System.Windows.Forms.TextBox)
        If BPBox.Name = "txtBPat760" Or BPBox.Name = "txtBPatPressure" Then
            Temp_Validating_Routine(sender, e)
        End If
        If BPBox.Name = "txtBPPressure" Then
            Pressure_Validating_Routine(sender, e)
        End If

    End Sub
    ''' <summary>
    ''' The compound class must be a whole number from 1 to 8. Each failing branch shows the same
    ''' message, writes a corrected value and cancels, so the user stays in the box holding that
    ''' corrected value. Examples: "" or "abc" becomes "1"; "2.5" passes IsNumeric, but CInt gives
    ''' 2, which differs from 2.5, so the text becomes "2" (CInt rounds halves to even); "12"
    ''' becomes "8"; "-3" becomes "1".
    ''' </summary>
    Private Sub txtCompoundGroup_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) _
         Handles txtCompoundGroup.Validating
        Dim msg As String
        msg = "The commpound class has to be an integer between 1 and 8. Click the Compound Class button to select a Compound Class."
        With Me
            ' Val returns 0 for empty text and for text with no leading number, so those cases
            ' land here along with a literal 0.
            If Val(.txtCompoundGroup.Text) = 0 Then
                MessageBox.Show(msg, "BRAMEVAN Input Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                .txtCompoundGroup.Text = "1"
                e.Cancel = True
            ElseIf Not IsNumeric(.txtCompoundGroup.Text) OrElse CInt(.txtCompoundGroup.Text) <> Val(.txtCompoundGroup.Text) Then
                ' Text that Val reads only in part, such as "5x", is replaced by that number too.
                MessageBox.Show(msg, "BRAMEVAN Input Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                .txtCompoundGroup.Text = CInt(Val(.txtCompoundGroup.Text)).ToString
                e.Cancel = True
            ElseIf CInt(.txtCompoundGroup.Text) < 1 Or CInt(.txtCompoundGroup.Text) > 8 Then
                MessageBox.Show(msg, "BRAMEVAN Input Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                If CInt(.txtCompoundGroup.Text) < 1 Then
                    ' The Integer is converted implicitly to String when assigned to Text.
                    .txtCompoundGroup.Text = 1
                Else
                    .txtCompoundGroup.Text = 8
                End If
                e.Cancel = True
            End If
        End With

    End Sub

#End Region

#Region "Text_Changed_Subroutines"


    ''' <summary>
    ''' Every group's TextChanged handler only clears Bramevan.ErrorSetFlag. Any change to a box's
    ''' text, whether typed or set by code such as the copy menus, turns validation back on in
    ''' Gen_Validating_Routine.
    ''' </summary>
    Private Sub Gen_Angle_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtAngleDegrees.TextChanged, _
        txtAngleMinutes.TextChanged, _
        txtAngleSeconds.TextChanged, _
        txtAngleQuadrants.TextChanged, _
        txtAngleGrades.TextChanged, _
        txtAngleCircles.TextChanged, _
        txtAngleSigns.TextChanged, _
        txtAngleRadians.TextChanged

        Bramevan.ErrorSetFlag = False

    End Sub
    Private Sub Gen_Area_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtAreaAcres.TextChanged, _
        txtAreaAres.TextChanged, _
        txtAreaSqMeters.TextChanged, _
        txtAreaSqCM.TextChanged, _
        txtAreaSqMM.TextChanged, _
        txtAreaSqMiles.TextChanged, _
        txtAreaSqYds.TextChanged, _
        txtAreaSqFt.TextChanged, _
        txtAreaSqIn.TextChanged, _
        txtAreaSqKM.TextChanged, _
        txtAreaCirMils.TextChanged, _
        txtAreaCirMM.TextChanged

        Bramevan.ErrorSetFlag = False

    End Sub
    Private Sub Gen_Energy_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtEnergyKilogramMeters.TextChanged, _
        txtEnergyJoules.TextChanged, _
        txtEnergyKwHours.TextChanged, _
        txtEnergyMillijoules.TextChanged, _
        txtEnergyErges.TextChanged, _
        txtEnergyWattHours.TextChanged, _
        txtEnergyKilocalories.TextChanged, _
        txtEnergyCalories.TextChanged, _
        txtEnergyLiterAtmospheres.TextChanged, _
        txtEnergyHpHours.TextChanged, _
        txtEnergyFootPounds.TextChanged, _
        txtEnergyBTUs.TextChanged

        Bramevan.ErrorSetFlag = False

    End Sub
    Private Sub Gen_Length_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtLengthMillimeters.TextChanged, _
        txtLengthMicrons.TextChanged, _
        txtLengthMeter.TextChanged, _
        txtLengthNanometers.TextChanged, _
        txtLengthAngstroms.TextChanged, _
        txtLengthCentimeters.TextChanged, _
        txtLengthMiles.TextChanged, _
        txtLengthKilometers.TextChanged, _
        txtLengthYards.TextChanged, _
        txtLengthFeet.TextChanged, _
        txtLengthInches.TextChanged, _
        txtLengthMils.TextChanged

        Bramevan.ErrorSetFlag = False

    End Sub
    Private Sub Gen_Power_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtPowerKilowatts.TextChanged, _
        txtPowerWatts.TextChanged, _
        txtPowerKilocaloriesPerMinute.TextChanged, _
        txtPowerJoulesPerSecond.TextChanged, _
        txtPowerErgsPerSecond.TextChanged, _
        txtPowerKilocaloriesPerHour.TextChanged, _
        txtPowerCaloriesPerMinute.TextChanged, _
        txtPowerHorsepower.TextChanged, _
        txtPowerFootPoundsPerMinute.TextChanged, _
        txtPowerBTUsPerMinute.TextChanged, _
        txtPowerBTUsPerHour.TextChanged, _
        txtPowerCaloriesPerHour.TextChanged

        Bramevan.ErrorSetFlag = False

    End Sub
    Private Sub Gen_Speed_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtSpeedKnots.TextChanged, _
        txtSpeedMetersPerMinute.TextChanged, _
        txtSpeedCentimetersPerSecond.TextChanged, _
        txtSpeedMilesPerHour.TextChanged, _
        txtSpeedKilometersPerHour.TextChanged, _
        txtSpeedFeetPerHour.TextChanged, _
        txtSpeedFeetPerMinute.TextChanged, _
        txtSpeedFeetPerSecond.TextChanged

        Bramevan.ErrorSetFlag = False

    End Sub
    Private Sub Gen_Acceleration_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtAccelerationKilometersPerHourSec.TextChanged, _
        txtAccelerationCentimetersPerSecSec.TextChanged, _
        txtAccelerationMilesPerHourSec.TextChanged, _
        txtAccelerationFeetPerSecSec.TextChanged

        Bramevan.ErrorSetFlag = False

    End Sub
    Private Sub Gen_Time_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtTimeCenturies.TextChanged, _
        txtTimeDecades.TextChanged, _
        txtTimeWeeks.TextChanged, _
        txtTimeYears.TextChanged, _
        txtTimeMonths.TextChanged, _
        txtTimeDays.TextChanged, _
        txtTimeHours.TextChanged, _
        txtTimeMinutes.TextChanged, _
        txtTimeSeconds.TextChanged, _
        txtTimeMilliseconds.TextChanged, _
        txtTimeMicroseconds.TextChanged, _
        txtTimeNanoseconds.TextChanged

        Bramevan.ErrorSetFlag = False

    End Sub
    Private Sub Gen_Volume_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtVolumeCubicYards.TextChanged, _
        txtVolumeCubicFeet.TextChanged, _
        txtVolumeFluidOunces.TextChanged, _
        txtVolumeCubicInches.TextChanged, _
        txtVolumeFluidDrams.TextChanged, _
        txtVolumeGallons.TextChanged, _
        txtVolumeQuarts.TextChanged, _
        txtVolumePints.TextChanged, _
        txtVolumeCups.TextChanged, _
        txtVolumeTablespoons.TextChanged, _
        txtVolumeTeaspoons.TextChanged, _
        txtVolumeDrops.TextChanged, _
        txtVolumeCubicMeters.TextChanged, _
        txtVolumeLiters.TextChanged, _
        txtVolumeMilliliters.TextChanged, _
        txtVolumeMicroliters.TextChanged

        Bramevan.ErrorSetFlag = False

    End Sub
    Private Sub Gen_Weight_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtWeightMetricTons.TextChanged, _
        txtWeightKilograms.TextChanged, _
        txtWeightTons.TextChanged, _
        txtWeightGrams.TextChanged, _
        txtWeightMilligrams.TextChanged, _
        txtWeightPounds.TextChanged, _
        txtWeightOunces.TextChanged, _
        txtWeightMicrograms.TextChanged, _
        txtWeightStones.TextChanged, _
        txtWeightDrams.TextChanged, _
        txtWeightCarats.TextChanged, _
        txtWeightGrains.TextChanged

        Bramevan.ErrorSetFlag = False

    End Sub
    Private Sub Gen_Pressure_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtPressurePascals.TextChanged, _
        txtPressureBars.TextChanged, _
        txtPressurePSI.TextChanged, _
        txtPressureAtmospheres.TextChanged, _
        txtPressuremmHg.TextChanged

        Bramevan.ErrorSetFlag = False

    End Sub
    Private Sub Gen_Temp_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtTempDegK.TextChanged, _
        txtTempDegF.TextChanged, _
        txtTempDegC.TextChanged

        Bramevan.ErrorSetFlag = False

    End Sub
    Private Sub Gen_BP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles txtBPPressure.TextChanged, _
        txtBPatPressure.TextChanged, _
        txtBPat760.TextChanged

        Bramevan.ErrorSetFlag = False

    End Sub

#End Region


    ''' <summary>
    ''' Draws the angle into a fixed 90 by 90 area at the top-left of the picture box. When the
    ''' absolute value of Revolutions is 1 or more, a full disc in CircleColor is drawn first, so a
    ''' turn or more shows as a whole circle with the wedge on top. GDI+ reads startAngle and
    ''' sweepAngle as degrees measured clockwise from the positive x-axis, and a negative sweep runs
    ''' counter-clockwise. The pen and brushes are disposed at the end because each holds a GDI
    ''' handle.
    ''' </summary>
    Private Sub picAngleDisplay_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles picAngleDisplay.Paint

        Dim MyPen As System.Drawing.Pen
        Dim WedgeBrush As System.Drawing.SolidBrush
        Dim CircleBrush As System.Drawing.SolidBrush
        Dim MyRectangleF As System.Drawing.RectangleF
        Dim MyRectangle As System.Drawing.Rectangle


        MyPen = New System.Drawing.Pen(System.Drawing.Color.Black, 1)
        WedgeBrush = New System.Drawing.SolidBrush(WedgeColor)
        CircleBrush = New System.Drawing.SolidBrush(CircleColor)
        MyRectangleF = New System.Drawing.RectangleF(0, 0, 90, 90)
        MyRectangle = New System.Drawing.Rectangle(0, 0, 90, 90)

        If (System.Math.Abs(Revolutions) >= 1) Then
            e.Graphics.DrawEllipse(MyPen, MyRectangleF)
            e.Graphics.FillEllipse(CircleBrush, MyRectangleF)
        End If
        ' FillPie comes before DrawPie so the black outline is painted over the wedge fill.
        e.Graphics.FillPie(WedgeBrush, MyRectangle, CSng(startAngle), CSng(sweepAngle))
        e.Graphics.DrawPie(MyPen, MyRectangleF, CSng(startAngle), CSng(sweepAngle))
        MyPen.Dispose()
        WedgeBrush.Dispose()
        CircleBrush.Dispose()


    End Sub
    ''' <summary>
    ''' Entering the volume tab points UnitValueFocusTag at the milliliters box. It does not change
    ''' any UnitValue CurrentFocus flags; those change only when a volume box itself is entered.
    ''' </summary>
    Private Sub tbVolume_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbVolume.Enter

        UnitValueFocusTag = txtVolumeMilliliters.Tag

    End Sub
    ''' <summary>
    ''' Entering the weight tab likewise points UnitValueFocusTag at the grams box.
    ''' </summary>
    Private Sub tbWeight_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbWeight.Enter

        UnitValueFocusTag = txtWeightGrams.Tag

    End Sub

#Region "Menu Subroutines"


#Region "File Menu"

    Private Sub mnsFileExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnsFileExit.Click

        CloseApplication()

    End Sub
    Private Sub mnsFileSaveConfig_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnsFileSaveConfig.Click

        SaveConfiguration()

    End Sub

#End Region

#Region "List Menu"

    ''' <summary>
    ''' The prefixes form is shown modally and blocks the main form until it closes.
    ''' </summary>
    Private Sub mnsListsSIPrefixes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnsListsSIPrefixes.Click
        Dim mForm As New SIPrefixes
        mForm.ShowDialog()
    End Sub

#End Region

#Region "Edit Menu"


#Region "Standard Text Functions"
    ''' <summary>
    ''' The local CurrTextBox hides the form-level field, so copy, cut and paste never change the
    ''' box recorded by the Enter handlers. They act only when the active control is itself a
    ''' TextBox.
    ''' </summary>
    Private Sub mnsEditCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnsEditCopy.Click

        Dim CurrTextBox As TextBox = Nothing

        If TypeOf ActiveControl Is TextBox Then
            CurrTextBox = CType(ActiveControl, TextBox)
        End If
        ' An empty selection exits early because Clipboard.SetText throws on an empty string.
        If CurrTextBox Is Nothing OrElse CurrTextBox.SelectedText = "" Then Exit Sub
        Clipboard.SetText(CurrTextBox.SelectedText)

    End Sub

    Private Sub mnsEditPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnsEditPaste.Click
        Dim CurrTextBox As TextBox = Nothing

        If TypeOf ActiveControl Is TextBox Then
            CurrTextBox = CType(ActiveControl, TextBox)
        End If
        If CurrTextBox Is Nothing Then Exit Sub
        ' Clipboard.GetText returns an empty string when the clipboard holds no text, so pasting
        ' then only deletes the selection.
        CurrTextBox.SelectedText = Clipboard.GetText

    End Sub

    Private Sub mnsEditCut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnsEditCut.Click


        Dim CurrTextBox As TextBox = Nothing


        If TypeOf ActiveControl Is TextBox Then
            CurrTextBox = CType(ActiveControl, TextBox)
        End If
        If CurrTextBox Is Nothing OrElse CurrTextBox.SelectedText = "" Then Exit Sub
        Clipboard.SetText(CurrTextBox.SelectedText)
        ' Clearing the selection after copying completes the cut. The text change fires
        ' TextChanged, which clears ErrorSetFlag.
        CurrTextBox.SelectedText = ""

    End Sub
    Private Sub mnsEditClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnsEditClear.Click

        ClearValues()

    End Sub


#End Region

#Region " Convert to Compound Floating Point"

    ''' <summary>
    ''' Rewrites a box's number in exponent form. When a text box is active it becomes the
    ''' form-level CurrTextBox, and a box tagged 4 is left unchanged. Otherwise the handler works on
    ''' whichever box CurrTextBox last held.
    ''' </summary>
    Private Sub mnsEditExpFloatingPt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnsEditExpFloatingPt.Click

        If TypeOf ActiveControl Is TextBox Then
            CurrTextBox = CType(ActiveControl, TextBox)
            If CurrTextBox.Tag = 4 Then
                Exit Sub
            End If
        End If
        ' Text that already contains an exponent goes through ConvertLargeValues instead. A result
        ' of "Error" leaves the text as it was.
        If CurrTextBox.Text.IndexOf("e") >= 0 Or CurrTextBox.Text.IndexOf("E") >= 0 Then
            If ConvertLargeValues(CurrTextBox.Text) = "Error" Then Exit Sub
            CurrTextBox.Text = ConvertLargeValues(CurrTextBox.Text)
        Else
            ' Val reads the leading number, and the format keeps one integer digit, up to five
            ' decimals and a two-digit exponent. For example, 12345 gives "1.2345e04" and -0.00123
            ' gives "-1.23e-03". Zero uses the third section and gives "0", and "12abc" reads as
            ' 12 and gives "1.2e01".
            CurrTextBox.Text = Val(CurrTextBox.Text).ToString("0.0####e00;-0.0####e00;0")
        End If

    End Sub

#End Region

#Region "Temperature & Pressure"

    ''' <summary>
    ''' Each copy item copies one box's text into its counterpart and then focuses the target.
    ''' Focusing runs the target's Enter handler, which updates focus tracking and the visible copy
    ''' items. Here the mmHg value goes into the boiling-point pressure box.
    ''' </summary>
    Private Sub mnsEditCopyPresToBP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnsEditCopyPresToBP.Click

        txtBPPressure.Text = txtPressuremmHg.Text
        txtBPPressure.Focus()

    End Sub
    Private Sub mnsEditCopyTempToBP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnsEditCopyTempToBP.Click

        ' The Celsius value is copied into the boiling point at pressure box.
        txtBPatPressure.Text = txtTempDegC.Text
        txtBPatPressure.Focus()

    End Sub
    Private Sub mnsEditCopyBPat760toTemp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnsEditCopyBPat760toTemp.Click

        ' The boiling point at 760 goes into the Celsius box, and focus then moves there so the
        ' temperature Enter handler runs.
        txtTempDegC.Text = txtBPat760.Text
        txtTempDegC.Focus()

    End Sub
    Private Sub mnsEditCopyBPatPresstoTemp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnsEditCopyBPatPresstoTemp.Click

        txtTempDegC.Text = txtBPatPressure.Text
        txtTempDegC.Focus()

    End Sub
    Private Sub mnsEditCopyBPPressToPress_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnsEditCopyBPPressToPress.Click

        ' The boiling-point pressure is copied back into the mmHg box.
        txtPressuremmHg.Text = txtBPPressure.Text
        txtPressuremmHg.Focus()

    End Sub
    Private Sub mnsEditCopyTempToBPat760_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnsEditCopyTempToBPat760.Click

        txtBPat760.Text = txtTempDegC.Text
        txtBPat760.Focus()

    End Sub
    ''' <summary>
    ''' Shows only the copy items that fit the focused box. While pnlCalcThis is visible it returns
    ''' before hiding anything, so the items keep whatever visibility they had. Otherwise all six
    ''' items are hidden first, so items that belonged to the previously focused box do not linger.
    ''' </summary>
    Private Sub Gen_EditCopyToTempPressBP()

        With Me
            If .pnlCalcThis.Visible Then
                Exit Sub
            End If
            SetBP_CopyMenusVisibilityToFalse()

            'Creating copy menu visibility for appropriate textbox selected
            'if press in focus
            If UnitValueFocusTag >= PressureMinTag And UnitValueFocusTag <= PressureMaxTag Then
                .mnsEditCopyPresToBP.Visible = True
            End If
            If UnitValueFocusTag >= TempMinTag And UnitValueFocusTag <= TempMaxTag Then
                .mnsEditCopyTempToBP.Visible = True
                .mnsEditCopyTempToBPat760.Visible = True
            End If
            If UnitValueFocusTag = 66 Then
                .mnsEditCopyBPat760toTemp.Visible = True
            End If
            If UnitValueFocusTag = 67 Then
                .mnsEditCopyBPatPresstoTemp.Visible = True
            End If
            If UnitValueFocusTag = 68 Then
                .mnsEditCopyBPPressToPress.Visible = True
            End If
        End With

    End Sub
    Private Sub SetBP_CopyMenusVisibilityToFalse()

        With Me
            .mnsEditCopyPresToBP.Visible = False
            .mnsEditCopyTempToBP.Visible = False
            .mnsEditCopyBPPressToPress.Visible = False
            .mnsEditCopyBPatPresstoTemp.Visible = False
            .mnsEditCopyBPat760toTemp.Visible = False
            .mnsEditCopyTempToBPat760.Visible = False
        End With

    End Sub

#End Region

#End Region 'Edit Menu

#Region "Compound Menu"

    ''' <summary>
    ''' The dialog is set up by CommonFileDialogSettings before it is shown, and Cancel leaves
    ''' everything unchanged. On OK the current database is closed before CurrentDatabaseName takes
    ''' the new path. The path is also stored as the default that the list menus read.
    ''' </summary>
    Private Sub mnsFileOpenMatList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnsFileOpenMatList.Click
        Dim dlgResult As System.Windows.Forms.DialogResult

        CommonFileDialogSettings(dlgOpenFileMatList)

        dlgResult = dlgOpenFileMatList.ShowDialog

        If dlgResult = Windows.Forms.DialogResult.OK Then
            CloseDatabaseFile()
            CurrentDatabaseName = dlgOpenFileMatList.FileName
            'Saving default database name
            ConfigurationValuesToSave.DefaultDatabaseName = CurrentDatabaseName
            OpenDatabaseFile(OpenDBPurposeTypes.MainDatabase)
        End If

    End Sub

    ''' <summary>
    ''' Loads the materials list from the default database. The string "No Database Selected" marks
    ''' that none has been chosen. MatListDBOpen is set before the first open, so later calls reuse
    ''' the open database.
    ''' </summary>
    Private Sub mnsListsMaterialsList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnsListsMaterialsList.Click

        CurrentDatabaseName = ConfigurationValuesToSave.DefaultDatabaseName

        If CurrentDatabaseName = "No Database Selected" Then
            MessageBox.Show("No Database Selected. Use ""Open Materials List"" on the File Menu.", _
            "BRAMEVAN Materials List", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If MatListDBOpen = False Then
            MatListDBOpen = True
            OpenDatabaseFile(OpenDBPurposeTypes.MainDatabase)

        End If

        With Me

            ' Reset discards the dataset's tables so Fill rebuilds "Materials List" from scratch;
            ' without it, rows could pile up across repeated calls.
            .DsMatList1.Reset()

            .daOleDbMatList.Fill(.DsMatList1, "Materials List")

            ' The freshly filled dataset is passed to MainFormUseListClick with False.
            MainFormUseListClick(.DsMatList1, False)
        End With

    End Sub

    ''' <summary>
    ''' Shows densities from the default database in a dialog and, on OK, copies the computed weight
    ''' or volume into the main form. It uses the same sentinel check and the same first-open rule
    ''' as the materials list.
    ''' </summary>
    Private Sub mnsListsDensityList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnsListsDensityList.Click
        CurrentDatabaseName = ConfigurationValuesToSave.DefaultDatabaseName

        If CurrentDatabaseName = "No Database Selected" Then
            MessageBox.Show("No Database Selected. Use ""Open Materials List"" on the File Menu.", _
            "BRAMEVAN Materials List", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim dlgDensity As New DensityList
        Dim dlgResult As System.Windows.Forms.DialogResult


        If MatListDBOpen = False Then  'Creating system array and collections for first call after the app is opened
            MatListDBOpen = True 'MatListDBOpen prevents the re-opening of the database if it is already open when the routine is called.
            CurrentDatabaseName = ConfigurationValuesToSave.DefaultDatabaseName
            OpenDatabaseFile(OpenDBPurposeTypes.MainDatabase)

        End If

        With Me

            .DsMatList1.Reset()

            .daOleDbMatList.Fill(.DsMatList1, "Materials List")

            'Developing DataView to colect and sort compound records
            Dim dv As New DataView(.DsMatList1.Tables(0))

            ' Keeps only records whose Dens Conc Wt is zero and whose Density field is not empty.
            ' Column names containing spaces must be bracketed in a RowFilter.
            'Sorting previse against values in table
            dv.RowFilter = "[Dens Conc Wt] = 0 AND NOT [Density] like ''"
            ' Records are listed alphabetically by the Alpha Reactant Name column.
            dv.Sort = "Alpha Reactant Name"

            ' The list, the density text box and the name label all bind to one DataView, so they
            ' share one current position. Picking a list item moves the density and name to that
            ' record.
            dlgDensity.lstCompoundDensityList.DataSource = dv
            dlgDensity.lstCompoundDensityList.DisplayMember = "Alpha Reactant Name"  'This has to follow the DataSource property
            dlgDensity.txtDensity.DataBindings.Add("Text", dv, "Density") 'Has to follow DataSource property
            dlgDensity.lblCompoundName.DataBindings.Add("Text", dv, "Reactant Name") 'Has to follow DataSource property
            dlgDensity.Refresh()
            ' The item count is read after Refresh so it reflects the bound view.
            dlgDensity.lblzCompound_Dens.Text = "Number of Items: " & dlgDensity.lstCompoundDensityList.Items.Count.ToString

            ' The checkbox states are restored from the saved configuration and written back only
            ' when the dialog returns OK.
            dlgDensity.chkCopyToWeight.Checked = ConfigurationValuesToSave.IsCopyValueToWeight
            dlgDensity.chkCopyToVolume.Checked = ConfigurationValuesToSave.IsCopyValueToVolume

            dlgDensity.ShowDialog()
            dlgResult = dlgDensity.DialogResult
            If dlgResult = Windows.Forms.DialogResult.OK Then
                If dlgDensity.chkCopyToWeight.Checked Then
                    ' Focusing the grams box before setting its text runs the weight Enter handler
                    ' first. The volume box below gets its text first and focus second.
                    .txtWeightGrams.Focus()
                    .txtWeightGrams.Text = dlgDensity.txtWeight.Text
                End If
                If dlgDensity.chkCopyToVolume.Checked Then
                    .txtVolumeMilliliters.Text = dlgDensity.txtVolume.Text
                    .txtVolumeMilliliters.Focus()
                End If
                'Saving Copy to and from values.
                ConfigurationValuesToSave.IsCopyValueToWeight = dlgDensity.chkCopyToWeight.Checked
                ConfigurationValuesToSave.IsCopyValueToVolume = dlgDensity.chkCopyToVolume.Checked
            End If
        End With
        ' A form shown with ShowDialog is hidden, not disposed, when it closes, so it is disposed
        ' here.
        dlgDensity.Dispose()

    End Sub

#End Region 'Compound Menu

#Region " Help & About Menu Subs"

    Private Sub mnsHelpBRAMEVANHelpIndex_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnsHelpBRAMEVANHelpIndex.Click

        ' Opens the index of the help file named by BramevanHelpfile, with this form as parent.
        Help.ShowHelpIndex(Me, BramevanHelpfile)

    End Sub
    Private Sub mnsAboutBRAMEVAN_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnsAboutBRAMEVAN.Click

        'SplashScreen displayed
        SplashScreenControl(False) 'toggles method to show the splashscreen

    End Sub

#End Region

#End Region

End Class
