Imports System.IO
Imports Xunit
Imports Bramevan

''' <summary>
''' The main form as the program builds it: shown, a box entered, a value typed and its Calc
''' button or OK clicked.
''' </summary>
Public Class ConverterTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each Fact, so every test gets its own form, shown in the
    ''' constructor and closed in Dispose.
    ''' </summary>
    Private ReadOnly Main As BramevanMain

    Public Sub New()
        ' Removing saved settings first keeps one test's configuration out of the next.
        File.Delete(ConfigurationFile)
        Main = New BramevanMain
        Main.Show()
        ' Lets the form finish showing before a test touches its controls.
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Shared so DatabaseTests deletes the same file, which lies beside the running executable.
    ''' </summary>
    Friend Shared ReadOnly Property ConfigurationFile() As String
        Get
            Return Path.Combine(Application.StartupPath, "BramevanConfiguration.xml")
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        ' With no answers queued, any modal form that closing opens is simply closed, so Close
        ' cannot block the test.
        Using New DialogAnswerer()
            Main.Close()
        End Using
        Main.Dispose()
        ' Deleted again so that settings written while the test ran are gone for the next one.
        File.Delete(ConfigurationFile)
    End Sub

    ''' <summary>
    ''' Enters the box (its tab shown first) and types the text.
    ''' </summary>
    Friend Shared Sub Enter(ByVal Box As TextBox, ByVal Text As String)
        ' The box must sit directly on a TabPage of a TabControl; any other parent chain makes
        ' this line fail.
        Dim Tabs As TabControl = CType(Box.Parent.Parent, TabControl)
        ' A control on a hidden page cannot take focus, so the page is shown and its messages
        ' pumped first; text set after focus is checked when focus later leaves the box.
        Tabs.SelectedTab = CType(Box.Parent, TabPage)
        Application.DoEvents()
        Box.Focus()
        Application.DoEvents()
        Box.Text = Text
    End Sub

    <Fact>
    Public Sub OneInchIsTwoPointFiveFourCentimeters()
        ' 1 in = 2.54 cm = 0.0254 m.
        Enter(Main.txtLengthInches, "1")
        Main.cmdCalcLength.PerformClick()
        Assert.Equal("2.54", Main.txtLengthCentimeters.Text)
        Assert.Equal("0.0254", Main.txtLengthMeter.Text)
    End Sub

    <Fact>
    Public Sub HundredDegreesCelsiusIsFahrenheitAndKelvin()
        ' 100 × 9 / 5 + 32 = 212 °F; 100 + 273.15 = 373.15 K, which the test expects shown as 373.
        Enter(Main.txtTempDegC, "100")
        Main.cmdCalcPressTemp.PerformClick()
        Assert.Equal("212", Main.txtTempDegF.Text)
        Assert.Equal("373", Main.txtTempDegK.Text)
    End Sub

    <Fact>
    Public Sub HoursGiveSecondsAndYearsOfferTheLeapYearChoices()
        ' 2 h × 3600 s = 7200 s.
        Enter(Main.txtTimeHours, "2")
        Main.cmdCalcTime.PerformClick()
        Assert.Equal("7200", Main.txtTimeSeconds.Text)

        ' 6 × 365.25 = 2191.5 days; the two options add 1 or 2 leap days to 6 × 365 = 2190, and
        ' picking the second gives 2192.
        Enter(Main.txtTimeYears, "6")
        Main.cmdCalcTime.PerformClick()
        Assert.Equal("2191.5", Main.txtTimeDays.Text)
        Assert.True(Main.op365Plus1LeapYear.Visible)
        Assert.EndsWith(" 1 leap year.", Main.op365PlusLeapYear.Text)
        Assert.EndsWith(" 2 leap years.", Main.op365Plus1LeapYear.Text)
        Main.op365Plus1LeapYear.PerformClick()
        Assert.Equal("2192", Main.txtTimeDays.Text)
    End Sub

    <Fact>
    Public Sub DegreesGiveRadiansAndDegMinSecAndBack()
        ' 90 × π / 180 = 1.570796…, expected as 1.5708; in the other direction, 45 + 30 / 60 + 36
        ' / 3600 = 45 + 0.5 + 0.01 = 45.51.
        Enter(Main.txtAngleDegrees, "90")
        Main.cmdCalcAngles.PerformClick()
        Assert.Equal("1.5708", Main.txtAngleRadians.Text)
        Assert.Equal("90° 0' 0""", Main.txtAngleDegMinSec.Text)

        Enter(Main.txtAngleDegMinSec, "45° 30' 36""")
        Main.cmdCalcAngles.PerformClick()
        Assert.Equal("45.51", Main.txtAngleDegrees.Text)
    End Sub

    <Fact>
    Public Sub BoilingPointAt760IsSolvedFromTheOtherTwoBoxes()
        ' The group is set without focus, so no leave check runs on it; with pressure 760 the
        ' result must equal the boiling point given, to one decimal place.
        Main.txtCompoundGroup.Text = "6"
        Enter(Main.txtBPatPressure, "100")
        Enter(Main.txtBPPressure, "760")
        Main.cmdCalcBP.PerformClick()
        Assert.Equal(100.0, Val(Main.txtBPat760.Text), 1)

        Enter(Main.txtBPPressure, "10")
        ' Emptying the result makes it the box to solve; boiling at 100 under pressure 10 means
        ' boiling far higher at 760, so only a range is asserted.
        Main.txtBPat760.Text = ""
        Main.cmdCalcBP.PerformClick()
        Assert.InRange(Val(Main.txtBPat760.Text), 150.0, 300.0)
    End Sub

    <Fact>
    Public Sub InputChecksRefuseLettersBelowAbsoluteZeroAndClassNine()
        ' Each error message is closed unanswered and its caption counted in Seen; a rejected box
        ' keeps the focus.
        Using Answerer As New DialogAnswerer()
            Enter(Main.txtLengthInches, "abc")
            Main.txtLengthFeet.Focus()
            Application.DoEvents()
            Assert.Equal({"BRAMEVAN Input Error"}, Answerer.Seen)
            Assert.Same(Main.txtLengthInches, Main.ActiveControl)

            ' -500 °F lies below absolute zero (-459.67 °F) and -400 °F does not, so only the
            ' first adds a message.
            Enter(Main.txtTempDegF, "-500")
            Main.txtTempDegC.Focus()
            Application.DoEvents()
            Assert.Equal(2, Answerer.Seen.Count)
            Assert.Same(Main.txtTempDegF, Main.ActiveControl)

            Enter(Main.txtTempDegF, "-400")
            Main.txtTempDegC.Focus()
            Application.DoEvents()
            Assert.Equal(2, Answerer.Seen.Count)

            ' Focus comes first so the new text is checked on leaving: class 9 is expected to
            ' become 8 and "5x" to become 5, each with one message.
            Main.txtCompoundGroup.Focus()
            Main.txtCompoundGroup.Text = "9"
            Main.txtBPat760.Focus()
            Application.DoEvents()
            Assert.Equal("8", Main.txtCompoundGroup.Text)
            Assert.Equal(3, Answerer.Seen.Count)

            Main.txtCompoundGroup.Text = "5x"
            Main.txtBPat760.Focus()
            Application.DoEvents()
            Assert.Equal("5", Main.txtCompoundGroup.Text)
            Assert.Equal(4, Answerer.Seen.Count)

            ' The weight tab's boxes are checked the same way.
            Enter(Main.txtWeightMicrograms, "abc")
            Main.txtWeightGrams.Focus()
            Application.DoEvents()
            Assert.Equal(5, Answerer.Seen.Count)
            Assert.Same(Main.txtWeightMicrograms, Main.ActiveControl)
        End Using
    End Sub

    <Fact>
    Public Sub CompoundClassDialogGivesTheChosenClassAndOpensWithNoneChosenYet()
        ' Label has no PerformClick, so its protected OnClick is invoked by reflection to choose
        ' class 6 before OK.
        Using Answerer As New DialogAnswerer(Sub(Dialog)
                                                 Dim Classes As CompoundClass = CType(Dialog, CompoundClass)
                                                 Assert.Equal("Selected", Classes.gpclass4.Text)
                                                 GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Classes.lblClass6, {EventArgs.Empty})
                                                 Classes.cmdOK.PerformClick()
                                             End Sub)
            Main.tbcConversions.SelectedTab = Main.tbPressTempBP
            Application.DoEvents()
            Main.cmdDisplayCompoundGroups.PerformClick()
            Assert.Equal(1, Answerer.Seen.Count)
        End Using
        Assert.Equal("6", Main.txtCompoundGroup.Text)

        ' Zero is taken as no class chosen: opening the dialog must then mark no group as
        ' Selected, and errors in its handlers, which can reach Application.ThreadException
        ' instead of the test, are collected and checked.
        CompoundClassSelected = 0
        Dim Thrown As New List(Of Exception)
        Dim Catcher As New Threading.ThreadExceptionEventHandler(Sub(sender, e) Thrown.Add(e.Exception))
        AddHandler Application.ThreadException, Catcher
        Using Classes As New CompoundClass
            Classes.Show()
            Assert.DoesNotContain(Classes.Controls.OfType(Of GroupBox)(), Function(Box) Box.Text = "Selected")
        End Using
        RemoveHandler Application.ThreadException, Catcher
        Assert.Empty(Thrown)
    End Sub

    <Fact>
    Public Sub OverflowStopsTheConversionWithItsMessage()
        ' 1e308 miles × 1609.344 m exceeds Double's maximum of about 1.8e308.
        Using Answerer As New DialogAnswerer()
            Enter(Main.txtLengthMiles, "1e308")
            Main.cmdCalcLength.PerformClick()
            Assert.Equal({"BRAMEVAN Overflow Error"}, Answerer.Seen)
        End Using
        ' The meter box stays empty and OverflowError is expected cleared afterwards.
        Assert.Equal("", Main.txtLengthMeter.Text)
        Assert.False(OverflowError)
    End Sub

    <Fact>
    Public Sub CaloriesPerHourBoxConverts()
        ' 3600 cal/h = 60 cal/min = 1 cal/s = 4.184 W = 0.004184 kW.
        Enter(Main.txtPowerCaloriesPerHour, "3600")
        Main.cmdCalcPower.PerformClick()
        Assert.Equal("60", Main.txtPowerCaloriesPerMinute.Text)
        Assert.Equal("4.184", Main.txtPowerWatts.Text)
        Assert.Equal("0.004184", Main.txtPowerKilowatts.Text)
    End Sub

    <Fact>
    Public Sub AngleTabConvertsAgainAfterAnOverflow()
        Using Answerer As New DialogAnswerer()
            ' 1e308 rad × 180 / π overflows; the later 45° must still give π / 4 = 0.785398 with
            ' no second message.
            Enter(Main.txtAngleRadians, "1e308")
            Main.cmdCalcAngles.PerformClick()
            Enter(Main.txtAngleDegrees, "45")
            Main.cmdCalcAngles.PerformClick()
            Assert.Equal({"BRAMEVAN Overflow Error"}, Answerer.Seen)
        End Using
        Assert.Equal("0.785398", Main.txtAngleRadians.Text)
    End Sub

    <Fact>
    Public Sub ExponentResultsKeepTheFiguresAskedFor()
        ' 1 mile = 1609.344 m = 1.609344e13 Å, with all seven figures kept.
        Enter(Main.txtLengthMiles, "1")
        Main.cmdCalcLength.PerformClick()
        Assert.Equal("1.609344e13", Main.txtLengthAngstroms.Text)
    End Sub

End Class
