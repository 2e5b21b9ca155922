Imports Xunit
Imports SplashScreen

Public Class SplashScreenTests

    Private Shared Function NewSplash() As SplashScreenClass
        Return New SplashScreenClass With {.ApplicationName = "Bramevan", .ApplicationText = "Unit conversions", .UserName = "A User", .SerialNumber = "1234-5678"}
    End Function

    <Fact>
    Public Sub AboutDialogShowsTheCopyUnregisteredAndTheTrialOver()
        Dim Splash As SplashScreenClass = NewSplash()
        ' The splash is shown untimed and as a dialog, so ShowSplashScreen waits until the
        ' answerer clicks OK.
        Splash.TimeSplashScreen = False
        Splash.ShowFormAsDialog = True
        Dim Registered As String = "", DaysLeft As String = ""
        Using Answerer As New DialogAnswerer(Sub(Dialog)
                                                 Dim Form As SplashForm = CType(Dialog, SplashForm)
                                                 Registered = Form.lblRegistered.Text
                                                 DaysLeft = Form.lblDaysLeft.Text
                                                 Form.cmdOK.PerformClick()
                                             End Sub)
            Splash.ShowSplashScreen()
        End Using
        Assert.Contains("is not registered", Registered)
        Assert.Contains("trial period is over", DaysLeft)
        Assert.False(SplashModule.RegisteredPublic)
    End Sub

    <Fact>
    Public Sub RegisterNowRefusesAndGivesUpAfterThreeTries()
        ' These flags are shared module state, so they are reset before the dialog runs.
        SplashModule.RegisteredPublic = False
        SplashModule.TooManyTriesPublic = False
        Dim Register As New RegisterNow
        Register.txtName.Text = "A User"
        Register.txtSerialNumber.Text = "1234-5678"
        Dim ClickOK As Action(Of Form) = DialogAnswerer.Click("cmdOK")
        ' The answers alternate: a click on OK, then a close for the dialog that follows it. Three
        ' refused tries make six dialogs, after which TooManyTriesPublic is set and the form gives
        ' up.
        Using Answerer As New DialogAnswerer(ClickOK, DialogAnswerer.Close, ClickOK, DialogAnswerer.Close, ClickOK, DialogAnswerer.Close)
            Register.ShowDialog()
            Assert.Equal(6, Answerer.Seen.Count)
        End Using
        Assert.True(SplashModule.TooManyTriesPublic)
        Assert.False(SplashModule.RegisteredPublic)
        ' With every try refused, no user name is ever stored.
        Assert.Null(SplashModule.UserNamePublic)
    End Sub

    <Fact>
    Public Sub TimedSplashClosesItselfWhenItsTimerEnds()
        Dim Splash As SplashScreenClass = NewSplash()
        ' Because the splash is not a dialog, ShowSplashScreen returns at once and its 100 ms
        ' timer runs from the message loop.
        Splash.ShowFormAsDialog = False
        Splash.TimeSplashScreen = True
        Splash.TimeInterval = 100
        Splash.ShowSplashScreen()
        Dim Form As SplashForm = SplashScreenClass.CurrentSplash
        Assert.True(Form.Visible)
        ' A timed splash hides its OK button.
        Assert.False(Form.cmdOK.Visible)
        ' DoEvents pumps messages so the timer's tick can close the form. The five-second deadline
        ' stops the loop if it never does.
        Dim Deadline As Date = Now.AddSeconds(5)
        Do While Form.Visible AndAlso Now < Deadline
            Application.DoEvents()
        Loop
        Assert.False(Form.Visible)
    End Sub

End Class
