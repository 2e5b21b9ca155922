' Converts between weight and volume for a density the user enters. Entering the weight or volume
' box makes it the current box and shows its input label. Calc then fills in the other quantity
' from that box, rounded to six significant figures, and Clear empties both quantities.
#Region " Imports "

#End Region

Public Class DensityList

#Region " Variables "
    ''' <summary>
    ''' This starts as a fresh box with no Tag, so Calc takes the volume-to-weight branch until a
    ''' quantity box is entered.
    ''' </summary>
    Private CurrentTextBox As New TextBox
#End Region

#Region " Methods "
    Private Sub DensityList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Gen_TextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWeight.Enter, txtVolume.Enter
        lblInputVolume.Visible = False
        lblInputWeight.Visible = False
        CurrentTextBox = DirectCast(sender, TextBox)
        ' Tag 1 shows the weight label and Tag 2 the volume label; any other Tag leaves both
        ' labels hidden.
        If CurrentTextBox.Tag = 1 Then
            lblInputWeight.Visible = True
        ElseIf CurrentTextBox.Tag = 2 Then
            lblInputVolume.Visible = True
        End If
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub cmdCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalc.Click

        With Me
            ' Val gives 0 for blank or non-numeric text, so the results stay unchanged and
            ' division by zero is avoided. The arithmetic reads the boxes with Val as well.
            If Val(.txtDensity.Text) = 0 Then Exit Sub
            If CurrentTextBox.Tag = 1 Then
                If Val(.txtWeight.Text) = 0 Then Exit Sub
                ' For example, weight 10 with density 2 gives volume 5.
                .txtVolume.Text = RoundToSigFig(Val(.txtWeight.Text) / Val(.txtDensity.Text), 6)
            Else
                If Val(.txtVolume.Text) = 0 Then Exit Sub
                ' For example, volume 5 with density 2 gives weight 10.
                .txtWeight.Text = RoundToSigFig(Val(.txtVolume.Text) * Val(.txtDensity.Text), 6)
            End If
        End With
    End Sub

    Private Sub cmdClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClear.Click
        With Me
            ' Density and the current box are left as they were.
            .txtWeight.Text = ""
            .txtVolume.Text = ""
        End With
    End Sub


#End Region

End Class
