''' <summary>
''' Dialog that stores which of four buttons the user pressed as an OverWriteType value in
''' OverWrite, then closes itself, so the choice is set before the form finishes closing.
''' </summary>
Public Class OverWriteQuestion

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' If the form is closed any other way, none of these handlers runs and OverWrite keeps
    ''' whatever value it already held.
    ''' </summary>
    Private Sub cmdYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdYes.Click
        OverWrite = OverWriteType.Yes
        Me.Close()
    End Sub

    Private Sub cmdAlways_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAlways.Click
        OverWrite = OverWriteType.Always
        Me.Close()
    End Sub

    Private Sub cmdNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNo.Click
        OverWrite = OverWriteType.No
        Me.Close()
    End Sub

    Private Sub cmdNever_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNever.Click
        OverWrite = OverWriteType.Never
        Me.Close()
    End Sub


End Class
