''' <summary>
''' Shared state of the splash and its registration dialog. SplashScreenClass sets these before the
''' splash is shown; RegisterNow changes them.
''' </summary>
Module SplashModule

    Public VersionNumberPublic As String
    Public AppIconPublic As Image
    Public RegisteredPublic As Boolean
    Public TimeSplashScreenPublic As Boolean
    Public TimeIntervalPublic As Integer = 3000
    Public ShowFormAsDialogPublic As Boolean
    Public DaysLeftPublic As Integer
    Public UserNamePublic As String
    Public SerialNumberPublic As String
    Public TooManyTriesPublic As Boolean

End Module
