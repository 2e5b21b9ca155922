''' <summary>
''' Asks for the user name and serial number and has the licence check judge them. Each refusal is
''' said in a message box and counts a try; after the third the dialog closes with
''' TooManyTriesPublic set.
''' </summary>
Public Class RegisterNow

    Private Const MaxTries As Integer = 3
    Private Tries As Integer

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' A registered copy only shows its information here.
        If RegisteredPublic Then
            Me.Close()
            Exit Sub
        End If

        If RegistrationService.IsValid(txtName.Text, txtSerialNumber.Text) Then
            RegisteredPublic = True
            UserNamePublic = txtName.Text
            SerialNumberPublic = txtSerialNumber.Text
            Me.Close()
            Exit Sub
        End If

        Tries += 1
        MessageBox.Show("The user name and serial number are not valid.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        If Tries >= MaxTries Then
            TooManyTriesPublic = True
            Me.Close()
        End If
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub

End Class
