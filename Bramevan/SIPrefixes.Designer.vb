<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SIPrefixes
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SIPrefixes))
        Me.cmdOK = New System.Windows.Forms.Button
        Me.txtPrefix = New System.Windows.Forms.TextBox
        Me.lblzPrefix = New System.Windows.Forms.Label
        Me.lblzValue = New System.Windows.Forms.Label
        Me.lblzExponent = New System.Windows.Forms.Label
        Me.lblzName = New System.Windows.Forms.Label
        Me.lblzSymbol = New System.Windows.Forms.Label
        Me.txtValue = New System.Windows.Forms.TextBox
        Me.txtName = New System.Windows.Forms.TextBox
        Me.txtSymbol = New System.Windows.Forms.TextBox
        Me.txtExponent = New System.Windows.Forms.TextBox
        Me.lblzTitle = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'cmdOK
        Me.cmdOK.Location = New System.Drawing.Point(330, 362)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 0
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        'txtPrefix
        Me.txtPrefix.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPrefix.Location = New System.Drawing.Point(51, 73)
        Me.txtPrefix.Multiline = True
        Me.txtPrefix.Name = "txtPrefix"
        Me.txtPrefix.ReadOnly = True
        Me.txtPrefix.Size = New System.Drawing.Size(66, 269)
        Me.txtPrefix.TabIndex = 1
        Me.txtPrefix.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'lblzPrefix
        Me.lblzPrefix.AutoSize = True
        Me.lblzPrefix.Location = New System.Drawing.Point(69, 40)
        Me.lblzPrefix.Name = "lblzPrefix"
        Me.lblzPrefix.Size = New System.Drawing.Size(33, 13)
        Me.lblzPrefix.TabIndex = 2
        Me.lblzPrefix.Text = "Prefix"
        'lblzValue
        Me.lblzValue.AutoSize = True
        Me.lblzValue.Location = New System.Drawing.Point(190, 40)
        Me.lblzValue.Name = "lblzValue"
        Me.lblzValue.Size = New System.Drawing.Size(34, 13)
        Me.lblzValue.TabIndex = 3
        Me.lblzValue.Text = "Value"
        'lblzExponent
        Me.lblzExponent.AutoSize = True
        Me.lblzExponent.Location = New System.Drawing.Point(353, 40)
        Me.lblzExponent.Name = "lblzExponent"
        Me.lblzExponent.Size = New System.Drawing.Size(52, 13)
        Me.lblzExponent.TabIndex = 4
        Me.lblzExponent.Text = "Exponent"
        'lblzName
        Me.lblzName.AutoSize = True
        Me.lblzName.Location = New System.Drawing.Point(484, 40)
        Me.lblzName.Name = "lblzName"
        Me.lblzName.Size = New System.Drawing.Size(35, 13)
        Me.lblzName.TabIndex = 5
        Me.lblzName.Text = "Name"
        'lblzSymbol
        Me.lblzSymbol.AutoSize = True
        Me.lblzSymbol.Location = New System.Drawing.Point(608, 40)
        Me.lblzSymbol.Name = "lblzSymbol"
        Me.lblzSymbol.Size = New System.Drawing.Size(41, 13)
        Me.lblzSymbol.TabIndex = 6
        Me.lblzSymbol.Text = "Symbol"
        'txtValue
        Me.txtValue.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtValue.Location = New System.Drawing.Point(140, 73)
        Me.txtValue.Multiline = True
        Me.txtValue.Name = "txtValue"
        Me.txtValue.ReadOnly = True
        Me.txtValue.Size = New System.Drawing.Size(191, 269)
        Me.txtValue.TabIndex = 7
        'txtName
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtName.Location = New System.Drawing.Point(484, 73)
        Me.txtName.Multiline = True
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(105, 269)
        Me.txtName.TabIndex = 8
        'txtSymbol
        Me.txtSymbol.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSymbol.Location = New System.Drawing.Point(602, 73)
        Me.txtSymbol.Multiline = True
        Me.txtSymbol.Name = "txtSymbol"
        Me.txtSymbol.ReadOnly = True
        Me.txtSymbol.Size = New System.Drawing.Size(54, 269)
        Me.txtSymbol.TabIndex = 9
        Me.txtSymbol.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'txtExponent
        Me.txtExponent.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtExponent.Location = New System.Drawing.Point(363, 73)
        Me.txtExponent.Multiline = True
        Me.txtExponent.Name = "txtExponent"
        Me.txtExponent.ReadOnly = True
        Me.txtExponent.Size = New System.Drawing.Size(75, 269)
        Me.txtExponent.TabIndex = 10
        'lblzTitle
        Me.lblzTitle.AutoSize = True
        Me.lblzTitle.Location = New System.Drawing.Point(239, 16)
        Me.lblzTitle.Name = "lblzTitle"
        Me.lblzTitle.Size = New System.Drawing.Size(39, 13)
        Me.lblzTitle.TabIndex = 11
        Me.lblzTitle.Text = "Label1"
        'PictureBox1
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(624, 245)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 12)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        'SIPrefixes
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(737, 405)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblzTitle)
        Me.Controls.Add(Me.txtExponent)
        Me.Controls.Add(Me.txtSymbol)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.txtValue)
        Me.Controls.Add(Me.lblzSymbol)
        Me.Controls.Add(Me.lblzName)
        Me.Controls.Add(Me.lblzExponent)
        Me.Controls.Add(Me.lblzValue)
        Me.Controls.Add(Me.lblzPrefix)
        Me.Controls.Add(Me.txtPrefix)
        Me.Controls.Add(Me.cmdOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "SIPrefixes"
        Me.ShowInTaskbar = False
        Me.Text = "SI Prefixes"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents txtPrefix As System.Windows.Forms.TextBox
    Friend WithEvents lblzPrefix As System.Windows.Forms.Label
    Friend WithEvents lblzValue As System.Windows.Forms.Label
    Friend WithEvents lblzExponent As System.Windows.Forms.Label
    Friend WithEvents lblzName As System.Windows.Forms.Label
    Friend WithEvents lblzSymbol As System.Windows.Forms.Label
    Friend WithEvents txtValue As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtSymbol As System.Windows.Forms.TextBox
    Friend WithEvents txtExponent As System.Windows.Forms.TextBox
    Friend WithEvents lblzTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
