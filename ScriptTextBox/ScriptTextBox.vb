' A user control that wraps a RichTextBox (txtTextBox), formats digits as smaller, lowered
' characters as they are typed, and shows a picture (picDataIndicator) when the text is wider than
' the box. Most properties forward to the inner box and read its current value back on Get, and
' several inner events are re-raised under this control's own shadowed events. Key handling runs
' in order: KeyDown records whether Control or Alt is held, then KeyPress calls SubscriptNumbers
' to set the selection font before the character goes in. TextPasted and
' ConvertSelectedToSubscript apply the same formatting to an existing range one character at a
' time. The inner TextChanged handler, which OnResize and Load also call, recomputes whether the
' indicator is visible.
Option Strict On
Public Class ScriptTextBox
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' Set to True only while InitializeComponent runs in the constructor.
    ''' </summary>
    Public InitializingControl As Boolean

    Sub New()
        MyBase.New()
        InitializingControl = True
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        InitializingControl = False
        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Backing fields for the forwarding properties. Most getters refresh them from txtTextBox
    ''' before returning, so they hold the last value read or written rather than separate state.
    ''' </summary>
    Private m_Text As String
    Private m_RTFText As String
    Private m_BackColor As Color = Color.White
    Private m_ForeColor As Color = Color.Black
    Private m_SelectionStart As Integer
    Private m_SelectionLength As Integer
    Private m_SelectedText As String
    Private m_EnableSubscripts As Boolean = True
    Private m_SelectionCharOffset As Integer
    ''' <summary>
    ''' SelectionFontSize's getter returns this stored value; it is not read back from the box.
    ''' </summary>
    Private m_SelectionFontSize As Single = 8.25
    Private m_SubscriptFontOffset As Integer = -4
    Private m_SubscriptFontSize As Single = 7
    Private m_SubscriptWidthAdjust As Single = 0.8
    Private m_MaxLength As Integer = System.Int32.MaxValue
    Private m_ReadOnlyText As Boolean = False
    ''' <summary>
    ''' Matches picDataIndicator.Visible after each TextChanged pass.
    ''' </summary>
    Private m_DataIndicatorVisible As Boolean
    Public Event DataIndicator_Click(ByVal sender As Object, ByVal e As EventArgs)
    Public Event DataIndicatorVisibleStatus_Change(ByVal sender As Object, ByVal e As EventArgs)
    ''' <summary>
    ''' Set by KeyDown and read by SubscriptNumbers during the following KeyPress.
    ''' </summary>
    Private m_ControlOrAltKeyDown As Boolean
    ''' <summary>
    ''' True only while TextPasted runs, so SubscriptNumbers skips its modifier-key exit for pasted
    ''' text.
    ''' </summary>
    Private m_TextBeingPasted As Boolean = False
    ''' <summary>
    ''' Set by the inner TextChanged handler. The RTF setter clears it first to learn whether
    ''' assigning Rtf raised TextChanged.
    ''' </summary>
    Private m_TextChangedRaised As Boolean
    ''' <summary>
    ''' The fonts that SubscriptNumbers gives the selection, built again only when the box's font
    ''' name or the size changes, not on every key.
    ''' </summary>
    Private m_SubscriptFont As Font
    Private m_NormalFont As Font
    ''' <summary>
    ''' True only while the Load handler makes its first indicator check.
    ''' </summary>
    Public ControlLoading As Boolean

    <System.ComponentModel.Description("The text contained in the control."), System.ComponentModel.DefaultValue("SubscriptTextBox")> Public Property TextProp() As String
        Get
            m_Text = txtTextBox.Text
            Return m_Text
        End Get
        Set(ByVal Value As String)
            m_Text = Value
            txtTextBox.Text = m_Text
        End Set
    End Property

    Public Shadows Property Text() As String
        Get
            m_Text = txtTextBox.Text
            Return m_Text
        End Get
        Set(ByVal Value As String)
            m_Text = Value
            txtTextBox.Text = m_Text
        End Set
    End Property

    Public Property RTF() As String
        Get
            m_RTFText = txtTextBox.Rtf
            Return m_RTFText
        End Get
        Set(ByVal Value As String)
            m_RTFText = Value
            ' Cleared before the assignment so listeners hear TextChanged once: either the inner
            ' handler fires during the assignment or the setter raises the event itself.
            m_TextChangedRaised = False
            txtTextBox.Rtf = m_RTFText
            ' Mono's RichTextBox raises no TextChanged when its Rtf is set.
            If Not m_TextChangedRaised Then RaiseEvent TextChanged(Me, EventArgs.Empty)
        End Set
    End Property

    Public Shadows Property BackColor() As System.Drawing.Color
        Get
            m_BackColor = txtTextBox.BackColor
            Return m_BackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)

            m_BackColor = Value
            ' Both the user control and the inner box get the color, but the getter reads it back
            ' from the inner box only.
            MyBase.BackColor = Value
            txtTextBox.BackColor = Value
        End Set
    End Property
    Public Shadows Property ForeColor() As System.Drawing.Color
        Get
            m_ForeColor = txtTextBox.ForeColor
            Return m_ForeColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            m_ForeColor = Value
            MyBase.ForeColor = Value
            txtTextBox.ForeColor = Value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> Public Overloads Property SelectionStart() As Integer
        Get
            m_SelectionStart = txtTextBox.SelectionStart
            Return m_SelectionStart
        End Get
        Set(ByVal Value As Integer)
            m_SelectionStart = Value
            txtTextBox.SelectionStart = Value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> Public Overloads Property SelectionLength() As Integer
        Get
            m_SelectionLength = txtTextBox.SelectionLength
            Return m_SelectionLength
        End Get
        Set(ByVal Value As Integer)
            m_SelectionLength = Value
            txtTextBox.SelectionLength = Value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> Public Overloads Property SelectedText() As String
        Get
            m_SelectedText = txtTextBox.SelectedText
            Return m_SelectedText
        End Get
        Set(ByVal Value As String)
            m_SelectedText = Value
            ' m_SelectedText keeps Nothing, but the box receives an empty string, so assigning
            ' Nothing deletes the selected text.
            If Value Is Nothing Then Value = ""
            txtTextBox.SelectedText = Value
        End Set
    End Property

    <System.ComponentModel.Category("Subscript Handling"), System.ComponentModel.Description("Enables subscripted numbers for molecular formula presentation format.")> Public Property EnableSubscripts() As Boolean
        Get
            Return m_EnableSubscripts
        End Get
        Set(ByVal Value As Boolean)
            m_EnableSubscripts = Value
        End Set
    End Property

    <System.ComponentModel.Description("the amount the text is lowered to create a subscript."), System.ComponentModel.Category("Subscript Handling")> Public Property SelectionCharOffset() As Integer
        Get
            m_SelectionCharOffset = txtTextBox.SelectionCharOffset
            Return m_SelectionCharOffset
        End Get
        Set(ByVal Value As Integer)
            m_SelectionCharOffset = Value
            txtTextBox.SelectionCharOffset = Value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)> Public Property SelectionFontSize() As Single
        Get
            Return m_SelectionFontSize
        End Get
        Set(ByVal Value As Single)
            ' A size of zero is replaced. Setting 0 stores 9.75 and gives the selection a
            ' 9.75-point font in the box's font family, while setting 12 gives 12 points.
            If Value = 0 Then Value = 9.75
            m_SelectionFontSize = Value
            txtTextBox.SelectionFont = New Font(txtTextBox.Font.Name, m_SelectionFontSize)
        End Set
    End Property

    <System.ComponentModel.Description("Affects the vertical position of the text i.e., -values down(subscript) +values up(superscript)."), System.ComponentModel.Category("Subscript Handling")> Public Property SubscriptFontOffset() As Integer
        Get
            Return m_SubscriptFontOffset
        End Get
        Set(ByVal Value As Integer)
            m_SubscriptFontOffset = Value
        End Set
    End Property
    <System.ComponentModel.Description("Subscript or Superscript font size."), System.ComponentModel.Category("Subscript Handling")> Public Property SubscriptFontSize() As Single
        Get
            Return m_SubscriptFontSize
        End Get
        Set(ByVal Value As Single)
            m_SubscriptFontSize = Value
        End Set
    End Property

    <System.ComponentModel.Description("Adjustment necessary to diplay indicator flag correctly due to script font being smaller. If the flag appears too soon increase value."), System.ComponentModel.Category("Subscript Handling")> Public Property SubscriptWidthAdjust() As Single
        Get
            Return m_SubscriptWidthAdjust
        End Get
        Set(ByVal Value As Single)
            m_SubscriptWidthAdjust = Value
        End Set
    End Property

    <System.ComponentModel.Description("Maximum number of charaters the box will accept.")> Public Overloads Property MaxLength() As Integer
        Get
            Return m_MaxLength
        End Get
        Set(ByVal Value As Integer)
            m_MaxLength = Value
            txtTextBox.MaxLength = Value
        End Set
    End Property

    <System.ComponentModel.Description("Returns/sets a value indicating whether the contents in the ScriptTextBox control can be edited.")> Public Overloads Property ReadOnlyText() As Boolean
        Get
            Return m_ReadOnlyText
        End Get
        Set(ByVal Value As Boolean)
            m_ReadOnlyText = Value
            txtTextBox.ReadOnly = Value
        End Set
    End Property

    Public Property DataIndicatorVisible() As Boolean
        Get
            Return m_DataIndicatorVisible
        End Get
        Set(ByVal Value As Boolean)
            ' Only the flag changes; the next TextChanged pass recomputes it from the text width
            ' and overwrites this value.
            m_DataIndicatorVisible = Value
        End Set
    End Property

    Public Sub DataIndicatorClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDataIndicator.Click
        ' Clicks are forwarded only while the picture is shown.
        If Me.picDataIndicator.Visible Then RaiseEvent DataIndicator_Click(Me, e)
    End Sub

    Public Event GotFocusSTB(ByVal sender As Object, ByVal e As EventArgs)


    Private Sub txtTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTextBox.GotFocus
        RaiseEvent GotFocusSTB(Me, e)
    End Sub


    Public Shadows Event TextChanged(ByVal sender As Object, ByVal e As EventArgs)


    Private Sub txtTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTextBox.TextChanged
        ' Records that the inner box raised TextChanged, for the check in the RTF setter.
        m_TextChangedRaised = True
        ' DoEvents processes queued window messages before listeners are notified, so other events
        ' may run at this point.
        System.Windows.Forms.Application.DoEvents()
        RaiseEvent TextChanged(Me, e)

        Dim Graphic As System.Drawing.Graphics
        Graphic = txtTextBox.CreateGraphics()
        ' Text drawn in the smaller subscript font is narrower than the normal-font measure, so
        ' the measure is reduced by SubscriptWidthAdjust per character. Example: 20 characters at
        ' the default 0.8 gives 16, and a measured width of 130 becomes 114. A box 110 wide then
        ' shows the indicator, while one 120 wide hides it.
        Dim MiscAdjust As Single = m_SubscriptWidthAdjust * txtTextBox.TextLength
        ' The previous state, compared at the end so DataIndicatorVisibleStatus_Change fires only
        ' when visibility flips.
        Dim tmpVisible As Boolean = m_DataIndicatorVisible

        If txtTextBox.Width <= Graphic.MeasureString(txtTextBox.Text, txtTextBox.Font).Width - MiscAdjust Then
            picDataIndicator.Visible = True
            m_DataIndicatorVisible = True
        Else
            picDataIndicator.Visible = False
            m_DataIndicatorVisible = False
        End If

        Graphic.Dispose()

        If tmpVisible <> m_DataIndicatorVisible Then RaiseEvent DataIndicatorVisibleStatus_Change(Me, e)
    End Sub

    Public Shadows Event Leave(ByVal sender As Object, ByVal e As EventArgs)


    Private Sub txtTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTextBox.Leave
        RaiseEvent Leave(Me, e)

    End Sub

    Private Sub txtTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtTextBox.KeyDown
        ' Set on every key down, so the flag reflects the modifiers held at the most recent
        ' KeyDown. It stays set until another key goes down without them.
        If (e.Control Or e.Alt) Then
            m_ControlOrAltKeyDown = True
        Else
            m_ControlOrAltKeyDown = False
        End If
    End Sub

    Private Sub txtTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTextBox.KeyPress
        ' KeyPress fires before the character is inserted, so the typed character takes the font
        ' set here on the empty selection.
        SubscriptNumbers(Asc(e.KeyChar), txtTextBox)
    End Sub

    Public Sub TextPasted(ByVal intSelectionStart As Integer, ByVal intSelectionLength As Integer)
        ' A paste made with a Control shortcut leaves m_ControlOrAltKeyDown set. This flag keeps
        ' SubscriptNumbers from exiting early during the conversion.
        m_TextBeingPasted = True

        ConvertSelectedToSubscript(intSelectionStart, intSelectionLength, txtTextBox)

        m_TextBeingPasted = False
    End Sub
    Private Sub txtTextBox_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTextBox.SelectionChanged
        ' Keeps the cached fields in step with the user's selection; the public getters still read
        ' the box directly.
        m_SelectionLength = txtTextBox.SelectionLength
        m_SelectionStart = txtTextBox.SelectionStart
        m_SelectedText = txtTextBox.SelectedText
    End Sub

    Public Sub ConvertSelectedToSubscript(ByVal intSelectionStart As Integer, ByVal intSelectionLength As Integer, ByVal RTFBox As System.Windows.Forms.RichTextBox)
        ' Each character in the range is selected on its own and given digit or normal formatting.
        ' Example: start 3 with length 2 visits positions 3 and 4 and leaves the caret at 5. A
        ' length of 0 runs no iterations and only moves the caret to the start.
        For i As Integer = intSelectionStart To intSelectionStart + intSelectionLength - 1
            RTFBox.SelectionStart = i
            RTFBox.SelectionLength = 1
            SubscriptNumbers(Asc(RTFBox.SelectedText), RTFBox)
        Next
        ' The caret is left just after the range, in the box that was converted.
        RTFBox.SelectionStart = intSelectionStart + intSelectionLength
        RTFBox.SelectionLength = 0
    End Sub
    Private Sub SubscriptNumbers(ByVal intKeyCharASCValue As Integer, ByVal RTFBox As System.Windows.Forms.RichTextBox)
        ' With subscripts disabled, the selection's formatting is left as it is.
        If m_EnableSubscripts = False Then Exit Sub

        'following lines override text to subscript handling whenever control keys are
        'pressed so that underline, control-c, control-x, etc will work...
        If m_ControlOrAltKeyDown And Not m_TextBeingPasted And intKeyCharASCValue <> 122 Then Exit Sub

        ' Reached only when no Control or Alt key was down, or when text is being pasted, or when
        ' the character code is 122. Digits 0 to 9 get the subscript font and offset. Every other
        ' character gets the normal font at the inner box's size, with no offset.
        If intKeyCharASCValue >= Asc("0") And intKeyCharASCValue <= Asc("9") Then
            'sets a subscript text output style as numbers are entered.
            If m_SubscriptFont Is Nothing OrElse m_SubscriptFont.Name <> RTFBox.Font.Name OrElse m_SubscriptFont.Size <> m_SubscriptFontSize Then m_SubscriptFont = New Font(RTFBox.Font.Name, m_SubscriptFontSize)
            RTFBox.SelectionFont = m_SubscriptFont
            ' A negative offset lowers the character, so the default of -4 lowers it by four
            ' pixels.
            RTFBox.SelectionCharOffset = m_SubscriptFontOffset
        Else
            'resets to normal text output font style
            If m_NormalFont Is Nothing OrElse m_NormalFont.Name <> RTFBox.Font.Name OrElse m_NormalFont.Size <> txtTextBox.Font.Size Then m_NormalFont = New Font(RTFBox.Font.Name, txtTextBox.Font.Size)
            RTFBox.SelectionFont = m_NormalFont
            ' An offset of 0 puts following characters back on the baseline.
            RTFBox.SelectionCharOffset = 0
        End If
    End Sub

    Public Shadows Event Click(ByVal sender As Object, ByVal e As EventArgs)


    Private Sub txtTextBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTextBox.Click
        RaiseEvent Click(Me, e)

    End Sub

    Public Sub SelectAll()
        txtTextBox.SelectAll()
    End Sub


    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        Dim pt As Point
        MyBase.OnResize(e)
        ' The control's height is locked to the inner box's height and its width is passed to the
        ' box. The indicator then sits at the box's bottom-right corner. Example: a box 200 wide
        ' and 20 high at 0,0 with a 16 by 16 picture puts the picture at 184,4.
        Me.Height = txtTextBox.Height
        txtTextBox.Width = Me.Width
        pt.X = txtTextBox.Left + (txtTextBox.Width - picDataIndicator.Width)
        pt.Y = txtTextBox.Top + (txtTextBox.Height - picDataIndicator.Height)
        picDataIndicator.Location = pt

        ' Re-runs the width check for the new size. This also raises TextChanged to listeners even
        ' though the text did not change.
        txtTextBox_TextChanged(txtTextBox, e)
    End Sub

    Protected Overrides Sub OnForeColorChanged(ByVal e As System.EventArgs)
        MyBase.OnForeColorChanged(e)
        ' Keeps the inner box in step when the base ForeColor changes without going through the
        ' shadowed property.
        txtTextBox.ForeColor = MyBase.ForeColor
    End Sub
    Private Sub ScriptTextBox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ControlLoading = True
        ' Make the background color of the image transparent.
        Dim b As Bitmap = CType(picDataIndicator.Image, Bitmap)

        b.MakeTransparent()
        Me.picDataIndicator.Image = b
        ' Runs the width check once at load so the indicator starts in the right state. The sender
        ' passed is this control rather than txtTextBox, and the handler does not read it.
        txtTextBox_TextChanged(Me, e)
        ControlLoading = False
    End Sub
End Class
