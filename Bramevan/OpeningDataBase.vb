''' <summary>
''' Shows a waiting window whose caption text and vertical position are set before it loads; Load
''' applies the stored top, and every repaint draws a thick black frame and the caption.
''' </summary>
Public Class OpeningDataBase
    Private m_FormText As String = "Opening Database - Please Wait"
    Private m_TopPosition As Integer
    Private m_LeftPosition As Integer


    Public Property FormText() As String
        Get
            Return m_FormText
        End Get
        Set(ByVal Value As String)
            m_FormText = Value
        End Set
    End Property
    ''' <summary>
    ''' Read only in the Load handler, so it must be set before the window loads to have any effect.
    ''' </summary>
    Public Property TopPosition() As Integer
        Get
            Return m_TopPosition
        End Get
        Set(ByVal Value As Integer)
            m_TopPosition = Value
        End Set
    End Property
    Public Property LeftPosition() As Integer
        Get
            Return m_LeftPosition
        End Get
        Set(ByVal Value As Integer)
            m_LeftPosition = Value
        End Set
    End Property
    Private Sub OpeningDataBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Top = m_TopPosition

    End Sub
    Private Sub OpeningDataBase_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        With e.Graphics
            Dim rectPen As New Pen(Color.Black, 5)
            ' The pen is centred on the rectangle's path, so part of the frame's thickness at the
            ' edges falls outside the drawn area.
            .DrawRectangle(rectPen, 0, 0, Me.Width, Me.Height)
            Dim titleFont As New System.Drawing.Font("Arial", 16)
            Dim blackBrush As New SolidBrush(Color.Black)
            .DrawString(m_FormText, titleFont, blackBrush, 50, 50)
            ' The pen, font and brush are created anew on every paint, so each is disposed here.
            rectPen.Dispose()
            titleFont.Dispose()
            blackBrush.Dispose()
        End With
    End Sub



End Class
