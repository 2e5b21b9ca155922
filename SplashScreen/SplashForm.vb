Public Class SplashForm

#Region " Declares "

    Private m_SerialNumber As String
    Private m_UserName As String
    Private m_RetailCopy As Boolean
    Private m_ApplicationName As String
    Private m_ApplicationText As String
    Private m_CopyrightString As String

#End Region
#Region " Form Events "

    Private Sub SplashForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Initialize Form

        ' Set Copyright label, use the VersionNumber from the main form
        Dim strbCopyrightText As New System.Text.StringBuilder
        Dim strVersion As String = VersionNumberPublic

        strbCopyrightText.Append(m_ApplicationName & " Version ")
        strbCopyrightText.Append(strVersion & vbCrLf)
        strbCopyrightText.Append("Copyright" & Chr(169) & " ")
        strbCopyrightText.Append(m_CopyrightString & " Contoso Labs")

        ' Put a Line Feed
        strbCopyrightText.Append(vbCrLf & "All Rights Reserved")
        lblCopyright.Text = strbCopyrightText.ToString

        ' Set Registered string
        BuildRegisteredString()

        ' Put in application icon
        picappIcon.Image = AppIconPublic

        ' Set Form Caption
        Me.Text = m_ApplicationName

        ' If Registered, change button captions to OK and Reg. Number
        If RegisteredPublic Then
            ' Captions change only for registered copies; otherwise the captions set in the
            ' designer are kept.
            cmdRegisterNow.Text = "Reg. Info."
            cmdOK.Text = "OK"
        End If

        ' The Windows Forms timer interval is in milliseconds, and its Tick handler closes the
        ' form.
        If TimeSplashScreenPublic Then
            ' Hide Buttons and timer
            cmdOK.Visible = False
            cmdRegisterNow.Visible = False

            ' Set tmrSplashScreen.interval and start timer
            tmrSplashScreenTimer.Interval = TimeIntervalPublic
            tmrSplashScreenTimer.Enabled = True
        End If

        ' This check runs after the timed check, so if both flags are set the buttons come back
        ' while the timer still closes the form.
        If ShowFormAsDialogPublic Then
            ' Show Buttons and show in Dialog
            cmdOK.Visible = True
            cmdRegisterNow.Visible = True
        End If
    End Sub

#End Region
#Region " Methods "

    ''' <summary>
    ''' Called from Load and again after a successful registration, so each call rebuilds the whole
    ''' string and overwrites lblRegistered.Text rather than appending to it.
    ''' </summary>
    Private Sub BuildRegisteredString()
        ' this sub builds the string for the application registration
        ' information to be displayed in the lblRegistered control

        Dim strbRegistered As New System.Text.StringBuilder
        strbRegistered.Append(m_ApplicationName & vbCrLf)
        strbRegistered.Append(m_ApplicationText & vbCrLf & vbCrLf)
        If Not RegisteredPublic Then
            strbRegistered.Append("This copy of " & m_ApplicationName & vbCrLf & "is not registered")

            ' Set the label back to original size, make lblDaysLeft visible
            ' and build the days left string
            If Not m_RetailCopy Then
                lblRegistered.Height = 102
                lblDaysLeft.Visible = True
                ' A count of zero or less means the trial has ended: 0 gives the expired message
                ' and sets the OK caption, while 5 gives "You have 5 days left in the trial period
                ' for" and the name.
                If DaysLeftPublic <= 0 Then
                    lblDaysLeft.Text = "The trial period is over. To continue to use " & m_ApplicationName & "," & vbCrLf _
                    & "purchase a license and Register this copy."
                    cmdOK.Text = "OK"
                Else
                    lblDaysLeft.Text = "You have " & DaysLeftPublic & " days left in the trial period for " & m_ApplicationName
                End If
            End If

        Else
            strbRegistered.Append("This copy of " & m_ApplicationName & " is Registered to " & vbCrLf & UserNamePublic)
            ' This is to make sure that lblDaysLeft is hidden if the Registered string is smaller
            lblDaysLeft.Visible = False
        End If

        ' Every path through this block assigns the finished string to lblRegistered, so the label
        ' is always refreshed.
        If Not m_RetailCopy AndAlso Not RegisteredPublic Then

            ' Set the label back to original size, make lblDaysLeft visible
            ' and build the days left string
            lblRegistered.Height = 102
            lblDaysLeft.Visible = True
            If DaysLeftPublic <= 0 Then
                lblDaysLeft.Text = "The trial period is over. To continue to use " & m_ApplicationName & "," & _
                vbCrLf & "purchase a license and Register this copy."
                cmdOK.Text = "OK"
            End If
            lblRegistered.Text = strbRegistered.ToString

        Else
            If m_RetailCopy Then
                ' Retail copies never show lblDaysLeft, so the registration label is given the
                ' taller height of 124 instead of 102.
                lblRegistered.Height = 124
                lblDaysLeft.Visible = False
            End If
            lblRegistered.Text = strbRegistered.ToString
        End If

    End Sub

#End Region
#Region " Event Handlers "

    Private Sub lblFENNODEX_Site_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFENNODEX_Site.Click
        Dim strSiteAddress As String = "http://www.contoso.example"
        ' This starts Internet Explorer by its process name with the address as its argument,
        ' instead of using the default browser.
        System.Diagnostics.Process.Start("IExplore", strSiteAddress)
    End Sub

    Private Sub tmrSplashScreenTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles tmrSplashScreenTimer.Tick

        ' disable this timer and close form
        tmrSplashScreenTimer.Enabled = False
        ' Disabling the timer first stops it from firing again, so the close happens only once.
        Me.Close()

    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub

    Private Sub cmdRegisterNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles cmdRegisterNow.Click

        Dim frmRegisterNow As New RegisterNow

        ' When the copy is already registered, the dialog is reused as a read-only display of the
        ' stored user name and serial number.
        If RegisteredPublic Then
            frmRegisterNow.txtName.Text = UserNamePublic
            frmRegisterNow.lblzEnterName.Text = "User Name:"
            frmRegisterNow.lblzEnterSerialNo.Text = "Serial Number:"
            frmRegisterNow.txtName.ReadOnly = True
            frmRegisterNow.txtSerialNumber.Text = SerialNumberPublic
            frmRegisterNow.txtSerialNumber.ReadOnly = True
            frmRegisterNow.Text = m_ApplicationName & " Registration Info."
            frmRegisterNow.ShowDialog()

        Else
            ' Open frmRegisterNow and show
            frmRegisterNow.Text = m_ApplicationName & " Registration"
            frmRegisterNow.ShowDialog()

            ' RegisteredPublic is read again after ShowDialog returns, so a registration made in
            ' the modal dialog shows up here straight away.
            If RegisteredPublic Then
                ' Get Serial Number and rebuild the registered string
                m_SerialNumber = frmRegisterNow.txtSerialNumber.Text
                BuildRegisteredString()
                cmdOK.Text = "OK"
                cmdRegisterNow.Text = "Reg. Number"
            End If

            ' If too many attempts were made in the dialog, the splash form closes as well.
            If TooManyTriesPublic Then
                Me.Close()
            End If
        End If
    End Sub

    Private Sub picASPLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picASPLogo.Click
        Dim SiteAddress As String
        SiteAddress = "http://www.asp-shareware.org/"
        System.Diagnostics.Process.Start("IExplore", SiteAddress)
    End Sub

#End Region
#Region " Properties "

    ''' <summary>
    ''' SerialNumber is also overwritten with the text from RegisterNow after a successful
    ''' registration.
    ''' </summary>
    Public Property SerialNumber() As String
        Get
            Return m_SerialNumber
        End Get
        Set(ByVal Value As String)
            m_SerialNumber = Value
        End Set
    End Property

    Public Property UserName() As String
        Get
            Return m_UserName
        End Get
        Set(ByVal Value As String)
            m_UserName = Value
        End Set
    End Property

    ''' <summary>
    ''' The value passes through String to the Boolean field, so the setter takes text such as True
    ''' or False and the getter returns the flag converted to text.
    ''' </summary>
    Public Property RetailCopy() As String
        Get
            Return m_RetailCopy
        End Get
        Set(ByVal Value As String)
            m_RetailCopy = Value
        End Set
    End Property

    Public Property ApplicationName() As String
        Get
            Return m_ApplicationName
        End Get
        Set(ByVal Value As String)
            m_ApplicationName = Value
        End Set
    End Property

    Public Property ApplicationText() As String
        Get
            Return m_ApplicationText
        End Get
        Set(ByVal Value As String)
            m_ApplicationText = Value
        End Set
    End Property

    Public Property CopyrightString() As String
        Get
            Return m_CopyrightString
        End Get
        Set(ByVal Value As String)
            m_CopyrightString = Value
        End Set
    End Property

#End Region
End Class
