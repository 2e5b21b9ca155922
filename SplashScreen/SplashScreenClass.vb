''' <summary>
''' The wrapper the program calls: its properties set the shared values that SplashForm reads, and
''' ShowSplashScreen shows the form, timed or as the About dialog.
''' </summary>
Public Class SplashScreenClass

    ''' <summary>
    ''' The splash last shown, for MoveToTop.
    ''' </summary>
    Friend Shared CurrentSplash As SplashForm

    Public Property ApplicationName As String
    Public Property ApplicationText As String
    Public Property CopyrightString As String
    ''' <summary>
    ''' The user name and serial number that the program keeps; checked when the splash is shown.
    ''' </summary>
    Public Property UserName As String
    Public Property SerialNumber As String

    Public Property VersionNumber() As String
        Get
            Return VersionNumberPublic
        End Get
        Set(ByVal Value As String)
            VersionNumberPublic = Value
        End Set
    End Property

    Public Property AppIcon() As Image
        Get
            Return AppIconPublic
        End Get
        Set(ByVal Value As Image)
            AppIconPublic = Value
        End Set
    End Property

    ''' <summary>
    ''' No buttons; the splash closes itself when TimeInterval (milliseconds) ends.
    ''' </summary>
    Public Property TimeSplashScreen() As Boolean
        Get
            Return TimeSplashScreenPublic
        End Get
        Set(ByVal Value As Boolean)
            TimeSplashScreenPublic = Value
        End Set
    End Property

    Public Property TimeInterval() As Integer
        Get
            Return TimeIntervalPublic
        End Get
        Set(ByVal Value As Integer)
            TimeIntervalPublic = Value
        End Set
    End Property

    ''' <summary>
    ''' The About dialog: OK and Register buttons, modal.
    ''' </summary>
    Public Property ShowFormAsDialog() As Boolean
        Get
            Return ShowFormAsDialogPublic
        End Get
        Set(ByVal Value As Boolean)
            ShowFormAsDialogPublic = Value
        End Set
    End Property

    ''' <summary>
    ''' Checks the kept registration, then shows the splash: modal as the About dialog, otherwise
    ''' without blocking the program.
    ''' </summary>
    Public Sub ShowSplashScreen()
        RegisteredPublic = RegistrationService.IsValid(UserName, SerialNumber)
        If RegisteredPublic Then
            UserNamePublic = UserName
            SerialNumberPublic = SerialNumber
        End If
        DaysLeftPublic = 0
        TooManyTriesPublic = False

        CurrentSplash = New SplashForm
        CurrentSplash.ApplicationName = ApplicationName
        CurrentSplash.ApplicationText = ApplicationText
        CurrentSplash.CopyrightString = CopyrightString
        If ShowFormAsDialogPublic Then
            CurrentSplash.ShowDialog()
        Else
            CurrentSplash.Show()
        End If
    End Sub

    ''' <summary>
    ''' Brings a splash that is showing to the front.
    ''' </summary>
    Public Shared Sub MoveToTop()
        If CurrentSplash IsNot Nothing AndAlso Not CurrentSplash.IsDisposed AndAlso CurrentSplash.Visible Then
            CurrentSplash.BringToFront()
            CurrentSplash.Activate()
        End If
    End Sub

End Class
