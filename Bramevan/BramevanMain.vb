' Windows form that builds its designer components on construction and releases them, then the
' base form, on disposal.
Partial Public Class BramevanMain
    Inherits System.Windows.Forms.Form

    Private startAngle As Double = -360
    Private sweepAngle As Double = 0
    Private WedgeColor As Color = Color.Red
    Private CircleColor As Color = Color.Black


    Private GenTextBox As New TextBox
    Private CompClass As Integer = 4

    Private X As Single = 273.16
    Private Y As Single = 2.8808

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are freed only on explicit disposal and only when a container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs even if component disposal throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
