Partial Public Class XrayAssist
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.SwCheckBox9.Size = New System.Drawing.Size(136, 24)
        Me.SwCheckBox9.TabIndex = 2
        Me.SwCheckBox9.Text = "Lateral Cervical"
        Me.SwCheckBox9.UseVisualStyleBackColor = False
        Me.SwCheckBox9.ZCheckedColor = melralin.solutions.swWindowControls.swCheckBox.CheckedColor.Undefined
        Me.SwCheckBox9.ZColumnName = "cerv_view_lateral"
        Me.SwCheckBox9.ZControlId = 0
        Me.SwCheckBox9.ZDatabaseValue = Nothing
        Me.SwCheckBox9.ZIsKey = False
        Me.SwCheckBox9.ZSaveValue = ""
        Me.SwCheckBox9.ZTableName = Nothing
        '
        'SwCheckBox10
        '
        Me.SwCheckBox10.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox10.Location = New System.Drawing.Point(432, 8)
        Me.SwCheckBox10.Name = "SwCheckBox10"
        Me.SwCheckBox10.Size = New System.Drawing.Size(144, 24)
        Me.SwCheckBox10.TabIndex = 3
        Me.SwCheckBox10.Text = "A-P Open Mouth"
        Me.SwCheckBox10.UseVisualStyleBackColor = False
        Me.SwCheckBox10.ZCheckedColor = melralin.solutions.swWindowControls.swCheckBox.CheckedColor.Undefined
        Me.SwCheckBox10.ZColumnName = "cerv_view_apopen"
        Me.SwCheckBox10.ZControlId = 0
        Me.SwCheckBox10.ZDatabaseValue = Nothing
        Me.SwCheckBox10.ZIsKey = False
        Me.SwCheckBox10.ZSaveValue = ""
        Me.SwCheckBox10.ZTableName = Nothing
        '
        'SwLabel11
        '
        Me.SwLabel11.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel11.Location = New System.Drawing.Point(512, 488)
        Me.SwLabel11.Name = "SwLabel11"
        Me.SwLabel11.Size = New System.Drawing.Size(32, 23)
        Me.SwLabel11.TabIndex = 36
        Me.SwLabel11.Text = "mm"
        Me.SwLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel11.ZControlId = 0
        '
        'SwCheckBox12
        '
        Me.SwCheckBox12.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox12.Location = New System.Drawing.Point(576, 8)
        Me.SwCheckBox12.Name = "SwCheckBox12"
        Me.SwCheckBox12.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox12.TabIndex = 4
        Me.SwCheckBox12.Text = "Oblique L/R"
        Me.SwCheckBox12.UseVisualStyleBackColor = False
        Me.SwCheckBox12.ZCheckedColor = melralin.solutions.swWindowControls.swCheckBox.CheckedColor.Undefined
        Me.SwCheckBox12.ZColumnName = "cerv_view_oblique"
        Me.SwCheckBox12.ZControlId = 0
        Me.SwCheckBox12.ZDatabaseValue = Nothing
        Me.SwCheckBox12.ZIsKey = False
        Me.SwCheckBox12.ZSaveValue = ""
        Me.SwCheckBox12.ZTableName = Nothing
        '
        'SwTextBox2
        '
        Me.SwTextBox2.Location = New System.Drawing.Point(416, 488)
        Me.SwTextBox2.MaxLength = 15
        Me.SwTextBox2.Name = "SwTextBox2"
        Me.SwTextBox2.Size = New System.Drawing.Size(88, 24)
        Me.SwTextBox2.TabIndex = 35
        Me.SwTextBox2.Z_Val_FieldReference = Nothing
        Me.SwTextBox2.Z_Val_MaskEdit = ""
        Me.SwTextBox2.Z_Val_RegExPattern = CType(0, Short)
        Me.SwTextBox2.Z_Val_Required = False
        Me.SwTextBox2.Z_Val_ShowErrorIcon = False
        Me.SwTextBox2.Z_Val_ValidationMode = CType(0, Short)
        Me.SwTextBox2.Z_Val_ValidText = Nothing
        Me.SwTextBox2.ZColumnName = "cerv_spondy_measurement"
        Me.SwTextBox2.ZControlId = 0
        Me.SwTextBox2.ZDataType = Nothing
        Me.SwTextBox2.ZIsKey = False
        Me.SwTextBox2.ZNotesMiscKey = False
        Me.SwTextBox2.ZScreenPartId = 0
        Me.SwTextBox2.ZTableName = Nothing
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(0, 8)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel2.TabIndex = 0
        Me.SwLabel2.Text = "Views Taken:"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'cmbCervScolApex
        '
        Me.cmbCervScolApex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCervScolApex.Location = New System.Drawing.Point(208, 600)
        Me.cmbCervScolApex.Name = "cmbCervScolApex"
        Me.cmbCervScolApex.Size = New System.Drawing.Size(104, 26)
        Me.cmbCervScolApex.TabIndex = 41
        Me.cmbCervScolApex.ZColumnName = "cerv_scoli_apex"
        Me.cmbCervScolApex.ZComboBoxId = -25
        Me.cmbCervScolApex.ZControlId = 0
        Me.cmbCervScolApex.ZDataType = Nothing
        Me.cmbCervScolApex.ZIsKey = False
        Me.cmbCervScolApex.ZTableName = Nothing
        '
        'SwLabel13
        '
        Me.SwLabel13.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel13.Location = New System.Drawing.Point(136, 600)
        Me.SwLabel13.Name = "SwLabel13"
        Me.SwLabel13.Size = New System.Drawing.Size(64, 23)
        Me.SwLabel13.TabIndex = 40
        Me.SwLabel13.Text = "Apex at:"
        Me.SwLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel13.ZControlId = 0
        '
        'SwLabel10
        '
        Me.SwLabel10.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel10.Location = New System.Drawing.Point(0, 488)
        Me.SwLabel10.Name = "SwLabel10"
        Me.SwLabel10.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel10.TabIndex = 34
        Me.SwLabel10.Text = "Spondylolisthesis:"
        Me.SwLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel10.ZControlId = 0
        '
        'SwLabel9
        '
        Me.SwLabel9.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel9.Location = New System.Drawing.Point(0, 456)
        Me.SwLabel9.Name = "SwLabel9"
        Me.SwLabel9.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel9.TabIndex = 33
        Me.SwLabel9.Text = "Evidence Antalgia:"
        Me.SwLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel9.ZControlId = 0
        '
        'SwCheckBox13
        '
        Me.SwCheckBox13.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox13.Location = New System.Drawing.Point(136, 8)
        Me.SwCheckBox13.Name = "SwCheckBox13"
        Me.SwCheckBox13.Size = New System.Drawing.Size(160, 24)
        Me.SwCheckBox13.TabIndex = 1
        Me.SwCheckBox13.Text = "A-P Lower Cervical"
        Me.SwCheckBox13.UseVisualStyleBackColor = False
        Me.SwCheckBox13.ZCheckedColor = melralin.solutions.swWindowControls.swCheckBox.CheckedColor.Undefined
        Me.SwCheckBox13.ZColumnName = "cerv_view_aplower"
        Me.SwCheckBox13.ZControlId = 0
        Me.SwCheckBox13.ZDatabaseValue = Nothing
        Me.SwCheckBox13.ZIsKey = False
        Me.SwCheckBox13.ZSaveValue = ""
        Me.SwCheckBox13.ZTableName = Nothing
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.SwTextBox51)
        Me.TabPage6.Controls.Add(Me.SwLabel87)
        Me.TabPage6.Controls.Add(Me.SwTextBox7)
        Me.TabPage6.Controls.Add(Me.SwLabel19)
        Me.TabPage6.Controls.Add(Me.SwTextBox45)
        Me.TabPage6.Controls.Add(Me.SwLabel81)
        Me.TabPage6.Controls.Add(Me.SwTextBox46)
        Me.TabPage6.Controls.Add(Me.SwLabel82)
        Me.TabPage6.Controls.Add(Me.SwCheckBox29)
        Me.TabPage6.Controls.Add(Me.SwCheckBox30)
        Me.TabPage6.Controls.Add(Me.SwCheckBox31)
        Me.TabPage6.Controls.Add(Me.SwTextBox44)
        Me.TabPage6.Controls.Add(Me.SwLabel80)
        Me.TabPage6.Controls.Add(Me.SwTextBox34)
        Me.TabPage6.Controls.Add(Me.SwLabel70)
        Me.TabPage6.Controls.Add(Me.SwTextBox33)
        Me.TabPage6.Controls.Add(Me.SwLabel69)
        Me.TabPage6.Controls.Add(Me.SwTextBox28)
        Me.TabPage6.Controls.Add(Me.SwLabel66)
        Me.TabPage6.Controls.Add(Me.SwCheckBox20)
        Me.TabPage6.Controls.Add(Me.SwCheckBox21)
        Me.TabPage6.Controls.Add(Me.SwCheckBox22)
        Me.TabPage6.Controls.Add(Me.SwLabel67)
        Me.TabPage6.Controls.Add(Me.SwLabel20)
        Me.TabPage6.Controls.Add(Me.SwTextBox23)
        Me.TabPage6.Controls.Add(Me.SwLabel60)
        Me.TabPage6.Controls.Add(Me.SwTextBox24)
        Me.TabPage6.Controls.Add(Me.SwLabel61)
        Me.TabPage6.Controls.Add(Me.SwTextBox25)
        Me.TabPage6.Controls.Add(Me.SwLabel62)
        Me.TabPage6.Location = New System.Drawing.Point(4, 27)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(690, 634)
        Me.TabPage6.TabIndex = 1
        Me.TabPage6.Text = "Page 2"
        '
        'SwTextBox51
        '
        Me.SwTextBox51.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox51.Location = New System.Drawing.Point(144, 440)
        Me.SwTextBox51.MaxLength = 1000
        Me.SwTextBox51.Multiline = True
        Me.SwTextBox51.Name = "SwTextBox51"
        Me.SwTextBox51.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox51.Size = New System.Drawing.Size(544, 152)
        Me.SwTextBox51.TabIndex = 29
        Me.SwTextBox51.Z_Val_FieldReference = Nothing
        Me.SwTextBox51.Z_Val_MaskEdit = ""
        Me.SwTextBox51.Z_Val_RegExPattern = CType(0, Short)
        Me.SwTextBox51.Z_Val_Required = False
        Me.SwTextBox51.Z_Val_ShowErrorIcon = False
        Me.SwTextBox51.Z_Val_ValidationMode = CType(0, Short)
        Me.SwTextBox51.Z_Val_ValidText = Nothing
        Me.SwTextBox51.ZColumnName = "cerv_impression"
        Me.SwTextBox51.ZControlId = 0
        Me.SwTextBox51.ZDataType = Nothing
        Me.SwTextBox51.ZIsKey = False
        Me.SwTextBox51.ZNotesMiscKey = False
        Me.SwTextBox51.ZScreenPartId = 58
        Me.SwTextBox51.ZTableName = Nothing
        '
        'SwLabel87
        '
        Me.SwLabel87.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel87.Location = New System.Drawing.Point(0, 440)
        Me.SwLabel87.Name = "SwLabel87"
        Me.SwLabel87.Size = New System.Drawing.Size(104, 23)
        Me.SwLabel87.TabIndex = 28
        Me.SwLabel87.Text = "Impression:"
        Me.SwLabel87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel87.ZControlId = 0
        '
        'SwTextBox7
        '
        Me.SwTextBox7.Location = New System.Drawing.Point(352, 184)
        Me.SwTextBox7.MaxLength = 100
        Me.SwTextBox7.Name = "SwTextBox7"
        Me.SwTextBox7.Size = New System.Drawing.Size(168, 24)
        Me.SwTextBox7.TabIndex = 21
        Me.SwTextBox7.Z_Val_FieldReference = Nothing
        Me.SwTextBox7.Z_Val_MaskEdit = ""
        Me.SwTextBox7.Z_Val_RegExPattern = CType(0, Short)
        Me.SwTextBox7.Z_Val_Required = False
        Me.SwTextBox7.Z_Val_ShowErrorIcon = False
        Me.SwTextBox7.Z_Val_ValidationMode = CType(0, Short)
        Me.SwTextBox7.Z_Val_ValidText = Nothing
        Me.SwTextBox7.ZColumnName = "cerv_disc_levels_sev"
        Me.SwTextBox7.ZControlId = 0
        Me.SwTextBox7.ZDataType = Nothing
        Me.SwTextBox7.ZIsKey = False
        Me.SwTextBox7.ZNotesMiscKey = False
        Me.SwTextBox7.ZScreenPartId = 0
        Me.SwTextBox7.ZTableName = Nothing
        '
        'SwLabel19
        '
        Me.SwLabel19.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel19.Location = New System.Drawing.Point(232, 184)
        Me.SwLabel19.Name = "SwLabel19"
        Me.SwLabel19.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel19.TabIndex = 20
        Me.SwLabel19.Text = "Levels Involved:"
        Me.SwLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel19.ZControlId = 0
        '
        'SwTextBox45
        '
        Me.SwTextBox45.Location = New System.Drawing.Point(352, 156)
        Me.SwTextBox45.MaxLength = 100
        Me.SwTextBox45.Name = "SwTextBox45"
        Me.SwTextBox45.Size = New System.Drawing.Size(168, 24)
        Me.SwTextBox45.TabIndex = 18
        Me.SwTextBox45.Z_Val_FieldReference = Nothing
        Me.SwTextBox45.Z_Val_MaskEdit = ""
        Me.SwTextBox45.Z_Val_RegExPattern = CType(0, Short)
        Me.SwTextBox45.Z_Val_Required = False
        Me.SwTextBox45.Z_Val_ShowErrorIcon = False
        Me.SwTextBox45.Z_Val_ValidationMode = CType(0, Short)
        Me.SwTextBox45.Z_Val_ValidText = Nothing
        Me.SwTextBox45.ZColumnName = "cerv_disc_levels_mod"
        Me.SwTextBox45.ZControlId = 0
        Me.SwTextBox45.ZDataType = Nothing
        Me.SwTextBox45.ZIsKey = False
        Me.SwTextBox45.ZNotesMiscKey = False
        Me.SwTextBox45.ZScreenPartId = 0
        Me.SwTextBox45.ZTableName = Nothing
        '
        'SwLabel81
        '
        Me.SwLabel81.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel81.Location = New System.Drawing.Point(232, 156)
        Me.SwLabel81.Name = "SwLabel81"
        Me.SwLabel81.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel81.TabIndex = 17
        Me.SwLabel81.Text = "Levels Involved:"
        Me.SwLabel81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel81.ZControlId = 0
        '
        'SwTextBox46
        '
        Me.SwTextBox46.Location = New System.Drawing.Point(352, 128)
        Me.SwTextBox46.MaxLength = 100
        Me.SwTextBox46.Name = "SwTextBox46"
        Me.SwTextBox46.Size = New System.Drawing.Size(168, 24)
        Me.SwTextBox46.TabIndex = 15
        Me.SwTextBox46.Z_Val_FieldReference = Nothing
        Me.SwTextBox46.Z_Val_MaskEdit = ""
        Me.SwTextBox46.Z_Val_RegExPattern = CType(0, Short)
        Me.SwTextBox46.Z_Val_Required = False
        Me.SwTextBox46.Z_Val_ShowErrorIcon = False
        Me.SwTextBox46.Z_Val_ValidationMode = CType(0, Short)
        Me.SwTextBox46.Z_Val_ValidText = Nothing
        Me.SwTextBox46.ZColumnName = "cerv_disc_levels_mild"
        Me.SwTextBox46.ZControlId = 0
        Me.SwTextBox46.ZDataType = Nothing
        Me.SwTextBox46.ZIsKey = False
        Me.SwTextBox46.ZNotesMiscKey = False
        Me.SwTextBox46.ZScreenPartId = 0
        Me.SwTextBox46.ZTableName = Nothing
        '
        'SwLabel82
        '
        Me.SwLabel82.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel82.Location = New System.Drawing.Point(232, 128)
        Me.SwLabel82.Name = "SwLabel82"
        Me.SwLabel82.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel82.TabIndex = 14
        Me.SwLabel82.Text = "Levels Involved:"
        Me.SwLabel82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel82.ZControlId = 0
        '
        'SwCheckBox29
        '
        Me.SwCheckBox29.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox29.Location = New System.Drawing.Point(136, 156)
        Me.SwCheckBox29.Name = "SwCheckBox29"
        Me.SwCheckBox29.Size = New System.Drawing.Size(92, 24)
        Me.SwCheckBox29.TabIndex = 16
        Me.SwCheckBox29.Text = "Moderate"
        Me.SwCheckBox29.UseVisualStyleBackColor = False
        Me.SwCheckBox29.ZCheckedColor = melralin.solutions.swWindowControls.swCheckBox.CheckedColor.Undefined
        Me.SwCheckBox29.ZColumnName = "cerv_disc_state_mod"
        Me.SwCheckBox29.ZControlId = 0
        Me.SwCheckBox29.ZDatabaseValue = Nothing
        Me.SwCheckBox29.ZIsKey = False
        Me.SwCheckBox29.ZSaveValue = ""
        Me.SwCheckBox29.ZTableName = Nothing
        '
        'SwCheckBox30
        '
        Me.SwCheckBox30.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox30.Location = New System.Drawing.Point(136, 184)
        Me.SwCheckBox30.Name = "SwCheckBox30"
        Me.SwCheckBox30.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox30.TabIndex = 19
        Me.SwCheckBox30.Text = "Severe"
        Me.SwCheckBox30.UseVisualStyleBackColor = False
        Me.SwCheckBox30.ZCheckedColor = melralin.solutions.swWindowControls.swCheckBox.CheckedColor.Undefined
        Me.SwCheckBox30.ZColumnName = "cerv_disc_state_sev"
        Me.SwCheckBox30.ZControlId = 0
        Me.SwCheckBox30.ZDatabaseValue = Nothing
        Me.SwCheckBox30.ZIsKey = False
        Me.SwCheckBox30.ZSaveValue = ""
        Me.SwCheckBox30.ZTableName = Nothing
        '
        'SwCheckBox31
        '
        Me.SwCheckBox31.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox31.Location = New System.Drawing.Point(136, 128)
        Me.SwCheckBox31.Name = "SwCheckBox31"
        Me.SwCheckBox31.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox31.TabIndex = 13
        Me.SwCheckBox31.Text = "Mild"
        Me.SwCheckBox31.UseVisualStyleBackColor = False
        Me.SwCheckBox31.ZCheckedColor = melralin.solutions.swWindowControls.swCheckBox.CheckedColor.Undefined
        Me.SwCheckBox31.ZColumnName = "cerv_disc_state_mild"
        Me.SwCheckBox31.ZControlId = 0
        Me.SwCheckBox31.ZDatabaseValue = Nothing
        Me.SwCheckBox31.ZIsKey = False
        Me.SwCheckBox31.ZSaveValue = ""
        Me.SwCheckBox31.ZTableName = Nothing
        '
        'SwTextBox44
        '
        Me.SwTextBox44.Location = New System.Drawing.Point(172, 8)
        Me.SwTextBox44.MaxLength = 40
        Me.SwTextBox44.Name = "SwTextBox44"
        Me.SwTextBox44.Size = New System.Drawing.Size(348, 24)
        Me.SwTextBox44.TabIndex = 1
        Me.SwTextBox44.Z_Val_FieldReference = Nothing
        Me.SwTextBox44.Z_Val_MaskEdit = ""
        Me.SwTextBox44.Z_Val_RegExPattern = CType(0, Short)
        Me.SwTextBox44.Z_Val_Required = False
        Me.SwTextBox44.Z_Val_ShowErrorIcon = False
        Me.SwTextBox44.Z_Val_ValidationMode = CType(0, Short)
        Me.SwTextBox44.Z_Val_ValidText = Nothing
        Me.SwTextBox44.ZColumnName = "cerv_facet_levels"
        Me.SwTextBox44.ZControlId = 0
        Me.SwTextBox44.ZDataType = Nothing
        Me.SwTextBox44.ZIsKey = False
        Me.SwTextBox44.ZNotesMiscKey = False
        Me.SwTextBox44.ZScreenPartId = 0
        Me.SwTextBox44.ZTableName = Nothing
        '
        'SwLabel80
        '
        Me.SwLabel80.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel80.Location = New System.Drawing.Point(0, 8)
        Me.SwLabel80.Name = "SwLabel80"
        Me.SwLabel80.Size = New System.Drawing.Size(164, 23)
        Me.SwLabel80.TabIndex = 0
        Me.SwLabel80.Text = "Facet Arthrosis Levels:"
        Me.SwLabel80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel80.ZControlId = 0
        '
        'SwTextBox34
        '
        Me.SwTextBox34.Location = New System.Drawing.Point(352, 96)
        Me.SwTextBox34.MaxLength = 100
        Me.SwTextBox34.Name = "SwTextBox34"
        Me.SwTextBox34.Size = New System.Drawing.Size(168, 24)
        Me.SwTextBox34.TabIndex = 11
        Me.SwTextBox34.Z_Val_FieldReference = Nothing
        Me.SwTextBox34.Z_Val_MaskEdit = ""
        Me.SwTextBox34.Z_Val_RegExPattern = CType(0, Short)
        Me.SwTextBox34.Z_Val_Required = False
        Me.SwTextBox34.Z_Val_ShowErrorIcon = False
        Me.SwTextBox34.Z_Val_ValidationMode = CType(0, Short)
        Me.SwTextBox34.Z_Val_ValidText = Nothing
        Me.SwTextBox34.ZColumnName = "cerv_osteo_level_posterior"
        Me.SwTextBox34.ZControlId = 0
        Me.SwTextBox34.ZDataType = Nothing
        Me.SwTextBox34.ZIsKey = False
        Me.SwTextBox34.ZNotesMiscKey = False
        Me.SwTextBox34.ZScreenPartId = 0
        Me.SwTextBox34.ZTableName = Nothing
        '
        'SwLabel70
        '
        Me.SwLabel70.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel70.Location = New System.Drawing.Point(232, 96)
        Me.SwLabel70.Name = "SwLabel70"
        Me.SwLabel70.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel70.TabIndex = 10
        Me.SwLabel70.Text = "Levels Involved:"
        Me.SwLabel70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel70.ZControlId = 0
        '
        'SwTextBox33
        '
        Me.SwTextBox33.Location = New System.Drawing.Point(352, 68)
        Me.SwTextBox33.MaxLength = 100
        Me.SwTextBox33.Name = "SwTextBox33"
        Me.SwTextBox33.Size = New System.Drawing.Size(168, 24)
        Me.SwTextBox33.TabIndex = 8
        Me.SwTextBox33.Z_Val_FieldReference = Nothing
        Me.SwTextBox33.Z_Val_MaskEdit = ""
        Me.SwTextBox33.Z_Val_RegExPattern = CType(0, Short)
        Me.SwTextBox33.Z_Val_Required = False
        Me.SwTextBox33.Z_Val_ShowErrorIcon = False
        Me.SwTextBox33.Z_Val_ValidationMode = CType(0, Short)
        Me.SwTextBox33.Z_Val_ValidText = Nothing
        Me.SwTextBox33.ZColumnName = "cerv_osteo_level_lateral"
        Me.SwTextBox33.ZControlId = 0
        Me.SwTextBox33.ZDataType = Nothing
        Me.SwTextBox33.ZIsKey = False
        Me.SwTextBox33.ZNotesMiscKey = False
        Me.SwTextBox33.ZScreenPartId = 0
        Me.SwTextBox33.ZTableName = Nothing
        '
        'SwLabel69
        '
        Me.SwLabel69.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel69.Location = New System.Drawing.Point(232, 68)
        Me.SwLabel69.Name = "SwLabel69"
        Me.SwLabel69.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel69.TabIndex = 7
        Me.SwLabel69.Text = "Levels Involved:"
        Me.SwLabel69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel69.ZControlId = 0
        '
        'SwTextBox28
        '
        Me.SwTextBox28.Location = New System.Drawing.Point(352, 40)
        Me.SwTextBox28.MaxLength = 100
        Me.SwTextBox28.Name = "SwTextBox28"
        Me.SwTextBox28.Size = New System.Drawing.Size(168, 24)
        Me.SwTextBox28.TabIndex = 5
        Me.SwTextBox28.Z_Val_FieldReference = Nothing
        Me.SwTextBox28.Z_Val_MaskEdit = ""
        Me.SwTextBox28.Z_Val_RegExPattern = CType(0, Short)
        Me.SwTextBox28.Z_Val_Required = False
        Me.SwTextBox28.Z_Val_ShowErrorIcon = False
        Me.SwTextBox28.Z_Val_ValidationMode = CType(0, Short)
        Me.SwTextBox28.Z_Val_ValidText = Nothing
        Me.SwTextBox28.ZColumnName = "cerv_osteo_level_anterior"
        Me.SwTextBox28.ZControlId = 0
        Me.SwTextBox28.ZDataType = Nothing
        Me.SwTextBox28.ZIsKey = False
        Me.SwTextBox28.ZNotesMiscKey = False
        Me.SwTextBox28.ZScreenPartId = 0
        Me.SwTextBox28.ZTableName = Nothing
        '
        'SwLabel66
        '
        Me.SwLabel66.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel66.Location = New System.Drawing.Point(232, 40)
        Me.SwLabel66.Name = "SwLabel66"
        Me.SwLabel66.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel66.TabIndex = 4
        Me.SwLabel66.Text = "Levels Involved:"
        Me.SwLabel66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel66.ZControlId = 0
        '
        'SwCheckBox20
        '
        Me.SwCheckBox20.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox20.Location = New System.Drawing.Point(136, 68)
        Me.SwCheckBox20.Name = "SwCheckBox20"
        Me.SwCheckBox20.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox20.TabIndex = 6
        Me.SwCheckBox20.Text = "Lateral"
        Me.SwCheckBox20.UseVisualStyleBackColor = False
        Me.SwCheckBox20.ZCheckedColor = melralin.solutions.swWindowControls.swCheckBox.CheckedColor.Undefined
        Me.SwCheckBox20.ZColumnName = "cerv_osteo_lateral"
        Me.SwCheckBox20.ZControlId = 0
        Me.SwCheckBox20.ZDatabaseValue = Nothing
        Me.SwCheckBox20.ZIsKey = False
        Me.SwCheckBox20.ZSaveValue = ""
        Me.SwCheckBox20.ZTableName = Nothing
        '
        'SwCheckBox21
        '
        Me.SwCheckBox21.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox21.Location = New System.Drawing.Point(136, 96)
        Me.SwCheckBox21.Name = "SwCheckBox21"
        Me.SwCheckBox21.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox21.TabIndex = 9
        Me.SwCheckBox21.Text = "Posterior"
        Me.SwCheckBox21.UseVisualStyleBackColor = False
        Me.SwCheckBox21.ZCheckedColor = melralin.solutions.swWindowControls.swCheckBox.CheckedColor.Undefined
        Me.SwCheckBox21.ZColumnName = "cerv_osteo_posterior"
        Me.SwCheckBox21.ZControlId = 0
        Me.SwCheckBox21.ZDatabaseValue = Nothing
        Me.SwCheckBox21.ZIsKey = False
        Me.SwCheckBox21.ZSaveValue = ""
        Me.SwCheckBox21.ZTableName = Nothing
        '
        'SwCheckBox22
        '
        Me.SwCheckBox22.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox22.Location = New System.Drawing.Point(136, 40)
        Me.SwCheckBox22.Name = "SwCheckBox22"
        Me.SwCheckBox22.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox22.TabIndex = 3
        Me.SwCheckBox22.Text = "Anterior"
        Me.SwCheckBox22.UseVisualStyleBackColor = False
        Me.SwCheckBox22.ZCheckedColor = melralin.solutions.swWindowControls.swCheckBox.CheckedColor.Undefined
        Me.SwCheckBox22.ZColumnName = "cerv_osteo_anterior"
        Me.SwCheckBox22.ZControlId = 0
        Me.SwCheckBox22.ZDatabaseValue = Nothing
        Me.SwCheckBox22.ZIsKey = False
        Me.SwCheckBox22.ZSaveValue = ""
        Me.SwCheckBox22.ZTableName = Nothing
        '
        'SwLabel67
        '
        Me.SwLabel67.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel67.Location = New System.Drawing.Point(0, 40)
        Me.SwLabel67.Name = "SwLabel67"
        Me.SwLabel67.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel67.TabIndex = 2
        Me.SwLabel67.Text = "Osteophytes:"
        Me.SwLabel67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel67.ZControlId = 0
        '
        'SwLabel20
        '
        Me.SwLabel20.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel20.Location = New System.Drawing.Point(0, 128)
        Me.SwLabel20.Name = "SwLabel20"
        Me.SwLabel20.Size = New System.Drawing.Size(119, 23)
        Me.SwLabel20.TabIndex = 12
        Me.SwLabel20.Text = "Decreased Disc:"
        Me.SwLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel20.ZControlId = 0
        '
        'SwTextBox23
        '
        Me.SwTextBox23.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox23.Location = New System.Drawing.Point(144, 280)
        Me.SwTextBox23.MaxLength = 1000
        Me.SwTextBox23.Multiline = True
        Me.SwTextBox23.Name = "SwTextBox23"
        Me.SwTextBox23.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox23.Size = New System.Drawing.Size(544, 148)
        Me.SwTextBox23.TabIndex = 27
        Me.SwTextBox23.Z_Val_FieldReference = Nothing
        Me.SwTextBox23.Z_Val_MaskEdit = ""
        Me.SwTextBox23.Z_Val_RegExPattern = CType(0, Short)
        Me.SwTextBox23.Z_Val_Required = False
        Me.SwTextBox23.Z_Val_ShowErrorIcon = False
        Me.SwTextBox23.Z_Val_ValidationMode = CType(0, Short)
        Me.SwTextBox23.Z_Val_ValidText = Nothing
        Me.SwTextBox23.ZColumnName = "cerv_comments"
        Me.SwTextBox23.ZControlId = 0
        Me.SwTextBox23.ZDataType = Nothing
        Me.SwTextBox23.ZIsKey = False
        Me.SwTextBox23.ZNotesMiscKey = False
        Me.SwTextBox23.ZScreenPartId = 45
        Me.SwTextBox23.ZTableName = Nothing
        '
        'SwLabel60
        '
        Me.SwLabel60.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel60.Location = New System.Drawing.Point(0, 280)
        Me.SwLabel60.Name = "SwLabel60"
        Me.SwLabel60.Size = New System.Drawing.Size(104, 23)
        Me.SwLabel60.TabIndex = 26
        Me.SwLabel60.Text = "Comments:"
        Me.SwLabel60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel60.ZControlId = 0
        '
        'SwTextBox24
        '
        Me.SwTextBox24.Location = New System.Drawing.Point(296, 248)
        Me.SwTextBox24.MaxLength = 40
        Me.SwTextBox24.Name = "SwTextBox24"
        Me.SwTextBox24.Size = New System.Drawing.Size(384, 24)
        Me.SwTextBox24.TabIndex = 25
        Me.SwTextBox24.Z_Val_FieldReference = Nothing
        Me.SwTextBox24.Z_Val_MaskEdit = ""
        Me.SwTextBox24.Z_Val_RegExPattern = CType(0, Short)
        Me.SwTextBox24.Z_Val_Required = False
        Me.SwTextBox24.Z_Val_ShowErrorIcon = False
        Me.SwTextBox24.Z_Val_ValidationMode = CType(0, Short)
        Me.SwTextBox24.Z_Val_ValidText = Nothing
        Me.SwTextBox24.ZColumnName = "cerv_compression"
        Me.SwTextBox24.ZControlId = 0
        Me.SwTextBox24.ZDataType = Nothing
        Me.SwTextBox24.ZIsKey = False
        Me.SwTextBox24.ZNotesMiscKey = False
        Me.SwTextBox24.ZScreenPartId = 0
        Me.SwTextBox24.ZTableName = Nothing
        '
        'SwLabel61
        '
        Me.SwLabel61.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel61.Location = New System.Drawing.Point(0, 248)
        Me.SwLabel61.Name = "SwLabel61"
        Me.SwLabel61.Size = New System.Drawing.Size(272, 23)
        Me.SwLabel61.TabIndex = 24
        Me.SwLabel61.Text = "Compression Fx/Endplate Deformities"
        Me.SwLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel61.ZControlId = 0
        '
        'SwTextBox25
        '
        Me.SwTextBox25.Location = New System.Drawing.Point(296, 216)
        Me.SwTextBox25.MaxLength = 40
        Me.SwTextBox25.Name = "SwTextBox25"
        Me.SwTextBox25.Size = New System.Drawing.Size(384, 24)
        Me.SwTextBox25.TabIndex = 23
        Me.SwTextBox25.Z_Val_FieldReference = Nothing
        Me.SwTextBox25.Z_Val_MaskEdit = ""
        Me.SwTextBox25.Z_Val_RegExPattern = CType(0, Short)
        Me.SwTextBox25.Z_Val_Required = False
        Me.SwTextBox25.Z_Val_ShowErrorIcon = False
        Me.SwTextBox25.Z_Val_ValidationMode = CType(0, Short)
        Me.SwTextBox25.Z_Val_ValidText = Nothing
        Me.SwTextBox25.ZColumnName = "cerv_joint_space"
        Me.SwTextBox25.ZControlId = 0
        Me.SwTextBox25.ZDataType = Nothing
        Me.SwTextBox25.ZIsKey = False
        Me.SwTextBox25.ZNotesMiscKey = False
        Me.SwTextBox25.ZScreenPartId = 0
        Me.SwTextBox25.ZTableName = Nothing
        '
        'SwLabel62
        '
        Me.SwLabel62.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel62.Location = New System.Drawing.Point(0, 216)
        Me.SwLabel62.Name = "SwLabel62"
        Me.SwLabel62.Size = New System.Drawing.Size(272, 23)
        Me.SwLabel62.TabIndex = 22
        Me.SwLabel62.Text = "Joint Space:  Foraminal Encroachment"
        Me.SwLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel62.ZControlId = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SwTabControl3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(698, 665)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Thoracic"
        '
        'SwTabControl3
        '
        Me.SwTabControl3.Controls.Add(Me.TabPage7)
        Me.SwTabControl3.Controls.Add(Me.TabPage8)
        Me.SwTabControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SwTabControl3.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.SwTabControl3.Location = New System.Drawing.Point(0, 0)
        Me.SwTabControl3.Name = "SwTabControl3"
        Me.SwTabControl3.SelectedIndex = 0
        Me.SwTabControl3.Size = New System.Drawing.Size(698, 665)
        Me.SwTabControl3.TabIndex = 153
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.cmbThorAltalgiaLoc)
        Me.TabPage7.Controls.Add(Me.SwPanel20)
        Me.TabPage7.Controls.Add(Me.SwTextBox40)
        Me.TabPage7.Controls.Add(Me.SwLabel76)
        Me.TabPage7.Controls.Add(Me.SwPanel23)
        Me.TabPage7.Controls.Add(Me.SwLabel29)
        Me.TabPage7.Controls.Add(Me.SwLabel32)
        Me.TabPage7.Controls.Add(Me.SwLabel33)
        Me.TabPage7.Controls.Add(Me.SwLabel34)
        Me.TabPage7.Controls.Add(Me.SwCheckBox59)
        Me.TabPage7.Controls.Add(Me.SwLabel35)
        Me.TabPage7.Controls.Add(Me.SwLabel36)
        Me.TabPage7.Controls.Add(Me.SwLabel37)
        Me.TabPage7.Controls.Add(Me.SwTextBox14)
        Me.TabPage7.Controls.Add(Me.SwCheckBox63)
        Me.TabPage7.Controls.Add(Me.SwCheckBox64)
        Me.TabPage7.Controls.Add(Me.SwCheckBox66)
        Me.TabPage7.Controls.Add(Me.SwCheckBox67)
        Me.TabPage7.Controls.Add(Me.SwCheckBox68)
        Me.TabPage7.Controls.Add(Me.SwLabel38)
        Me.TabPage7.Controls.Add(Me.SwCheckBox73)
        Me.TabPage7.Controls.Add(Me.SwCheckBox74)
        Me.TabPage7.Controls.Add(Me.SwCheckBox75)
        Me.TabPage7.Controls.Add(Me.SwCheckBox76)
        Me.TabPage7.Controls.Add(Me.SwLabel39)
        Me.TabPage7.Controls.Add(Me.SwPanel12)
        Me.TabPage7.Controls.Add(Me.SwLabel28)
        Me.TabPage7.Controls.Add(Me.SwTextBox13)
        Me.TabPage7.Controls.Add(Me.cmbThorScolApex)
        Me.TabPage7.Controls.Add(Me.SwLabel30)
        Me.TabPage7.Controls.Add(Me.SwPanel10)
        Me.TabPage7.Controls.Add(Me.SwPanel11)
        Me.TabPage7.Controls.Add(Me.SwLabel14)
        Me.TabPage7.Controls.Add(Me.SwTextBox3)
        Me.TabPage7.Controls.Add(Me.SwLabel15)
        Me.TabPage7.Controls.Add(Me.SwPanel6)
        Me.TabPage7.Controls.Add(Me.SwTextBox29)
        Me.TabPage7.Controls.Add(Me.SwPanel5)
        Me.TabPage7.Controls.Add(Me.SwCheckBox65)
        Me.TabPage7.Location = New System.Drawing.Point(4, 27)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(690, 634)
        Me.TabPage7.TabIndex = 0
        Me.TabPage7.Text = "Page 1"
        '
        'cmbThorAltalgiaLoc
        '
        Me.cmbThorAltalgiaLoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbThorAltalgiaLoc.Location = New System.Drawing.Point(529, 263)
        Me.cmbThorAltalgiaLoc.Name = "cmbThorAltalgiaLoc"
        Me.cmbThorAltalgiaLoc.Size = New System.Drawing.Size(159, 26)
        Me.cmbThorAltalgiaLoc.TabIndex = 155
        Me.cmbThorAltalgiaLoc.ZColumnName = "tho_antalgia_loc"
        Me.cmbThorAltalgiaLoc.ZComboBoxId = -62
        Me.cmbThorAltalgiaLoc.ZControlId = 0
        Me.cmbThorAltalgiaLoc.ZDataType = Nothing
        Me.cmbThorAltalgiaLoc.ZIsKey = False
        Me.cmbThorAltalgiaLoc.ZTableName = Nothing
        '
        'SwPanel20
        '
        Me.SwPanel20.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel20.Controls.Add(Me.rbThorKyphosis)
        Me.SwPanel20.Controls.Add(Me.rbThorLordosis)
        Me.SwPanel20.Controls.Add(Me.rbNormalKyphosis)
        Me.SwPanel20.Location = New System.Drawing.Point(144, 208)
        Me.SwPanel20.Name = "SwPanel20"
        Me.SwPanel20.Size = New System.Drawing.Size(424, 27)
        Me.SwPanel20.TabIndex = 154
        Me.SwPanel20.ZPanelType = melralin.solutions.swWindowControls.swPanel.PanelType.Standard
        '
        'rbThorKyphosis
        '
        Me.rbThorKyphosis.BackColor = System.Drawing.Color.Transparent
        Me.rbThorKyphosis.Location = New System.Drawing.Point(144, 0)
        Me.rbThorKyphosis.Name = "rbThorKyphosis"
        Me.rbThorKyphosis.Size = New System.Drawing.Size(88, 24)
        Me.rbThorKyphosis.TabIndex = 5
        Me.rbThorKyphosis.Text = "Kyphosis"
        Me.rbThorKyphosis.UseVisualStyleBackColor = False
        Me.rbThorKyphosis.ZCheckedColor = melralin.solutions.swWindowControls.swRadioButton.CheckedColor.Undefined
        Me.rbThorKyphosis.ZColumnName = "thor_curv_state"
        Me.rbThorKyphosis.ZControlId = 0
        Me.rbThorKyphosis.ZDatabaseValue = Nothing
        Me.rbThorKyphosis.ZFamily = 0
        Me.rbThorKyphosis.ZIsKey = False
        Me.rbThorKyphosis.ZSaveValue = Nothing
        Me.rbThorKyphosis.ZTableName = Nothing
        '
        'rbThorLordosis
        '
        Me.rbThorLordosis.BackColor = System.Drawing.Color.Transparent
        Me.rbThorLordosis.Location = New System.Drawing.Point(280, 0)
        Me.rbThorLordosis.Name = "rbThorLordosis"
        Me.rbThorLordosis.Size = New System.Drawing.Size(88, 24)
        Me.rbThorLordosis.TabIndex = 1
        Me.rbThorLordosis.Text = "Lordosis"
        Me.rbThorLordosis.UseVisualStyleBackColor = False
        Me.rbThorLordosis.ZCheckedColor = melralin.solutions.swWindowControls.swRadioButton.CheckedColor.Undefined
        Me.rbThorLordosis.ZColumnName = "thor_curv_state"
        Me.rbThorLordosis.ZControlId = 0
        Me.rbThorLordosis.ZDatabaseValue = Nothing
        Me.rbThorLordosis.ZFamily = 0
        Me.rbThorLordosis.ZIsKey = False
        Me.rbThorLordosis.ZSaveValue = Nothing
        Me.rbThorLordosis.ZTableName = Nothing
        '
        'rbNormalKyphosis
        '
        Me.rbNormalKyphosis.BackColor = System.Drawing.Color.Transparent
        Me.rbNormalKyphosis.Location = New System.Drawing.Point(0, 0)
        Me.rbNormalKyphosis.Name = "rbNormalKyphosis"
        Me.rbNormalKyphosis.Size = New System.Drawing.Size(144, 24)
        Me.rbNormalKyphosis.TabIndex = 0
        Me.rbNormalKyphosis.Text = "Normal Kyphosis"
        Me.rbNormalKyphosis.UseVisualStyleBackColor = False
        Me.rbNormalKyphosis.ZCheckedColor = melralin.solutions.swWindowControls.swRadioButton.CheckedColor.Undefined
        Me.rbNormalKyphosis.ZColumnName = "thor_curv_state"
        Me.rbNormalKyphosis.ZControlId = 0
        Me.rbNormalKyphosis.ZDatabaseValue = Nothing
        Me.rbNormalKyphosis.ZFamily = 1
        Me.rbNormalKyphosis.ZIsKey = False
        Me.rbNormalKyphosis.ZSaveValue = Nothing
        Me.rbNormalKyphosis.ZTableName = Nothing
        '
        'SwTextBox40
        '
        Me.SwTextBox40.Location = New System.Drawing.Point(264, 344)
        Me.SwTextBox40.MaxLength = 25
        Me.SwTextBox40.Name = "SwTextBox40"
        Me.SwTextBox40.Size = New System.Drawing.Size(168, 24)
        Me.SwTextBox40.TabIndex = 26
        Me.SwTextBox40.Z_Val_FieldReference = Nothing
        Me.SwTextBox40.Z_Val_MaskEdit = ""
        Me.SwTextBox40.Z_Val_RegExPattern = CType(0, Short)
        Me.SwTextBox40.Z_Val_Required = False
        Me.SwTextBox40.Z_Val_ShowErrorIcon = False
        Me.SwTextBox40.Z_Val_ValidationMode = CType(0, Short)
        Me.SwTextBox40.Z_Val_ValidText = Nothing
        Me.SwTextBox40.ZColumnName = "thor_spondy_levels"
        Me.SwTextBox40.ZControlId = 0
        Me.SwTextBox40.ZDataType = Nothing
        Me.SwTextBox40.ZIsKey = False
        Me.SwTextBox40.ZNotesMiscKey = False
        Me.SwTextBox40.ZScreenPartId = 0
        Me.SwTextBox40.ZTableName = Nothing
        '
        'SwLabel76
        '
        Me.SwLabel76.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel76.Location = New System.Drawing.Point(144, 344)
        Me.SwLabel76.Name = "SwLabel76"
        Me.SwLabel76.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel76.TabIndex = 25
        Me.SwLabel76.Text = "Levels Involved:"
        Me.SwLabel76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel76.ZControlId = 0
        '
        'SwPanel23
        '
        Me.SwPanel23.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel23.Controls.Add(Me.SwRadioButton62)
        Me.SwPanel23.Controls.Add(Me.SwRadioButton63)
        Me.SwPanel23.Controls.Add(Me.SwRadioButton64)
        Me.SwPanel23.Location = New System.Drawing.Point(144, 264)
        Me.SwPanel23.Name = "SwPanel23"
        Me.SwPanel23.Size = New System.Drawing.Size(383, 24)
    End Sub

End Class
