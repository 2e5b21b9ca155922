''' <summary>
''' Answers the modal forms (dialogs and message boxes) that the code under test opens: while it
''' lives, each visible modal form gets the next answer in turn, and its caption is kept in Seen.
''' With no answer left, the form is closed.
''' </summary>
Friend Class DialogAnswerer
    Implements IDisposable

    Private WithEvents Ticker As New Timer With {.Interval = 50}
    Private ReadOnly Answers As Queue(Of Action(Of Form))
    Public ReadOnly Seen As New List(Of String)

    Public Sub New(ByVal ParamArray Answers() As Action(Of Form))
        Me.Answers = New Queue(Of Action(Of Form))(Answers)
        Ticker.Start()
    End Sub

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each OpenForm As Form In Application.OpenForms.Cast(Of Form).ToList()
            If OpenForm.Modal AndAlso OpenForm.Visible Then
                Seen.Add(OpenForm.Text)
                If Answers.Count > 0 Then Answers.Dequeue()(OpenForm) Else OpenForm.Close()
                Exit For
            End If
        Next
    End Sub

    Public Shared Function Click(ByVal ButtonName As String) As Action(Of Form)
        Return Sub(Dialog) CType(Dialog.Controls.Find(ButtonName, True)(0), Button).PerformClick()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub
End Class
