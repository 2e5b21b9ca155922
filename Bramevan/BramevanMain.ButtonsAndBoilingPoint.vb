Option Strict Off
Option Explicit On 
Imports VB = Microsoft.VisualBasic
Partial Public Class BramevanMain
	Inherits System.Windows.Forms.Form


    Private Sub cmdCalcThisYes_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcThisYes.Click
        Dim CalcTag As Integer

        'Check to see if there is more than one zero value in the Boiling point Values
        'if there are more than one zero the value will automatically be calculated even-though it may be 
        'incorrect. Therefore the only choice is to evaluate just the first value entered. If this value is 
        'a zero, then this one value is calculated.  If his value is not a zero, then a warning screen will
        'be displayed to warn the user to set the desired zero value to zero.  This warning screen will only
        'be displayed with there are more than one zero value. 
        'When there is one or less set zero values in the boiling point values, this user manual calc choice is 
        'disregarded.

        With Me
            'Do a normal Boiling point calculation

            CalcPhi(T760, TP, PhiTP, PhiT760)

            ' With exactly one zero entry, ZeroTag names the value to solve for. Otherwise the
            ' user's current alternate choice decides.
            If NoOfZeros = 1 Then
                CalcTag = ZeroTag
            Else
                '  2 + Zeros are  there 
                BoilingPointEnableControls(True)
                CalcTag = BPFocusOrderTag(AlternateCalcValues)
            End If

            'Put the calculated Boiling point value into its textbox
            Select Case CalcTag
                ' Tag 66 fills the 760 mmHg boiling point, 67 the boiling point at pressure and 68
                ' the pressure. Any other tag fills nothing.
                Case 66
                    .txtBPat760.Text = CalcBP_at760()
                Case 67
                    .txtBPatPressure.Text = CalcBP_atPress()
                Case 68
                    .txtBPPressure.Text = CalcBP_Pressure()
            End Select
        End With

    End Sub
    Private Sub cmdCalcThisNo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCalcThisNo.Click

        'Refocus the next zero value for the Calculate or not dialog
        With Me
            ' Hide all three arrows first so that only the one selected below stays visible.
            .picArrowBP.Visible = False
            .picArrowPress.Visible = False
            .picBP_at_Press.Visible = False

            'Change index for BPFocusOrderTag 
            '2 is BPat760Tag - FocusOrderTag(2) is Calculated zero value
            '3 is BPatPressureTag - FocusOrderTag(3) is Calculated zero value
            If AlternateCalcValues = 3 Then
                AlternateCalcValues = 2
            Else
                AlternateCalcValues = 3
            End If

            'AlternateCalcValues always focuses on the next value to be calculated
            Select Case BPFocusOrderTag(AlternateCalcValues)
                Case 66
                    .picArrowBP.Visible = True
                Case 67
                    .picBP_at_Press.Visible = True
                Case 68
                    .picArrowPress.Visible = True

            End Select
        End With

    End Sub

    Public Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOK.Click
        'Use cmdOK to Calculate all the unit values when one or more unit values are entered.

        If (UnitValueFocusTag >= AngleMinTag) And (UnitValueFocusTag <= AngleMaxTag) Then
            'Calculate all the angles
            cmdCalcAngles_Click(eventSender, eventArgs)
        End If


        If (UnitValueFocusTag >= AreaMinTag) And (UnitValueFocusTag <= AreaMaxTag) Then
            'Calculate all the areas
            cmdCalcArea_Click(eventSender, eventArgs)
        End If


        If (UnitValueFocusTag >= EnergyMinTag) And (UnitValueFocusTag <= EnergyMaxTag) Then
            'Calculate all the energies
            cmdCalcEnergy_Click(eventSender, eventArgs)
        End If


        If (UnitValueFocusTag >= LengthMinTag) And (UnitValueFocusTag <= LengthMaxTag) Then
            'Calculate all the lengths
            cmdCalcLength_Click(eventSender, eventArgs)
        End If


        If (UnitValueFocusTag >= PowerMinTag) And (UnitValueFocusTag <= PowerMaxTag) Then
            'Calculate all the Powers
            cmdCalcPower_Click(eventSender, eventArgs)
        End If


        ' One range spans the speed and acceleration tags, so a focus on either recalculates both.
        If (UnitValueFocusTag >= SpeedMinTag) And (UnitValueFocusTag <= AccelerationMaxTag) Then
            'Calculate all the speeds
            cmdSpeed_Click(eventSender, eventArgs)

            'Calculate all the accelerations     The two routines are very similar
            'The diagram page was too small to fit all the equations for both so they were
            'split up
            cmdCalcAcceleration_Click(eventSender, eventArgs)
        End If


        If (UnitValueFocusTag >= TimeMinTag) And (UnitValueFocusTag <= TimeMaxTag) Then
            'Calculate all the times
            cmdCalcTime_Click(eventSender, eventArgs)
        End If


        If (UnitValueFocusTag >= VolumeMinTag) And (UnitValueFocusTag <= VolumeMaxTag) Then
            'Calculate all the volumes
            cmdCalcVolume_Click(eventSender, eventArgs)
        End If


        If (UnitValueFocusTag >= WeightMinTag) And (UnitValueFocusTag <= WeightMaxTag) Then
            'Calculate all the weights
            cmdCalcWeight_Click(eventSender, eventArgs)
        End If


        ' One range spans pressure and temperature, and one routine handles both.
        If (UnitValueFocusTag >= PressureMinTag) And (UnitValueFocusTag <= TempMaxTag) Then
            'Calculate all the pressures temperatures
            cmdCalcPressTemp_Click(eventSender, eventArgs)
        End If


        If (UnitValueFocusTag >= BPMinTag) And (UnitValueFocusTag <= BPMaxTag) Then
            'Calculate the unknown boiling point value
            cmdCalcBP_Click(eventSender, eventArgs)
        End If


    End Sub


    Private Sub cmdUnitDef_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdUnitDef.Click

        Dim MessValue As String = ""

        ' A focus tag of zero means no unit value has focus, so no definition is shown.
        If UnitValueFocusTag Then
            MessValue = UnitValue(UnitValueFocusTag).Definition
            MessageBox.Show(MessValue, "BRAMEVAN Unit Definition", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub


    Private Sub cmdClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdClear.Click
        ClearValues()
    End Sub

    Private Sub cmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdExit.Click
        ' Exit goes through the menu handler so both paths close the same way.
        mnsFileExit_Click(eventSender, eventArgs)
    End Sub


    Private Sub Gen_op_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles op365PlusLeapYear.Click, op365_25.Click, op365Plus1LeapYear.Click
        ' Changing the year-length option recalculates every time value with the new year length.
        cmdCalcTime_Click(eventSender, eventArgs)
    End Sub

    Private Sub cmdDisplayCompoundGroups_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDisplayCompoundGroups.Click
        Dim CompoundClass As CompoundClass = New CompoundClass

        'Present the Compound Class Form to allow the user to click on 
        'a compound class to use in the Calculations

        'Put the current Compoung Class into the public variable for the form to see.
        CompoundClassSelected = txtCompoundGroup.Text
        ' ShowDialog blocks until the form closes. The choice comes back only through
        ' CompoundClassSelected.
        CompoundClass.ShowDialog()
        CompoundClass.Dispose()

        'Put the selected compound Class back  into the Boiling Point window
        txtCompoundGroup.Text = CompoundClassSelected
        ' Recalculate at once so the boiling point values match the newly chosen class.
        cmdCalcBP_Click(eventSender, eventArgs)

    End Sub


    Private Function CalcBP_at760() As String
        Dim Phi As Single
        Dim Temp1 As Single
        Dim Temp2 As Single
        Dim TrialValue As Single

        'Equation:  T760=TP+((X+TP)(Y-Log(P)/Log(10)))/(PhiT760+.15(Y-Log(P)/Log(10)))

        T760 = Val(txtBPat760.Text)
        TP = Val(txtBPatPressure.Text)
        P = Val(txtBPPressure.Text)

        'Get the trial value from the equation.

        'Get the PhiT760 value, the temperature value at 760 mmHg 

        Phi = PhiT760

        ' Log(P)/Log(10) is log10(P). P must be above zero: Math.Log gives -Infinity for 0 and NaN
        ' for a negative value, and either one flows into T760.
        Temp1 = (X + TP) * (Y - System.Math.Log(P) / System.Math.Log(10))

        Temp2 = Phi + 0.15 * (Y - System.Math.Log(P) / System.Math.Log(10))

        ' The first estimate uses PhiT760 as left by the last CalcPhi call, before the loop
        ' refines it.
        TrialValue = TP + Temp1 / Temp2

        Do

            ' The trial value goes in as the TP argument, so PhiT760 is recomputed from the
            ' current estimate of T760 on each pass, while PhiTP follows the T760 field.
            CalcPhi(T760, TrialValue, PhiTP, PhiT760)

            Phi = PhiT760

            Temp1 = (X + TP) * (Y - System.Math.Log(P) / System.Math.Log(10))

            Temp2 = Phi + 0.15 * (Y - System.Math.Log(P) / System.Math.Log(10))

            T760 = TP + Temp1 / Temp2

            ' Exit once two successive estimates differ by 0.0001 or less. The loop ends only when
            ' this test passes.
            If Not (System.Math.Abs((T760 - TrialValue)) > 0.0001) Then Exit Do

            TrialValue = T760

        Loop

        CalcBP_at760 = RoundToSigFig(T760, 5)
        
    End Function

    Private Function CalcBP_atPress() As String
        Dim Temp1 As Single
        Dim Temp2 As Single
        Dim Phi As Single

        'Equation:  TP=(T760(PhiTP+.15Y-.15Log(P)/Log(10))-XY+XLog(P)/(Log(10)))/(1.15Y+PhiTP-1.15Log(P)/Log(10))
        'Equation:  TP=(A/B), A contains the Log(), B does not contain the log()

        'First calculate the Phi values for the T760 values
        Phi = PhiTP
        ' Unlike CalcBP_at760, this does not reread the textboxes. It uses the T760, P and PhiTP
        ' fields as they stand.
        Temp1 = T760 * (Phi + 0.15 * Y - 0.15 * System.Math.Log(P) / System.Math.Log(10)) - X * Y + X * System.Math.Log(P) / System.Math.Log(10)
        Temp2 = 1.15 * Y + Phi - 1.15 * System.Math.Log(P) / System.Math.Log(10)

        'Next, put the Temp1 and Tem2 values in the above equations and solve for Pressure at TP
        TP = Temp1 / Temp2
        CalcBP_atPress = RoundToSigFig(TP, 5)

    End Function

    Private Function CalcBP_Pressure() As String
        Dim Temp1 As Single
        Dim Temp2 As Single
        Dim Temp3 As Single
        Dim Phi As Single

        'Equation:  LogP=Y-PhiTP(T760-TP)/(X+TP-.15*(T760-TP))
        'Therefore: P=10^LogP

        'First calculate the Phi values for the T760 values
        Phi = PhiTP

        ' With Single arithmetic, a zero in Temp1 gives an infinite or NaN Temp3 rather than an
        ' exception.
        Temp2 = Phi * (T760 - TP)
        Temp1 = X + TP - 0.15 * (T760 - TP)
        Temp3 = Y - Temp2 / Temp1

        ' Temp3 is log10 of the pressure, so a Temp3 of 2 gives P = 100.
        P = 10 ^ Temp3
        CalcBP_Pressure = RoundToSigFig(P, 5)
    End Function

    Private Sub CalcPhi(ByRef T760 As Single, ByRef TP As Single, ByRef PhiTP As Single, ByRef PhiT760 As Single)

        Dim DeltaCntK20 As Single = 0.002058823
        Dim DeltaCntK22 As Single = 0.00216216
        Dim DeltaCntK25 As Single = 0.00225
        Dim DeltaCntK30 As Single = 0.00230769

        ' With Option Strict Off, non-numeric or empty text throws on this conversion. A class
        ' outside 1 to 8 leaves PhiTP and PhiT760 at their previous values.
        CompClass = txtCompoundGroup.Text
        'Calculate the value of PhiTP and PhiT760 (Phi at pressure and at 760 mmhg)
        'using the equations in the literature. 

        Select Case CompClass
            Case 1
                'Get the proper Compund class values
                PhiTP = T760 * DeltaCntK20 + 4.3
                PhiT760 = TP * DeltaCntK20 + 4.3

            Case 2
                PhiTP = T760 * DeltaCntK20 + 4.533
                PhiT760 = TP * DeltaCntK20 + 4.533

            Case 3
                PhiTP = T760 * DeltaCntK22 + 4.766
                PhiT760 = TP * DeltaCntK22 + 4.766

            Case 4
                PhiTP = T760 * DeltaCntK25 + 5

                PhiT760 = TP * DeltaCntK25 + 5
            Case 5
                PhiTP = T760 * DeltaCntK30 + 5.21

                PhiT760 = TP * DeltaCntK30 + 5.21
            Case 6
                PhiTP = T760 * DeltaCntK30 + 5.438

                PhiT760 = TP * DeltaCntK30 + 5.438
            Case 7
                PhiTP = T760 * DeltaCntK30 + 5.669

                PhiT760 = TP * DeltaCntK30 + 5.669
            Case 8
                PhiTP = T760 * DeltaCntK30 + 5.9

                PhiT760 = TP * DeltaCntK30 + 5.9

        End Select

    End Sub
    Private Sub CalcBP_SetZerosTag(ByRef NoOfZeros As Integer, ByRef ZeroTag As Integer, ByVal TagVal As Integer)

        ' NoOfZeros is only ever incremented here, so the caller must reset it before counting.
        ' ZeroTag ends as the last zero-valued tag checked.
        If UnitValue(TagVal).Value = 0 Then
            NoOfZeros += 1
            ZeroTag = TagVal
        End If

        ' The zero tag is used to set the value in the boiling point dialog based on which reguirer value 
        'is set to zero.

    End Sub
End Class
