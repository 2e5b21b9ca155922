Imports System.IO
Imports Xunit
Imports Bramevan

Public Class ProgramTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test and disposes it afterwards, so every test starts
    ''' and ends with no configuration file.
    ''' </summary>
    Public Sub New()
        File.Delete(ConverterTests.ConfigurationFile)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(ConverterTests.ConfigurationFile)
    End Sub

    <Fact>
    Public Sub ProgramStartsItsMainFormWithTheSplash()
        Dim Shown As New List(Of String)
        ' MyApplication.Main runs the message loop and only returns once the main form closes.
        ' This timer therefore runs inside that loop: it waits until the main form is visible,
        ' records every visible form (the splash among them), and then closes the main form.
        Dim Ticker As New Timer With {.Interval = 100}
        AddHandler Ticker.Tick, Sub()
                                    Dim Main As BramevanMain = Application.OpenForms.OfType(Of BramevanMain).FirstOrDefault()
                                    If Main Is Nothing OrElse Not Main.Visible Then Exit Sub
                                    Ticker.Stop()
                                    Shown.AddRange(Application.OpenForms.Cast(Of Form).Where(Function(Form) Form.Visible).Select(Function(Form) Form.GetType().Name))
                                    Main.Close()
                                End Sub
        Ticker.Start()
        Global.Bramevan.My.MyApplication.Main(New String() {})
        Assert.Contains("BramevanMain", Shown)
        Assert.Contains("SplashForm", Shown)
        ' Closing the main form must have written the configuration file.
        Assert.True(File.Exists(ConverterTests.ConfigurationFile))
    End Sub

    <Fact>
    Public Sub SavedConfigurationIsReadOnTheNextStart()
        Dim Main As New BramevanMain
        Main.Show()
        Assert.Equal("No Database Selected", ConfigurationValuesToSave.DefaultDatabaseName)
        ConfigurationValuesToSave.DefaultDatabaseName = "/tmp/Materials.cdb"
        ConfigurationValuesToSave.IsCopyValueToWeight = False
        ConfigurationValuesToSave.IsCopyValueToVolume = True
        Main.Left = 123
        Main.Top = 77
        Main.Close()

        ' A fresh configuration object discards the values held in memory. The second form can
        ' then only get them back by reading the file that the first form saved on closing.
        ConfigurationValuesToSave = New ProgramModule.ConfigurationValues
        Dim Again As New BramevanMain
        Again.Show()
        Assert.Equal("/tmp/Materials.cdb", ConfigurationValuesToSave.DefaultDatabaseName)
        Assert.Equal("/tmp/Materials.cdb", CurrentDatabaseName)
        Assert.False(ConfigurationValuesToSave.IsCopyValueToWeight)
        Assert.True(ConfigurationValuesToSave.IsCopyValueToVolume)
        Assert.Equal(123, Again.Left)
        Assert.Equal(77, Again.Top)
        Again.Close()
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTheCopyUnregistered()
        Dim Main As New BramevanMain
        Main.Show()
        Dim Registered As String = ""
        ' The About menu's dialog is a SplashForm. The handler reads its registration label and
        ' then closes it, so PerformClick returns.
        Using Answerer As New DialogAnswerer(Sub(Dialog)
                                                 Registered = CType(Dialog, SplashScreen.SplashForm).lblRegistered.Text
                                                 Dialog.Close()
                                             End Sub)
            Main.mnsAboutBRAMEVAN.PerformClick()
        End Using
        Assert.Contains("is not registered", Registered)
        Main.Close()
    End Sub

End Class
