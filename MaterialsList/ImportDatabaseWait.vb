''' <summary>
''' A wait window that paints its own content: on each paint it draws a black frame round the form
''' and writes FormText in 16-point Arial at (50, 50).
''' </summary>
Public Class ImportDatabaseWait

    Private m_FormText As String = "Importing Records - Please Wait"


    Public Property FormText() As String
        Get
            FormText = m_FormText
        End Get
        Set(ByVal Value As String)
            m_FormText = Value
        End Set
    End Property

    Private Sub ImportDatabaseWait_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Paint runs on every redraw, so the pen, font and brush are created and disposed each time. A
    ''' change to FormText appears only at the next repaint.
    ''' </summary>
    Private Sub ImportDatabaseWait_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

        Dim graphicsObj As Graphics = e.Graphics
        Dim myPen As New Pen(Color.Black, 5)

        graphicsObj.DrawRectangle(myPen, 0, 0, Me.Width, Me.Height)

        Dim NewFont As New Drawing.Font("Arial", 16)
        Dim myBrush As New SolidBrush(Color.Black)

        graphicsObj.DrawString(m_FormText, NewFont, myBrush, 50.0F, 50.0F)
        myPen.Dispose()
        NewFont.Dispose()
        myBrush.Dispose()

    End Sub

End Class
