Imports System.Globalization

''' <summary>
''' The unit values of the converter and the routines that convert, round and check them. Each unit
''' box carries its tag (the designer's Tag), which is its index into UnitValue; within a group every
''' unit converts through one base unit, and Factor is the size of one unit in that base.
''' </summary>
Module ConversionModule

#Region "Group bounds"
    Public Const AngleMinTag As Integer = 1, AngleMaxTag As Integer = 9
    Public Const AreaMinTag As Integer = 10, AreaMaxTag As Integer = 21
    Public Const EnergyMinTag As Integer = 22, EnergyMaxTag As Integer = 33
    Public Const LengthMinTag As Integer = 34, LengthMaxTag As Integer = 45
    Public Const PowerMinTag As Integer = 46, PowerMaxTag As Integer = 57
    Public Const PressureMinTag As Integer = 58, PressureMaxTag As Integer = 62
    Public Const TempMinTag As Integer = 63, TempMaxTag As Integer = 65
    Public Const BPMinTag As Integer = 66, BPMaxTag As Integer = 68
    Public Const SpeedMinTag As Integer = 69, SpeedMaxTag As Integer = 76
    Public Const AccelerationMinTag As Integer = 77, AccelerationMaxTag As Integer = 80
    Public Const TimeMinTag As Integer = 81, TimeMaxTag As Integer = 92
    Public Const VolumeMinTag As Integer = 93, VolumeMaxTag As Integer = 108
    Public Const WeightMinTag As Integer = 109, WeightMaxTag As Integer = 120
#End Region

#Region "Unit values and focus state"
    Public Structure UnitValueType
        Dim Value As Double
        Dim CurrentFocus As Boolean
        ''' <summary>
        ''' The index, inside its tab page's Controls, of the TextBox that carries the tag.
        ''' </summary>
        Dim ControlIndex As Integer
        Dim Definition As String
        ''' <summary>
        ''' The size of one unit in its group's base unit.
        ''' </summary>
        Dim Factor As Double
    End Structure

    Public UnitValue(WeightMaxTag) As UnitValueType

    Public UnitValueFocusTag As Integer
    Public SpeedUnitValueFocusTag As Integer = SpeedMinTag
    Public AccelUnitValueFocusTag As Integer = AccelerationMinTag
    Public PressureUnitValueFocusTag As Integer = PressureMinTag
    Public TempUnitValueFocusTag As Integer = TempMinTag
    ''' <summary>
    ''' The boiling-point boxes' tags, the one entered last first.
    ''' </summary>
    Public BPFocusOrderTag(3) As Integer
    ''' <summary>
    ''' Which entry of BPFocusOrderTag the "calculate this value?" panel offers to calculate.
    ''' </summary>
    Public AlternateCalcValues As Integer
    Public CompoundClassSelected As Integer
#End Region

#Region "Time options"
    Public LeapYears As Single
    Public YearLen As Single = 365.25
    Public LeapYear1 As Single
    Public LeapYear2 As Single
    ''' <summary>
    ''' The second leap-year option was chosen at the last calculation.
    ''' </summary>
    Public SkipOption1 As Boolean
#End Region

#Region "Errors"
    Public OverflowError As Boolean
    ''' <summary>
    ''' Set when an input error has been reported, so it is not asked again until the text changes.
    ''' </summary>
    Public ErrorSetFlag As Boolean
    Public Const GenErrorInputMsg As String = "The entry is not a number. Enter a number, or for degrees-minutes-seconds an entry such as 12° 30' 15""."
    Public Const OverflowErrorMsg As String = "The value is too large to be calculated."

    Public Sub TestForOverflow(ByVal Value As Double)
        If Double.IsInfinity(Value) OrElse Double.IsNaN(Value) Then OverflowError = True
    End Sub

    Public Sub DisplayOverflowErrorMsg()
        MessageBox.Show(OverflowErrorMsg, "BRAMEVAN Overflow Error", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub
#End Region

#Region "Conversion"
    ''' <summary>
    ''' Sets the Value of every tag from MinTag to MaxTag from the focused tag's Value through the
    ''' factors. A result too large to hold stops the conversion with the overflow message and
    ''' leaves OverflowError set.
    ''' </summary>
    Public Sub GeneralConversionRoutine(ByVal FocusTag As Integer, ByVal MinTag As Integer, ByVal MaxTag As Integer)
        Dim BaseValue As Double = UnitValue(FocusTag).Value * UnitValue(FocusTag).Factor
        Dim Result As Double
        For Tag As Integer = MinTag To MaxTag
            If Tag <> FocusTag Then
                Result = BaseValue / UnitValue(Tag).Factor
                TestForOverflow(Result)
                If OverflowError Then
                    DisplayOverflowErrorMsg()
                    Exit Sub
                End If
                UnitValue(Tag).Value = Result
            End If
        Next
    End Sub

    ''' <summary>
    ''' Gives the units of one group their factors and definitions, from FirstTag on: Units holds a
    ''' name and a factor for each unit in tag order.
    ''' </summary>
    Public Sub DefineUnits(ByVal FirstTag As Integer, ByVal BaseName As String, ByVal ParamArray Units() As Object)
        For Index As Integer = 0 To Units.Length - 1 Step 2
            With UnitValue(FirstTag + Index \ 2)
                .Factor = CDbl(Units(Index + 1))
                If BaseName Is Nothing Then
                    .Definition = CStr(Units(Index))
                Else
                    .Definition = "1 " & CStr(Units(Index)) & " = " & RoundToSigFig(.Factor, 12) & " " & BaseName
                End If
            End With
        Next
    End Sub
#End Region

#Region "Number text"
    ''' <summary>
    ''' The value rounded to Digits significant figures, without trailing zeros; in plain notation
    ''' where ConvertLargeValues can give it, otherwise in exponent form.
    ''' </summary>
    Public Function RoundToSigFig(ByVal Value As Double, ByVal Digits As Integer) As String
        Dim Text As String = Value.ToString("G" & Digits, CultureInfo.InvariantCulture)
        If Text.IndexOf("E") < 0 Then Return Text
        Dim Plain As String = ConvertLargeValues(Text)
        If Plain <> "Error" Then Return Plain
        Dim Pattern As String = "0.0" & New String("#"c, Math.Max(Digits - 2, 0)) & "e00"
        Return Double.Parse(Text, CultureInfo.InvariantCulture).ToString(Pattern & ";-" & Pattern & ";0", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' The number in plain notation ("1.5e03" gives "1500"), or "Error" when the text is no number
    ''' or its plain form holds more than seven digits (12345678 gives "Error").
    ''' </summary>
    Public Function ConvertLargeValues(ByVal Text As String) As String
        Dim Value As Double
        If Not Double.TryParse(Text, NumberStyles.Float, CultureInfo.InvariantCulture, Value) Then Return "Error"
        If Double.IsInfinity(Value) Then Return "Error"
        Dim Plain As String = Value.ToString("0.###############", CultureInfo.InvariantCulture)
        If Plain.Count(Function(Character) Char.IsDigit(Character)) > 7 Then Return "Error"
        Return Plain
    End Function
#End Region

#Region "Degrees, minutes and seconds"
    ''' <summary>
    ''' Reads a deg-min-sec entry such as 12° 30' 15" (any marks or spaces between the numbers, and
    ''' minutes and seconds may be left out) as degrees. DegZero is set for a blank or zero entry.
    ''' </summary>
    Public Function DegMinSecToDeg(ByVal Text As String, ByRef DegZero As Boolean) As Double
        Dim Parts() As String = DegMinSecParts(Text)
        Dim Degrees As Double
        For Index As Integer = 0 To Math.Min(Parts.Length, 3) - 1
            Degrees += Val(Parts(Index)) / 60 ^ Index
        Next
        If Text.Trim().StartsWith("-") Then Degrees = -Degrees
        TestForOverflow(Degrees)
        DegZero = (Degrees = 0)
        Return Degrees
    End Function

    Private ReadOnly DegMinSecMarks() As Char = {"°"c, "'"c, """"c, " "c, ":"c}

    ''' <summary>
    ''' The numbers of a deg-min-sec entry, its sign and marks left out.
    ''' </summary>
    Private Function DegMinSecParts(ByVal Text As String) As String()
        Return Text.Trim().TrimStart("-"c).Split(DegMinSecMarks, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>
    ''' True when the text reads as a deg-min-sec entry: up to three numbers apart from marks.
    ''' </summary>
    Public Function IsDegMinSec(ByVal Text As String) As Boolean
        Dim Parts() As String = DegMinSecParts(Text)
        Return Parts.Length <= 3 AndAlso Parts.All(Function(Part) IsNumeric(Part))
    End Function

    ''' <summary>
    ''' Degrees as deg-min-sec text, such as 12° 30' 15"; seconds to two decimals.
    ''' </summary>
    Public Function FormatDegMinSec(ByVal Degrees As Double) As String
        Dim TotalSeconds As Double = Math.Round(Math.Abs(Degrees) * 3600, 2)
        Dim WholeDegrees As Double = Math.Floor(TotalSeconds / 3600)
        Dim Minutes As Double = Math.Floor((TotalSeconds - WholeDegrees * 3600) / 60)
        Dim Seconds As Double = Math.Round(TotalSeconds - WholeDegrees * 3600 - Minutes * 60, 2)
        Dim Sign As String = If(Degrees < 0 AndAlso TotalSeconds > 0, "-", "")
        Return Sign & WholeDegrees.ToString(CultureInfo.InvariantCulture) & "° " & Minutes.ToString(CultureInfo.InvariantCulture) & "' " & Seconds.ToString(CultureInfo.InvariantCulture) & """"
    End Function
#End Region

End Module
