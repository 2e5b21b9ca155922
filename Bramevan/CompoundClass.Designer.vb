<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CompoundClass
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CompoundClass))
        Me.gpClass1 = New System.Windows.Forms.GroupBox
        Me.lblClass1 = New System.Windows.Forms.Label
        Me.gpclass2 = New System.Windows.Forms.GroupBox
        Me.lblClass2 = New System.Windows.Forms.Label
        Me.cmdOK = New System.Windows.Forms.Button
        Me.gpclass3 = New System.Windows.Forms.GroupBox
        Me.lblClass3 = New System.Windows.Forms.Label
        Me.gpclass4 = New System.Windows.Forms.GroupBox
        Me.lblClass4 = New System.Windows.Forms.Label
        Me.gpclass8 = New System.Windows.Forms.GroupBox
        Me.lblClass8 = New System.Windows.Forms.Label
        Me.gpclass7 = New System.Windows.Forms.GroupBox
        Me.lblClass7 = New System.Windows.Forms.Label
        Me.gpclass6 = New System.Windows.Forms.GroupBox
        Me.lblClass6 = New System.Windows.Forms.Label
        Me.gpclass5 = New System.Windows.Forms.GroupBox
        Me.lblClass5 = New System.Windows.Forms.Label
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdHelpOnCompClasses = New System.Windows.Forms.Button
        Me.gpClass1.SuspendLayout()
        Me.gpclass2.SuspendLayout()
        Me.gpclass3.SuspendLayout()
        Me.gpclass4.SuspendLayout()
        Me.gpclass8.SuspendLayout()
        Me.gpclass7.SuspendLayout()
        Me.gpclass6.SuspendLayout()
        Me.gpclass5.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpClass1
        '
        Me.gpClass1.Controls.Add(Me.lblClass1)
        Me.gpClass1.Location = New System.Drawing.Point(17, 17)
        Me.gpClass1.Name = "gpClass1"
        Me.gpClass1.Size = New System.Drawing.Size(140, 169)
        Me.gpClass1.TabIndex = 0
        Me.gpClass1.TabStop = False
        Me.gpClass1.Tag = "1"
        '
        'lblClass1
        '
        Me.lblClass1.AutoSize = True
        Me.lblClass1.Location = New System.Drawing.Point(8, 20)
        Me.lblClass1.Name = "lblClass1"
        Me.lblClass1.Size = New System.Drawing.Size(48, 13)
        Me.lblClass1.TabIndex = 0
        Me.lblClass1.Text = "lblClass1"
        '
        'gpclass2
        '
        Me.gpclass2.Controls.Add(Me.lblClass2)
        Me.gpclass2.Location = New System.Drawing.Point(177, 17)
        Me.gpclass2.Name = "gpclass2"
        Me.gpclass2.Size = New System.Drawing.Size(140, 169)
        Me.gpclass2.TabIndex = 2
        Me.gpclass2.TabStop = False
        Me.gpclass2.Tag = "2"
        '
        'lblClass2
        '
        Me.lblClass2.AutoSize = True
        Me.lblClass2.Location = New System.Drawing.Point(8, 20)
        Me.lblClass2.Name = "lblClass2"
        Me.lblClass2.Size = New System.Drawing.Size(48, 13)
        Me.lblClass2.TabIndex = 0
        Me.lblClass2.Text = "lblClass2"
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(158, 427)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(84, 23)
        Me.cmdOK.TabIndex = 2
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'gpclass3
        '
        Me.gpclass3.Controls.Add(Me.lblClass3)
        Me.gpclass3.Location = New System.Drawing.Point(335, 17)
        Me.gpclass3.Name = "gpclass3"
        Me.gpclass3.Size = New System.Drawing.Size(140, 169)
        Me.gpclass3.TabIndex = 3
        Me.gpclass3.TabStop = False
        Me.gpclass3.Tag = "3"
        '
        'lblClass3
        '
        Me.lblClass3.AutoSize = True
        Me.lblClass3.Location = New System.Drawing.Point(8, 20)
        Me.lblClass3.Name = "lblClass3"
        Me.lblClass3.Size = New System.Drawing.Size(48, 13)
        Me.lblClass3.TabIndex = 0
        Me.lblClass3.Text = "lblClass3"
        '
        'gpclass4
        '
        Me.gpclass4.Controls.Add(Me.lblClass4)
        Me.gpclass4.Location = New System.Drawing.Point(492, 17)
        Me.gpclass4.Name = "gpclass4"
        Me.gpclass4.Size = New System.Drawing.Size(140, 169)
        Me.gpclass4.TabIndex = 4
        Me.gpclass4.TabStop = False
        Me.gpclass4.Tag = "4"
        '
        'lblClass4
        '
        Me.lblClass4.AutoSize = True
        Me.lblClass4.Location = New System.Drawing.Point(8, 20)
        Me.lblClass4.Name = "lblClass4"
        Me.lblClass4.Size = New System.Drawing.Size(48, 13)
        Me.lblClass4.TabIndex = 0
        Me.lblClass4.Text = "lblClass4"
        '
        'gpclass8
        '
        Me.gpclass8.Controls.Add(Me.lblClass8)
        Me.gpclass8.Location = New System.Drawing.Point(492, 218)
        Me.gpclass8.Name = "gpclass8"
        Me.gpclass8.Size = New System.Drawing.Size(140, 169)
        Me.gpclass8.TabIndex = 8
        Me.gpclass8.TabStop = False
        Me.gpclass8.Tag = "8"
        '
        'lblClass8
        '
        Me.lblClass8.AutoSize = True
        Me.lblClass8.Location = New System.Drawing.Point(8, 20)
        Me.lblClass8.Name = "lblClass8"
        Me.lblClass8.Size = New System.Drawing.Size(48, 13)
        Me.lblClass8.TabIndex = 0
        Me.lblClass8.Text = "lblClass8"
        '
        'gpclass7
        '
        Me.gpclass7.Controls.Add(Me.lblClass7)
        Me.gpclass7.Location = New System.Drawing.Point(335, 218)
        Me.gpclass7.Name = "gpclass7"
        Me.gpclass7.Size = New System.Drawing.Size(140, 169)
        Me.gpclass7.TabIndex = 7
        Me.gpclass7.TabStop = False
        Me.gpclass7.Tag = "7"
        '
        'lblClass7
        '
        Me.lblClass7.AutoSize = True
        Me.lblClass7.Location = New System.Drawing.Point(8, 20)
        Me.lblClass7.Name = "lblClass7"
        Me.lblClass7.Size = New System.Drawing.Size(48, 13)
        Me.lblClass7.TabIndex = 0
        Me.lblClass7.Text = "lblClass7"
        '
        'gpclass6
        '
        Me.gpclass6.Controls.Add(Me.lblClass6)
        Me.gpclass6.Location = New System.Drawing.Point(177, 218)
        Me.gpclass6.Name = "gpclass6"
        Me.gpclass6.Size = New System.Drawing.Size(140, 169)
        Me.gpclass6.TabIndex = 6
        Me.gpclass6.TabStop = False
        Me.gpclass6.Tag = "6"
        '
        'lblClass6
        '
        Me.lblClass6.AutoSize = True
        Me.lblClass6.Location = New System.Drawing.Point(8, 20)
        Me.lblClass6.Name = "lblClass6"
        Me.lblClass6.Size = New System.Drawing.Size(48, 13)
        Me.lblClass6.TabIndex = 0
        Me.lblClass6.Text = "lblClass6"
        '
        'gpclass5
        '
        Me.gpclass5.Controls.Add(Me.lblClass5)
        Me.gpclass5.Location = New System.Drawing.Point(17, 218)
        Me.gpclass5.Name = "gpclass5"
        Me.gpclass5.Size = New System.Drawing.Size(140, 169)
        Me.gpclass5.TabIndex = 5
        Me.gpclass5.TabStop = False
        Me.gpclass5.Tag = "5"
        '
        'lblClass5
        '
        Me.lblClass5.AutoSize = True
        Me.lblClass5.Location = New System.Drawing.Point(8, 20)
        Me.lblClass5.Name = "lblClass5"
        Me.lblClass5.Size = New System.Drawing.Size(48, 13)
        Me.lblClass5.TabIndex = 0
        Me.lblClass5.Text = "lblClass5"
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(248, 427)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 9
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdHelpOnCompClasses
        '
        Me.cmdHelpOnCompClasses.Location = New System.Drawing.Point(329, 427)
        Me.cmdHelpOnCompClasses.Name = "cmdHelpOnCompClasses"
        Me.cmdHelpOnCompClasses.Size = New System.Drawing.Size(165, 23)
        Me.cmdHelpOnCompClasses.TabIndex = 10
        Me.cmdHelpOnCompClasses.Text = "&Help On Compound Classes"
        Me.cmdHelpOnCompClasses.UseVisualStyleBackColor = True
        '
        'CompoundClass
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(652, 470)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdHelpOnCompClasses)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.gpclass8)
        Me.Controls.Add(Me.gpclass7)
        Me.Controls.Add(Me.gpclass6)
        Me.Controls.Add(Me.gpclass5)
        Me.Controls.Add(Me.gpclass4)
        Me.Controls.Add(Me.gpclass3)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.gpclass2)
        Me.Controls.Add(Me.gpClass1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CompoundClass"
        Me.ShowInTaskbar = False
        Me.Text = "Compound Classes"
        Me.gpClass1.ResumeLayout(False)
        Me.gpClass1.PerformLayout()
        Me.gpclass2.ResumeLayout(False)
        Me.gpclass2.PerformLayout()
        Me.gpclass3.ResumeLayout(False)
        Me.gpclass3.PerformLayout()
        Me.gpclass4.ResumeLayout(False)
        Me.gpclass4.PerformLayout()
        Me.gpclass8.ResumeLayout(False)
        Me.gpclass8.PerformLayout()
        Me.gpclass7.ResumeLayout(False)
        Me.gpclass7.PerformLayout()
        Me.gpclass6.ResumeLayout(False)
        Me.gpclass6.PerformLayout()
        Me.gpclass5.ResumeLayout(False)
        Me.gpclass5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpClass1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblClass1 As System.Windows.Forms.Label
    Friend WithEvents gpclass2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblClass2 As System.Windows.Forms.Label
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents gpclass3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblClass3 As System.Windows.Forms.Label
    Friend WithEvents gpclass4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblClass4 As System.Windows.Forms.Label
    Friend WithEvents gpclass8 As System.Windows.Forms.GroupBox
    Friend WithEvents lblClass8 As System.Windows.Forms.Label
    Friend WithEvents gpclass7 As System.Windows.Forms.GroupBox
    Friend WithEvents lblClass7 As System.Windows.Forms.Label
    Friend WithEvents gpclass6 As System.Windows.Forms.GroupBox
    Friend WithEvents lblClass6 As System.Windows.Forms.Label
    Friend WithEvents gpclass5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblClass5 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdHelpOnCompClasses As System.Windows.Forms.Button
End Class
