''' <summary>
''' Answers the modal forms (dialogs and message boxes) that the code under test opens: while it
''' lives, each visible modal form gets the next answer in turn, and its caption is kept in Seen
''' (with the error, where an answer fails).
''' With no answer left, the form is closed. The form opened last is answered first.
''' </summary>
Friend Class DialogAnswerer
    Implements IDisposable

    Private WithEvents Ticker As New Timer With {.Interval = 50}
    Private ReadOnly Answers As Queue(Of Action(Of Form))
    Private Answering As Boolean
    Public ReadOnly Seen As New List(Of String)

    Public Sub New(ByVal ParamArray Answers() As Action(Of Form))
        Me.Answers = New Queue(Of Action(Of Form))(Answers)
        Ticker.Start()
    End Sub

    ''' <summary>
    ''' The answer runs from the message loop, not inside Tick, so that the timer keeps ticking
    ''' while a form that the answer opens waits for its own answer.
    ''' </summary>
    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        If Answering Then Exit Sub
        For Each OpenForm As Form In Application.OpenForms.Cast(Of Form).Reverse().ToList()
            If OpenForm.Modal AndAlso OpenForm.Visible Then
                Answering = True
                OpenForm.BeginInvoke(New Action(Sub() Answer(OpenForm)))
                Exit For
            End If
        Next
    End Sub

    Private Sub Answer(ByVal OpenForm As Form)
        Answering = False
        Seen.Add(OpenForm.Text)
        Try
            If Answers.Count > 0 Then Answers.Dequeue()(OpenForm) Else OpenForm.Close()
        Catch ex As Exception
            Seen.Add(ex.ToString())
            OpenForm.Close()
        End Try
    End Sub

    Public Shared Function Click(ByVal ButtonName As String) As Action(Of Form)
        Return Sub(Dialog) CType(Dialog.Controls.Find(ButtonName, True)(0), Button).PerformClick()
    End Function

    Public Shared ReadOnly Close As Action(Of Form) = Sub(Dialog) Dialog.Close()

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
    End Sub
End Class
