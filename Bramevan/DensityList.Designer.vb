<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DensityList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DensityList))
        Me.picWeightIcon = New System.Windows.Forms.PictureBox
        Me.picVolumeIcon = New System.Windows.Forms.PictureBox
        Me.cmdOK = New System.Windows.Forms.Button
        Me.cmdCalc = New System.Windows.Forms.Button
        Me.cmdClear = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.txtDensity = New System.Windows.Forms.TextBox
        Me.lblzDensity = New System.Windows.Forms.Label
        Me.lblCompoundName = New System.Windows.Forms.Label
        Me.lblzWeight = New System.Windows.Forms.Label
        Me.txtWeight = New System.Windows.Forms.TextBox
        Me.lblzVolume = New System.Windows.Forms.Label
        Me.txtVolume = New System.Windows.Forms.TextBox
        Me.lblzDensitiesAt20Deg = New System.Windows.Forms.Label
        Me.lblzCompound_Dens = New System.Windows.Forms.Label
        Me.lstCompoundDensityList = New System.Windows.Forms.ComboBox
        Me.chkCopyToWeight = New System.Windows.Forms.CheckBox
        Me.chkCopyToVolume = New System.Windows.Forms.CheckBox
        Me.lblzCompoundName = New System.Windows.Forms.Label
        Me.lblInputWeight = New System.Windows.Forms.Label
        Me.lblInputVolume = New System.Windows.Forms.Label
        CType(Me.picWeightIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picVolumeIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picWeightIcon
        '
        Me.picWeightIcon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picWeightIcon.Image = CType(resources.GetObject("picWeightIcon.Image"), System.Drawing.Image)
        Me.picWeightIcon.Location = New System.Drawing.Point(47, 31)
        Me.picWeightIcon.Name = "picWeightIcon"
        Me.picWeightIcon.Size = New System.Drawing.Size(34, 34)
        Me.picWeightIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picWeightIcon.TabIndex = 0
        Me.picWeightIcon.TabStop = False
        '
        'picVolumeIcon
        '
        Me.picVolumeIcon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picVolumeIcon.Image = CType(resources.GetObject("picVolumeIcon.Image"), System.Drawing.Image)
        Me.picVolumeIcon.Location = New System.Drawing.Point(47, 92)
        Me.picVolumeIcon.Name = "picVolumeIcon"
        Me.picVolumeIcon.Size = New System.Drawing.Size(34, 34)
        Me.picVolumeIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picVolumeIcon.TabIndex = 1
        Me.picVolumeIcon.TabStop = False
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(134, 31)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 9
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        '
        'cmdCalc
        '
        Me.cmdCalc.Location = New System.Drawing.Point(134, 148)
        Me.cmdCalc.Name = "cmdCalc"
        Me.cmdCalc.Size = New System.Drawing.Size(75, 23)
        Me.cmdCalc.TabIndex = 0
        Me.cmdCalc.Text = "&Calc Vol/Wt"
        Me.cmdCalc.UseVisualStyleBackColor = True
        '
        'cmdClear
        '
        Me.cmdClear.Location = New System.Drawing.Point(134, 109)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(75, 23)
        Me.cmdClear.TabIndex = 7
        Me.cmdClear.Text = "Clea&r"
        Me.cmdClear.UseVisualStyleBackColor = True
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(134, 70)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(75, 23)
        Me.cmdCancel.TabIndex = 8
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'txtDensity
        '
        Me.txtDensity.Location = New System.Drawing.Point(134, 213)
        Me.txtDensity.Name = "txtDensity"
        Me.txtDensity.ReadOnly = True
        Me.txtDensity.Size = New System.Drawing.Size(75, 20)
        Me.txtDensity.TabIndex = 6
        '
        'lblzDensity
        '
        Me.lblzDensity.AutoSize = True
        Me.lblzDensity.Location = New System.Drawing.Point(44, 213)
        Me.lblzDensity.Name = "lblzDensity"
        Me.lblzDensity.Size = New System.Drawing.Size(76, 13)
        Me.lblzDensity.TabIndex = 8
        Me.lblzDensity.Text = "Density (g/mL)"
        '
        'lblCompoundName
        '
        Me.lblCompoundName.AutoSize = True
        Me.lblCompoundName.Location = New System.Drawing.Point(102, 266)
        Me.lblCompoundName.Name = "lblCompoundName"
        Me.lblCompoundName.Size = New System.Drawing.Size(61, 13)
        Me.lblCompoundName.TabIndex = 9
        Me.lblCompoundName.Text = "Compound:"
        '
        'lblzWeight
        '
        Me.lblzWeight.AutoSize = True
        Me.lblzWeight.Location = New System.Drawing.Point(40, 315)
        Me.lblzWeight.Name = "lblzWeight"
        Me.lblzWeight.Size = New System.Drawing.Size(56, 13)
        Me.lblzWeight.TabIndex = 11
        Me.lblzWeight.Text = "Weight (g)"
        '
        'txtWeight
        '
        Me.txtWeight.Location = New System.Drawing.Point(102, 315)
        Me.txtWeight.Name = "txtWeight"
        Me.txtWeight.Size = New System.Drawing.Size(107, 20)
        Me.txtWeight.TabIndex = 2
        Me.txtWeight.Tag = "1"
        '
        'lblzVolume
        '
        Me.lblzVolume.AutoSize = True
        Me.lblzVolume.Location = New System.Drawing.Point(31, 376)
        Me.lblzVolume.Name = "lblzVolume"
        Me.lblzVolume.Size = New System.Drawing.Size(65, 13)
        Me.lblzVolume.TabIndex = 13
        Me.lblzVolume.Text = "Volume (mL)"
        '
        'txtVolume
        '
        Me.txtVolume.Location = New System.Drawing.Point(102, 376)
        Me.txtVolume.Name = "txtVolume"
        Me.txtVolume.Size = New System.Drawing.Size(107, 20)
        Me.txtVolume.TabIndex = 3
        Me.txtVolume.Tag = "2"
        '
        'lblzDensitiesAt20Deg
        '
        Me.lblzDensitiesAt20Deg.AutoSize = True
        Me.lblzDensitiesAt20Deg.Location = New System.Drawing.Point(285, 240)
        Me.lblzDensitiesAt20Deg.Name = "lblzDensitiesAt20Deg"
        Me.lblzDensitiesAt20Deg.Size = New System.Drawing.Size(300, 13)
        Me.lblzDensitiesAt20Deg.TabIndex = 16
        Me.lblzDensitiesAt20Deg.Text = "The Densities are at 20 Degrees C unless otherwise indicated."
        '
        'lblzCompound_Dens
        '
        Me.lblzCompound_Dens.AutoSize = True
        Me.lblzCompound_Dens.Location = New System.Drawing.Point(379, 7)
        Me.lblzCompound_Dens.Name = "lblzCompound_Dens"
        Me.lblzCompound_Dens.Size = New System.Drawing.Size(63, 13)
        Me.lblzCompound_Dens.TabIndex = 17
        Me.lblzCompound_Dens.Text = "Compounds"
        '
        'lstCompoundDensityList
        '
        Me.lstCompoundDensityList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.lstCompoundDensityList.FormattingEnabled = True
        Me.lstCompoundDensityList.Location = New System.Drawing.Point(243, 26)
        Me.lstCompoundDensityList.Name = "lstCompoundDensityList"
        Me.lstCompoundDensityList.Size = New System.Drawing.Size(387, 211)
        Me.lstCompoundDensityList.TabIndex = 1
        '
        'chkCopyToWeight
        '
        Me.chkCopyToWeight.AutoSize = True
        Me.chkCopyToWeight.Location = New System.Drawing.Point(248, 318)
        Me.chkCopyToWeight.Name = "chkCopyToWeight"
        Me.chkCopyToWeight.Size = New System.Drawing.Size(209, 17)
        Me.chkCopyToWeight.TabIndex = 5
        Me.chkCopyToWeight.Text = "Copy value to Weight Conversion Tab."
        Me.chkCopyToWeight.UseVisualStyleBackColor = True
        '
        'chkCopyToVolume
        '
        Me.chkCopyToVolume.AutoSize = True
        Me.chkCopyToVolume.Location = New System.Drawing.Point(247, 379)
        Me.chkCopyToVolume.Name = "chkCopyToVolume"
        Me.chkCopyToVolume.Size = New System.Drawing.Size(210, 17)
        Me.chkCopyToVolume.TabIndex = 4
        Me.chkCopyToVolume.Text = "Copy value to Volume Conversion Tab."
        Me.chkCopyToVolume.UseVisualStyleBackColor = True
        '
        'lblzCompoundName
        '
        Me.lblzCompoundName.AutoSize = True
        Me.lblzCompoundName.Location = New System.Drawing.Point(32, 266)
        Me.lblzCompoundName.Name = "lblzCompoundName"
        Me.lblzCompoundName.Size = New System.Drawing.Size(64, 13)
        Me.lblzCompoundName.TabIndex = 22
        Me.lblzCompoundName.Text = "Compound: "
        '
        'lblInputWeight
        '
        Me.lblInputWeight.AutoSize = True
        Me.lblInputWeight.Location = New System.Drawing.Point(148, 299)
        Me.lblInputWeight.Name = "lblInputWeight"
        Me.lblInputWeight.Size = New System.Drawing.Size(61, 13)
        Me.lblInputWeight.TabIndex = 23
        Me.lblInputWeight.Text = "Input Value"
        Me.lblInputWeight.Visible = False
        '
        'lblInputVolume
        '
        Me.lblInputVolume.AutoSize = True
        Me.lblInputVolume.Location = New System.Drawing.Point(148, 360)
        Me.lblInputVolume.Name = "lblInputVolume"
        Me.lblInputVolume.Size = New System.Drawing.Size(61, 13)
        Me.lblInputVolume.TabIndex = 24
        Me.lblInputVolume.Text = "Input Value"
        Me.lblInputVolume.Visible = False
        '
        'DensityList
        '
        Me.AcceptButton = Me.cmdCalc
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(649, 416)
        Me.Controls.Add(Me.lblzCompoundName)
        Me.Controls.Add(Me.chkCopyToVolume)
        Me.Controls.Add(Me.chkCopyToWeight)
        Me.Controls.Add(Me.lstCompoundDensityList)
        Me.Controls.Add(Me.lblzCompound_Dens)
        Me.Controls.Add(Me.lblzDensitiesAt20Deg)
        Me.Controls.Add(Me.lblzVolume)
        Me.Controls.Add(Me.txtVolume)
        Me.Controls.Add(Me.lblzWeight)
        Me.Controls.Add(Me.txtWeight)
        Me.Controls.Add(Me.lblCompoundName)
        Me.Controls.Add(Me.lblzDensity)
        Me.Controls.Add(Me.txtDensity)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.cmdCalc)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.picVolumeIcon)
        Me.Controls.Add(Me.picWeightIcon)
        Me.Controls.Add(Me.lblInputVolume)
        Me.Controls.Add(Me.lblInputWeight)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DensityList"
        Me.ShowInTaskbar = False
        Me.Text = "Density List"
        CType(Me.picWeightIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picVolumeIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picWeightIcon As System.Windows.Forms.PictureBox
    Friend WithEvents picVolumeIcon As System.Windows.Forms.PictureBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents cmdCalc As System.Windows.Forms.Button
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txtDensity As System.Windows.Forms.TextBox
    Friend WithEvents lblzDensity As System.Windows.Forms.Label
    Friend WithEvents lblCompoundName As System.Windows.Forms.Label
    Friend WithEvents lblzWeight As System.Windows.Forms.Label
    Friend WithEvents txtWeight As System.Windows.Forms.TextBox
    Friend WithEvents lblzVolume As System.Windows.Forms.Label
    Friend WithEvents txtVolume As System.Windows.Forms.TextBox
    Friend WithEvents lblzDensitiesAt20Deg As System.Windows.Forms.Label
    Friend WithEvents lblzCompound_Dens As System.Windows.Forms.Label
    Friend WithEvents lstCompoundDensityList As System.Windows.Forms.ComboBox
    Friend WithEvents chkCopyToWeight As System.Windows.Forms.CheckBox
    Friend WithEvents chkCopyToVolume As System.Windows.Forms.CheckBox
    Friend WithEvents lblzCompoundName As System.Windows.Forms.Label
    Friend WithEvents lblInputWeight As System.Windows.Forms.Label
    Friend WithEvents lblInputVolume As System.Windows.Forms.Label
End Class
