Partial Public Class BramevanMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeWeightTabAndForm()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BramevanMain))
        'tbWeight
        Me.tbWeight.Controls.Add(Me.txtWeightOunces)
        Me.tbWeight.Controls.Add(Me.txtWeightMicrograms)
        Me.tbWeight.Controls.Add(Me.txtWeightStones)
        Me.tbWeight.Controls.Add(Me.txtWeightDrams)
        Me.tbWeight.Controls.Add(Me.txtWeightCarats)
        Me.tbWeight.Controls.Add(Me.txtWeightGrains)
        Me.tbWeight.Controls.Add(Me.lblzWeightMetricTons)
        Me.tbWeight.Controls.Add(Me.lblzWeightKilograms)
        Me.tbWeight.Controls.Add(Me.lblzWeightTons)
        Me.tbWeight.Controls.Add(Me.lblzWeightGrams)
        Me.tbWeight.Controls.Add(Me.lblzWeightMilligrams)
        Me.tbWeight.Controls.Add(Me.lblzWeightPounds)
        Me.tbWeight.Controls.Add(Me.lblzWeightOunces)
        Me.tbWeight.Controls.Add(Me.lblzWeightMicrograms)
        Me.tbWeight.Controls.Add(Me.lblzWeightStones)
        Me.tbWeight.Controls.Add(Me.lblzWeightDrams)
        Me.tbWeight.Controls.Add(Me.lblzWeightCarats)
        Me.tbWeight.Controls.Add(Me.lblzWeightGrains)
        Me.tbWeight.Location = New System.Drawing.Point(4, 22)
        Me.tbWeight.Name = "tbWeight"
        Me.tbWeight.Size = New System.Drawing.Size(680, 266)
        Me.tbWeight.TabIndex = 9
        Me.tbWeight.Text = "Weight"
        Me.tbWeight.UseVisualStyleBackColor = True
        'PictureBox9
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.InitialImage = Nothing
        Me.PictureBox9.Location = New System.Drawing.Point(27, 25)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(33, 34)
        Me.PictureBox9.TabIndex = 148
        Me.PictureBox9.TabStop = False
        'txtWeightMetricTons
        Me.txtWeightMetricTons.Location = New System.Drawing.Point(451, 155)
        Me.txtWeightMetricTons.Name = "txtWeightMetricTons"
        Me.txtWeightMetricTons.Size = New System.Drawing.Size(100, 20)
        Me.txtWeightMetricTons.TabIndex = 11
        Me.txtWeightMetricTons.Tag = "120"
        'txtWeightKilograms
        Me.txtWeightKilograms.Location = New System.Drawing.Point(332, 155)
        Me.txtWeightKilograms.Name = "txtWeightKilograms"
        Me.txtWeightKilograms.Size = New System.Drawing.Size(100, 20)
        Me.txtWeightKilograms.TabIndex = 10
        Me.txtWeightKilograms.Tag = "119"
        'txtWeightTons
        Me.txtWeightTons.Location = New System.Drawing.Point(447, 97)
        Me.txtWeightTons.Name = "txtWeightTons"
        Me.txtWeightTons.Size = New System.Drawing.Size(100, 20)
        Me.txtWeightTons.TabIndex = 7
        Me.txtWeightTons.Tag = "116"
        'cmdCalcWeight
        Me.cmdCalcWeight.Location = New System.Drawing.Point(451, 196)
        Me.cmdCalcWeight.Name = "cmdCalcWeight"
        Me.cmdCalcWeight.Size = New System.Drawing.Size(75, 23)
        Me.cmdCalcWeight.TabIndex = 12
        Me.cmdCalcWeight.Text = "&Calc Weight"
        Me.cmdCalcWeight.UseVisualStyleBackColor = True
        'txtWeightGrams
        Me.txtWeightGrams.Location = New System.Drawing.Point(214, 155)
        Me.txtWeightGrams.Name = "txtWeightGrams"
        Me.txtWeightGrams.Size = New System.Drawing.Size(100, 20)
        Me.txtWeightGrams.TabIndex = 9
        Me.txtWeightGrams.Tag = "118"
        'txtWeightMilligrams
        Me.txtWeightMilligrams.Location = New System.Drawing.Point(95, 155)
        Me.txtWeightMilligrams.Name = "txtWeightMilligrams"
        Me.txtWeightMilligrams.Size = New System.Drawing.Size(100, 20)
        Me.txtWeightMilligrams.TabIndex = 8
        Me.txtWeightMilligrams.Tag = "117"
        'txtWeightPounds
        Me.txtWeightPounds.Location = New System.Drawing.Point(332, 97)
        Me.txtWeightPounds.Name = "txtWeightPounds"
        Me.txtWeightPounds.Size = New System.Drawing.Size(100, 20)
        Me.txtWeightPounds.TabIndex = 6
        Me.txtWeightPounds.Tag = "115"
        'txtWeightOunces
        Me.txtWeightOunces.Location = New System.Drawing.Point(214, 97)
        Me.txtWeightOunces.Name = "txtWeightOunces"
        Me.txtWeightOunces.Size = New System.Drawing.Size(100, 20)
        Me.txtWeightOunces.TabIndex = 5
        Me.txtWeightOunces.Tag = "114"
        'txtWeightMicrograms
        Me.txtWeightMicrograms.Location = New System.Drawing.Point(95, 97)
        Me.txtWeightMicrograms.Name = "txtWeightMicrograms"
        Me.txtWeightMicrograms.Size = New System.Drawing.Size(100, 20)
        Me.txtWeightMicrograms.TabIndex = 4
        Me.txtWeightMicrograms.Tag = "113"
        'txtWeightStones
        Me.txtWeightStones.Location = New System.Drawing.Point(447, 39)
        Me.txtWeightStones.Name = "txtWeightStones"
        Me.txtWeightStones.Size = New System.Drawing.Size(100, 20)
        Me.txtWeightStones.TabIndex = 3
        Me.txtWeightStones.Tag = "112"
        'txtWeightDrams
        Me.txtWeightDrams.Location = New System.Drawing.Point(332, 39)
        Me.txtWeightDrams.Name = "txtWeightDrams"
        Me.txtWeightDrams.Size = New System.Drawing.Size(100, 20)
        Me.txtWeightDrams.TabIndex = 2
        Me.txtWeightDrams.Tag = "111"
        'txtWeightCarats
        Me.txtWeightCarats.Location = New System.Drawing.Point(214, 39)
        Me.txtWeightCarats.Name = "txtWeightCarats"
        Me.txtWeightCarats.Size = New System.Drawing.Size(100, 20)
        Me.txtWeightCarats.TabIndex = 1
        Me.txtWeightCarats.Tag = "110"
        'txtWeightGrains
        Me.txtWeightGrains.Location = New System.Drawing.Point(95, 39)
        Me.txtWeightGrains.Name = "txtWeightGrains"
        Me.txtWeightGrains.Size = New System.Drawing.Size(100, 20)
        Me.txtWeightGrains.TabIndex = 0
        Me.txtWeightGrains.Tag = "109"
        'lblzWeightMetricTons
        Me.lblzWeightMetricTons.AutoSize = True
        Me.lblzWeightMetricTons.Location = New System.Drawing.Point(448, 139)
        Me.lblzWeightMetricTons.Name = "lblzWeightMetricTons"
        Me.lblzWeightMetricTons.Size = New System.Drawing.Size(63, 13)
        Me.lblzWeightMetricTons.TabIndex = 147
        Me.lblzWeightMetricTons.Text = "Metric Tons"
        'lblzWeightKilograms
        Me.lblzWeightKilograms.AutoSize = True
        Me.lblzWeightKilograms.Location = New System.Drawing.Point(329, 139)
        Me.lblzWeightKilograms.Name = "lblzWeightKilograms"
        Me.lblzWeightKilograms.Size = New System.Drawing.Size(52, 13)
        Me.lblzWeightKilograms.TabIndex = 146
        Me.lblzWeightKilograms.Text = "Kilograms"
        'lblzWeightTons
        Me.lblzWeightTons.AutoSize = True
        Me.lblzWeightTons.Location = New System.Drawing.Point(444, 81)
        Me.lblzWeightTons.Name = "lblzWeightTons"
        Me.lblzWeightTons.Size = New System.Drawing.Size(31, 13)
        Me.lblzWeightTons.TabIndex = 143
        Me.lblzWeightTons.Text = "Tons"
        'lblzWeightGrams
        Me.lblzWeightGrams.AutoSize = True
        Me.lblzWeightGrams.Location = New System.Drawing.Point(211, 139)
        Me.lblzWeightGrams.Name = "lblzWeightGrams"
        Me.lblzWeightGrams.Size = New System.Drawing.Size(37, 13)
        Me.lblzWeightGrams.TabIndex = 140
        Me.lblzWeightGrams.Text = "Grams"
        'lblzWeightMilligrams
        Me.lblzWeightMilligrams.AutoSize = True
        Me.lblzWeightMilligrams.Location = New System.Drawing.Point(92, 139)
        Me.lblzWeightMilligrams.Name = "lblzWeightMilligrams"
        Me.lblzWeightMilligrams.Size = New System.Drawing.Size(52, 13)
        Me.lblzWeightMilligrams.TabIndex = 139
        Me.lblzWeightMilligrams.Text = "Milligrams"
        'lblzWeightPounds
        Me.lblzWeightPounds.AutoSize = True
        Me.lblzWeightPounds.Location = New System.Drawing.Point(329, 81)
        Me.lblzWeightPounds.Name = "lblzWeightPounds"
        Me.lblzWeightPounds.Size = New System.Drawing.Size(43, 13)
        Me.lblzWeightPounds.TabIndex = 138
        Me.lblzWeightPounds.Text = "Pounds"
        'lblzWeightOunces
        Me.lblzWeightOunces.AutoSize = True
        Me.lblzWeightOunces.Location = New System.Drawing.Point(211, 81)
        Me.lblzWeightOunces.Name = "lblzWeightOunces"
        Me.lblzWeightOunces.Size = New System.Drawing.Size(44, 13)
        Me.lblzWeightOunces.TabIndex = 137
        Me.lblzWeightOunces.Text = "Ounces"
        'lblzWeightMicrograms
        Me.lblzWeightMicrograms.AutoSize = True
        Me.lblzWeightMicrograms.Location = New System.Drawing.Point(92, 81)
        Me.lblzWeightMicrograms.Name = "lblzWeightMicrograms"
        Me.lblzWeightMicrograms.Size = New System.Drawing.Size(61, 13)
        Me.lblzWeightMicrograms.TabIndex = 136
        Me.lblzWeightMicrograms.Text = "Micrograms"
        'lblzWeightStones
        Me.lblzWeightStones.AutoSize = True
        Me.lblzWeightStones.Location = New System.Drawing.Point(444, 23)
        Me.lblzWeightStones.Name = "lblzWeightStones"
        Me.lblzWeightStones.Size = New System.Drawing.Size(40, 13)
        Me.lblzWeightStones.TabIndex = 135
        Me.lblzWeightStones.Text = "Stones"
        'lblzWeightDrams
        Me.lblzWeightDrams.AutoSize = True
        Me.lblzWeightDrams.Location = New System.Drawing.Point(329, 23)
        Me.lblzWeightDrams.Name = "lblzWeightDrams"
        Me.lblzWeightDrams.Size = New System.Drawing.Size(37, 13)
        Me.lblzWeightDrams.TabIndex = 134
        Me.lblzWeightDrams.Text = "Drams"
        'lblzWeightCarats
        Me.lblzWeightCarats.AutoSize = True
        Me.lblzWeightCarats.Location = New System.Drawing.Point(211, 23)
        Me.lblzWeightCarats.Name = "lblzWeightCarats"
        Me.lblzWeightCarats.Size = New System.Drawing.Size(37, 13)
        Me.lblzWeightCarats.TabIndex = 133
        Me.lblzWeightCarats.Text = "Carats"
        'lblzWeightGrains
        Me.lblzWeightGrains.AutoSize = True
        Me.lblzWeightGrains.Location = New System.Drawing.Point(92, 23)
        Me.lblzWeightGrains.Name = "lblzWeightGrains"
        Me.lblzWeightGrains.Size = New System.Drawing.Size(37, 13)
        Me.lblzWeightGrains.TabIndex = 132
        Me.lblzWeightGrains.Text = "Grains"
        'cmdOK
        Me.cmdOK.Location = New System.Drawing.Point(179, 329)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(75, 23)
        Me.cmdOK.TabIndex = 2
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = True
        'cmdExit
        Me.cmdExit.Location = New System.Drawing.Point(434, 329)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(75, 23)
        Me.cmdExit.TabIndex = 3
        Me.cmdExit.Text = "E&xit"
        Me.cmdExit.UseVisualStyleBackColor = True
        'cmdUnitDef
        Me.cmdUnitDef.Location = New System.Drawing.Point(341, 329)
        Me.cmdUnitDef.Name = "cmdUnitDef"
        Me.cmdUnitDef.Size = New System.Drawing.Size(87, 23)
        Me.cmdUnitDef.TabIndex = 4
        Me.cmdUnitDef.Text = "&Unit Definition"
        Me.cmdUnitDef.UseVisualStyleBackColor = True
        'cnOleDbMatList
        Me.cnOleDbMatList.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""C:\Visual Studio .NET 2005 Project" & _
            "s\1Bramevan\bin\GalridexMatLst-Ver4_0.cdb"""
        'OleDbSelectCommand1
        Me.OleDbSelectCommand1.CommandText = resources.GetString("OleDbSelectCommand1.CommandText")
        Me.OleDbSelectCommand1.Connection = Me.cnOleDbMatList
        'OleDbInsertCommand1
        Me.OleDbInsertCommand1.CommandText = resources.GetString("OleDbInsertCommand1.CommandText")
        Me.OleDbInsertCommand1.Connection = Me.cnOleDbMatList
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Reactant_Name", System.Data.OleDb.OleDbType.VarWChar, 0, "Reactant Name"), New System.Data.OleDb.OleDbParameter("Emp_Formula", System.Data.OleDb.OleDbType.VarWChar, 0, "Emp Formula"), New System.Data.OleDb.OleDbParameter("Emp_FormulaRTF", System.Data.OleDb.OleDbType.LongVarWChar, 0, "Emp FormulaRTF"), New System.Data.OleDb.OleDbParameter("Density", System.Data.OleDb.OleDbType.VarWChar, 0, "Density"), New System.Data.OleDb.OleDbParameter("Dens_Conc_Wt", System.Data.OleDb.OleDbType.SmallInt, 0, "Dens Conc Wt"), New System.Data.OleDb.OleDbParameter("Mole_Weight", System.Data.OleDb.OleDbType.[Double], 0, "Mole Weight"), New System.Data.OleDb.OleDbParameter("Alpha_Reactant_Name", System.Data.OleDb.OleDbType.VarWChar, 0, "Alpha Reactant Name"), New System.Data.OleDb.OleDbParameter("Miscellaneous_Info", System.Data.OleDb.OleDbType.VarWChar, 0, "Miscellaneous Info"), New System.Data.OleDb.OleDbParameter("Density_of_Solution", System.Data.OleDb.OleDbType.VarWChar, 0, "Density of Solution"), New System.Data.OleDb.OleDbParameter("Melting_Point", System.Data.OleDb.OleDbType.[Single], 0, "Melting Point"), New System.Data.OleDb.OleDbParameter("Boiling_Point", System.Data.OleDb.OleDbType.[Single], 0, "Boiling Point"), New System.Data.OleDb.OleDbParameter("Pressure", System.Data.OleDb.OleDbType.[Single], 0, "Pressure"), New System.Data.OleDb.OleDbParameter("Format_Integer", System.Data.OleDb.OleDbType.SmallInt, 0, "Format Integer")})
        'OleDbUpdateCommand1
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.cnOleDbMatList
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Reactant_Name", System.Data.OleDb.OleDbType.VarWChar, 0, "Reactant Name"), New System.Data.OleDb.OleDbParameter("Emp_Formula", System.Data.OleDb.OleDbType.VarWChar, 0, "Emp Formula"), New System.Data.OleDb.OleDbParameter("Emp_FormulaRTF", System.Data.OleDb.OleDbType.LongVarWChar, 0, "Emp FormulaRTF"), New System.Data.OleDb.OleDbParameter("Density", System.Data.OleDb.OleDbType.VarWChar, 0, "Density"), New System.Data.OleDb.OleDbParameter("Dens_Conc_Wt", System.Data.OleDb.OleDbType.SmallInt, 0, "Dens Conc Wt"), New System.Data.OleDb.OleDbParameter("Mole_Weight", System.Data.OleDb.OleDbType.[Double], 0, "Mole Weight"), New System.Data.OleDb.OleDbParameter("Alpha_Reactant_Name", System.Data.OleDb.OleDbType.VarWChar, 0, "Alpha Reactant Name"), New System.Data.OleDb.OleDbParameter("Miscellaneous_Info", System.Data.OleDb.OleDbType.VarWChar, 0, "Miscellaneous Info"), New System.Data.OleDb.OleDbParameter("Density_of_Solution", System.Data.OleDb.OleDbType.VarWChar, 0, "Density of Solution"), New System.Data.OleDb.OleDbParameter("Melting_Point", System.Data.OleDb.OleDbType.[Single], 0, "Melting Point"), New System.Data.OleDb.OleDbParameter("Boiling_Point", System.Data.OleDb.OleDbType.[Single], 0, "Boiling Point"), New System.Data.OleDb.OleDbParameter("Pressure", System.Data.OleDb.OleDbType.[Single], 0, "Pressure"), New System.Data.OleDb.OleDbParameter("Format_Integer", System.Data.OleDb.OleDbType.SmallInt, 0, "Format Integer"), New System.Data.OleDb.OleDbParameter("IsNull_Reactant_Name", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Reactant Name", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Reactant_Name", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Reactant Name", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Emp_Formula", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Emp Formula", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Emp_Formula", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Emp Formula", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Density", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Density", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Density", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Density", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Dens_Conc_Wt", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Dens Conc Wt", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Dens_Conc_Wt", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Dens Conc Wt", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Mole_Weight", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Mole Weight", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Mole_Weight", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mole Weight", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Alpha_Reactant_Name", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Alpha Reactant Name", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Alpha_Reactant_Name", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Alpha Reactant Name", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Miscellaneous_Info", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Miscellaneous Info", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Miscellaneous_Info", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Miscellaneous Info", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Density_of_Solution", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Density of Solution", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Density_of_Solution", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Density of Solution", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Melting_Point", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Melting Point", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Melting_Point", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Melting Point", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Boiling_Point", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Boiling Point", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Boiling_Point", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Boiling Point", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Pressure", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Pressure", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Pressure", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Pressure", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Format_Integer", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Format Integer", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Format_Integer", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Format Integer", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PrimaryKey", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PrimaryKey", System.Data.DataRowVersion.Original, Nothing)})
        'OleDbDeleteCommand1
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.cnOleDbMatList
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("IsNull_Reactant_Name", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Reactant Name", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Reactant_Name", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Reactant Name", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Emp_Formula", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Emp Formula", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Emp_Formula", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Emp Formula", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Density", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Density", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Density", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Density", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Dens_Conc_Wt", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Dens Conc Wt", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Dens_Conc_Wt", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Dens Conc Wt", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Mole_Weight", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Mole Weight", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Mole_Weight", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Mole Weight", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Alpha_Reactant_Name", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Alpha Reactant Name", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Alpha_Reactant_Name", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Alpha Reactant Name", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Miscellaneous_Info", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Miscellaneous Info", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Miscellaneous_Info", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Miscellaneous Info", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Density_of_Solution", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Density of Solution", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Density_of_Solution", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Density of Solution", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Melting_Point", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Melting Point", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Melting_Point", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Melting Point", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Boiling_Point", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Boiling Point", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Boiling_Point", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Boiling Point", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Pressure", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Pressure", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Pressure", System.Data.OleDb.OleDbType.[Single], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Pressure", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Format_Integer", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Format Integer", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Format_Integer", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Format Integer", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_PrimaryKey", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PrimaryKey", System.Data.DataRowVersion.Original, Nothing)})
        'daOleDbMatList
        Me.daOleDbMatList.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daOleDbMatList.InsertCommand = Me.OleDbInsertCommand1
        Me.daOleDbMatList.SelectCommand = Me.OleDbSelectCommand1
        Me.daOleDbMatList.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Materials List", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Reactant Name", "Reactant Name"), New System.Data.Common.DataColumnMapping("Emp Formula", "Emp Formula"), New System.Data.Common.DataColumnMapping("Emp FormulaRTF", "Emp FormulaRTF"), New System.Data.Common.DataColumnMapping("Density", "Density"), New System.Data.Common.DataColumnMapping("Dens Conc Wt", "Dens Conc Wt"), New System.Data.Common.DataColumnMapping("Mole Weight", "Mole Weight"), New System.Data.Common.DataColumnMapping("Alpha Reactant Name", "Alpha Reactant Name"), New System.Data.Common.DataColumnMapping("Miscellaneous Info", "Miscellaneous Info"), New System.Data.Common.DataColumnMapping("Density of Solution", "Density of Solution"), New System.Data.Common.DataColumnMapping("Melting Point", "Melting Point"), New System.Data.Common.DataColumnMapping("Boiling Point", "Boiling Point"), New System.Data.Common.DataColumnMapping("Pressure", "Pressure"), New System.Data.Common.DataColumnMapping("Format Integer", "Format Integer"), New System.Data.Common.DataColumnMapping("PrimaryKey", "PrimaryKey")})})
        Me.daOleDbMatList.UpdateCommand = Me.OleDbUpdateCommand1
        'dlgOpenFileMatList
        Me.dlgOpenFileMatList.FileName = "Open Materials List"
        'OleDbSelectCommand2
        Me.OleDbSelectCommand2.CommandText = "SELECT     Version, Event, [Event Date], [Update Record No], [Start Update], He" & _
            "aderText, HeaderTextRTF" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         Status"
        Me.OleDbSelectCommand2.Connection = Me.cnOleDbMatList
        'OleDbInsertCommand2
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO `Status` (`Version`, `Event`, `Event Date`, `Update Record No`, `Sta" & _
            "rt Update`, `HeaderText`, `HeaderTextRTF`) VALUES (?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.cnOleDbMatList
        Me.OleDbInsertCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Version", System.Data.OleDb.OleDbType.VarWChar, 0, "Version"), New System.Data.OleDb.OleDbParameter("Event", System.Data.OleDb.OleDbType.VarWChar, 0, "Event"), New System.Data.OleDb.OleDbParameter("Event_Date", System.Data.OleDb.OleDbType.[Date], 0, "Event Date"), New System.Data.OleDb.OleDbParameter("Update_Record_No", System.Data.OleDb.OleDbType.SmallInt, 0, "Update Record No"), New System.Data.OleDb.OleDbParameter("Start_Update", System.Data.OleDb.OleDbType.VarWChar, 0, "Start Update"), New System.Data.OleDb.OleDbParameter("HeaderText", System.Data.OleDb.OleDbType.LongVarWChar, 0, "HeaderText"), New System.Data.OleDb.OleDbParameter("HeaderTextRTF", System.Data.OleDb.OleDbType.LongVarWChar, 0, "HeaderTextRTF")})
        'OleDbUpdateCommand2
        Me.OleDbUpdateCommand2.CommandText = resources.GetString("OleDbUpdateCommand2.CommandText")
        Me.OleDbUpdateCommand2.Connection = Me.cnOleDbMatList
        Me.OleDbUpdateCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Version", System.Data.OleDb.OleDbType.VarWChar, 0, "Version"), New System.Data.OleDb.OleDbParameter("Event", System.Data.OleDb.OleDbType.VarWChar, 0, "Event"), New System.Data.OleDb.OleDbParameter("Event_Date", System.Data.OleDb.OleDbType.[Date], 0, "Event Date"), New System.Data.OleDb.OleDbParameter("Update_Record_No", System.Data.OleDb.OleDbType.SmallInt, 0, "Update Record No"), New System.Data.OleDb.OleDbParameter("Start_Update", System.Data.OleDb.OleDbType.VarWChar, 0, "Start Update"), New System.Data.OleDb.OleDbParameter("HeaderText", System.Data.OleDb.OleDbType.LongVarWChar, 0, "HeaderText"), New System.Data.OleDb.OleDbParameter("HeaderTextRTF", System.Data.OleDb.OleDbType.LongVarWChar, 0, "HeaderTextRTF"), New System.Data.OleDb.OleDbParameter("IsNull_Version", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Version", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Version", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Version", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Event", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Event", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Event_Date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Event Date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Event_Date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Event Date", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Update_Record_No", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Update Record No", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Update_Record_No", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Update Record No", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Start_Update", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Start Update", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Start_Update", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Start Update", System.Data.DataRowVersion.Original, Nothing)})
        'OleDbDeleteCommand2
        Me.OleDbDeleteCommand2.CommandText = resources.GetString("OleDbDeleteCommand2.CommandText")
        Me.OleDbDeleteCommand2.Connection = Me.cnOleDbMatList
        Me.OleDbDeleteCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("IsNull_Version", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Version", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Version", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Version", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_Event", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Event", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Event_Date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Event Date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Event_Date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Event Date", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Update_Record_No", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Update Record No", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Update_Record_No", System.Data.OleDb.OleDbType.SmallInt, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Update Record No", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_Start_Update", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "Start Update", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_Start_Update", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Start Update", System.Data.DataRowVersion.Original, Nothing)})
        'daOleDbStatus
        Me.daOleDbStatus.DeleteCommand = Me.OleDbDeleteCommand2
        Me.daOleDbStatus.InsertCommand = Me.OleDbInsertCommand2
        Me.daOleDbStatus.SelectCommand = Me.OleDbSelectCommand2
        Me.daOleDbStatus.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Status", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Version", "Version"), New System.Data.Common.DataColumnMapping("Event", "Event"), New System.Data.Common.DataColumnMapping("Event Date", "Event Date"), New System.Data.Common.DataColumnMapping("Update Record No", "Update Record No"), New System.Data.Common.DataColumnMapping("Start Update", "Start Update"), New System.Data.Common.DataColumnMapping("HeaderText", "HeaderText"), New System.Data.Common.DataColumnMapping("HeaderTextRTF", "HeaderTextRTF")})})
        Me.daOleDbStatus.UpdateCommand = Me.OleDbUpdateCommand2
        'cmdClear
        Me.cmdClear.Location = New System.Drawing.Point(260, 329)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(75, 23)
        Me.cmdClear.TabIndex = 5
        Me.cmdClear.Text = "Clea&r"
        Me.cmdClear.UseVisualStyleBackColor = True
        'DsMatList1
        Me.DsMatList1.DataSetName = "dsMatList"
        Me.DsMatList1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'DsStatus1
        Me.DsStatus1.DataSetName = "dsStatus"
        Me.DsStatus1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'BramevanMain
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(688, 364)
        Me.Controls.Add(Me.cmdClear)
        Me.Controls.Add(Me.cmdUnitDef)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.mnsMainMenu)
        Me.Controls.Add(Me.tbcConversions)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mnsMainMenu
        Me.MaximizeBox = False
        Me.Name = "BramevanMain"
        Me.Text = "Bramevan"
        Me.mnsMainMenu.ResumeLayout(False)
        Me.mnsMainMenu.PerformLayout()
        Me.tbcConversions.ResumeLayout(False)
        Me.tbAngle.ResumeLayout(False)
        Me.tbAngle.PerformLayout()
        CType(Me.picAngleDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbArea.ResumeLayout(False)
        Me.tbArea.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbEnergy.ResumeLayout(False)
        Me.tbEnergy.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbLength.ResumeLayout(False)
        Me.tbLength.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbPower.ResumeLayout(False)
        Me.tbPower.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbPressTempBP.ResumeLayout(False)
        Me.tbPressTempBP.PerformLayout()
        CType(Me.picArrowPress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBP_at_Press, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picArrowBP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCalcThis.ResumeLayout(False)
        Me.pnlCalcThis.PerformLayout()
        CType(Me.picTempPressBPIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbSpeedAccel.ResumeLayout(False)
        Me.tbSpeedAccel.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbTime.ResumeLayout(False)
        Me.tbTime.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbVolume.ResumeLayout(False)
        Me.tbVolume.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbWeight.ResumeLayout(False)
        Me.tbWeight.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMatList1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsStatus1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
