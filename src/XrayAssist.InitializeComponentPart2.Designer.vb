Partial Public Class XrayAssist
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'SwCheckBox3
        '
        Me.SwCheckBox3.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox3.Location = New System.Drawing.Point(296, 56)
        Me.SwCheckBox3.Name = "SwCheckBox3"
        Me.SwCheckBox3.Size = New System.Drawing.Size(176, 24)
        Me.SwCheckBox3.TabIndex = 9
        Me.SwCheckBox3.Text = "Right Lateral Bending"
        Me.SwCheckBox3.UseVisualStyleBackColor = False
        Me.SwCheckBox3.ZCheckedColor = 0
        Me.SwCheckBox3.ZColumnName = "cerv_view_rightlat"
        Me.SwCheckBox3.ZControlId = 0
        Me.SwCheckBox3.ZDatabaseValue = Nothing
        Me.SwCheckBox3.ZIsKey = False
        Me.SwCheckBox3.ZSaveValue = ""
        Me.SwCheckBox3.ZTableName = Nothing
        '
        'SwPanel9
        '
        Me.SwPanel9.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel9.Controls.Add(Me.cmbCervScolIntensity)
        Me.SwPanel9.Controls.Add(Me.SwRadioButton25)
        Me.SwPanel9.Controls.Add(Me.SwRadioButton26)
        Me.SwPanel9.Location = New System.Drawing.Point(136, 568)
        Me.SwPanel9.Name = "SwPanel9"
        Me.SwPanel9.Size = New System.Drawing.Size(440, 24)
        Me.SwPanel9.TabIndex = 82
        Me.SwPanel9.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.MutualExclusion
        '
        'cmbCervScolIntensity
        '
        Me.cmbCervScolIntensity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCervScolIntensity.Location = New System.Drawing.Point(280, -1)
        Me.cmbCervScolIntensity.Name = "cmbCervScolIntensity"
        Me.cmbCervScolIntensity.Size = New System.Drawing.Size(144, 26)
        Me.cmbCervScolIntensity.TabIndex = 2
        Me.cmbCervScolIntensity.ZColumnName = "cerv_scoli_intensity"
        Me.cmbCervScolIntensity.ZComboBoxId = -24
        Me.cmbCervScolIntensity.ZControlId = 0
        Me.cmbCervScolIntensity.ZDataType = Nothing
        Me.cmbCervScolIntensity.ZIsKey = False
        Me.cmbCervScolIntensity.ZTableName = Nothing
        '
        'SwRadioButton25
        '
        Me.SwRadioButton25.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton25.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton25.Name = "SwRadioButton25"
        Me.SwRadioButton25.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton25.TabIndex = 1
        Me.SwRadioButton25.Text = "Left Convex"
        Me.SwRadioButton25.UseVisualStyleBackColor = False
        Me.SwRadioButton25.ZCheckedColor = 0
        Me.SwRadioButton25.ZColumnName = "cerv_scoli_convex"
        Me.SwRadioButton25.ZControlId = 0
        Me.SwRadioButton25.ZDatabaseValue = Nothing
        Me.SwRadioButton25.ZFamily = 0
        Me.SwRadioButton25.ZIsKey = False
        Me.SwRadioButton25.ZSaveValue = Nothing
        Me.SwRadioButton25.ZTableName = Nothing
        '
        'SwRadioButton26
        '
        Me.SwRadioButton26.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton26.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton26.Name = "SwRadioButton26"
        Me.SwRadioButton26.Size = New System.Drawing.Size(136, 24)
        Me.SwRadioButton26.TabIndex = 0
        Me.SwRadioButton26.Text = "Right Convex"
        Me.SwRadioButton26.UseVisualStyleBackColor = False
        Me.SwRadioButton26.ZCheckedColor = 0
        Me.SwRadioButton26.ZColumnName = "cerv_scoli_convex"
        Me.SwRadioButton26.ZControlId = 0
        Me.SwRadioButton26.ZDatabaseValue = Nothing
        Me.SwRadioButton26.ZFamily = 1
        Me.SwRadioButton26.ZIsKey = False
        Me.SwRadioButton26.ZSaveValue = Nothing
        Me.SwRadioButton26.ZTableName = Nothing
        '
        'SwPanel8
        '
        Me.SwPanel8.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel8.Controls.Add(Me.SwRadioButton24)
        Me.SwPanel8.Controls.Add(Me.SwRadioButton23)
        Me.SwPanel8.Controls.Add(Me.SwRadioButton21)
        Me.SwPanel8.Controls.Add(Me.SwRadioButton22)
        Me.SwPanel8.Location = New System.Drawing.Point(136, 512)
        Me.SwPanel8.Name = "SwPanel8"
        Me.SwPanel8.Size = New System.Drawing.Size(432, 24)
        Me.SwPanel8.TabIndex = 81
        Me.SwPanel8.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.MutualExclusion
        '
        'SwRadioButton24
        '
        Me.SwRadioButton24.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton24.Location = New System.Drawing.Point(312, 0)
        Me.SwRadioButton24.Name = "SwRadioButton24"
        Me.SwRadioButton24.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton24.TabIndex = 3
        Me.SwRadioButton24.Text = "Grade 4"
        Me.SwRadioButton24.UseVisualStyleBackColor = False
        Me.SwRadioButton24.ZCheckedColor = 0
        Me.SwRadioButton24.ZColumnName = "cerv_spondy_grade"
        Me.SwRadioButton24.ZControlId = 0
        Me.SwRadioButton24.ZDatabaseValue = Nothing
        Me.SwRadioButton24.ZFamily = 0
        Me.SwRadioButton24.ZIsKey = False
        Me.SwRadioButton24.ZSaveValue = Nothing
        Me.SwRadioButton24.ZTableName = Nothing
        '
        'SwRadioButton23
        '
        Me.SwRadioButton23.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton23.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton23.Name = "SwRadioButton23"
        Me.SwRadioButton23.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton23.TabIndex = 2
        Me.SwRadioButton23.Text = "Grade 3"
        Me.SwRadioButton23.UseVisualStyleBackColor = False
        Me.SwRadioButton23.ZCheckedColor = 0
        Me.SwRadioButton23.ZColumnName = "cerv_spondy_grade"
        Me.SwRadioButton23.ZControlId = 0
        Me.SwRadioButton23.ZDatabaseValue = Nothing
        Me.SwRadioButton23.ZFamily = 0
        Me.SwRadioButton23.ZIsKey = False
        Me.SwRadioButton23.ZSaveValue = Nothing
        Me.SwRadioButton23.ZTableName = Nothing
        '
        'SwRadioButton21
        '
        Me.SwRadioButton21.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton21.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton21.Name = "SwRadioButton21"
        Me.SwRadioButton21.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton21.TabIndex = 1
        Me.SwRadioButton21.Text = "Grade 2"
        Me.SwRadioButton21.UseVisualStyleBackColor = False
        Me.SwRadioButton21.ZCheckedColor = 0
        Me.SwRadioButton21.ZColumnName = "cerv_spondy_grade"
        Me.SwRadioButton21.ZControlId = 0
        Me.SwRadioButton21.ZDatabaseValue = Nothing
        Me.SwRadioButton21.ZFamily = 0
        Me.SwRadioButton21.ZIsKey = False
        Me.SwRadioButton21.ZSaveValue = Nothing
        Me.SwRadioButton21.ZTableName = Nothing
        '
        'SwRadioButton22
        '
        Me.SwRadioButton22.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton22.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton22.Name = "SwRadioButton22"
        Me.SwRadioButton22.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton22.TabIndex = 0
        Me.SwRadioButton22.Text = "Grade 1"
        Me.SwRadioButton22.UseVisualStyleBackColor = False
        Me.SwRadioButton22.ZCheckedColor = 0
        Me.SwRadioButton22.ZColumnName = "cerv_spondy_grade"
        Me.SwRadioButton22.ZControlId = 0
        Me.SwRadioButton22.ZDatabaseValue = Nothing
        Me.SwRadioButton22.ZFamily = 1
        Me.SwRadioButton22.ZIsKey = False
        Me.SwRadioButton22.ZSaveValue = Nothing
        Me.SwRadioButton22.ZTableName = Nothing
        '
        'SwPanel7
        '
        Me.SwPanel7.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel7.Controls.Add(Me.SwRadioButton19)
        Me.SwPanel7.Controls.Add(Me.SwRadioButton20)
        Me.SwPanel7.Location = New System.Drawing.Point(136, 488)
        Me.SwPanel7.Name = "SwPanel7"
        Me.SwPanel7.Size = New System.Drawing.Size(272, 24)
        Me.SwPanel7.TabIndex = 80
        Me.SwPanel7.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.MutualExclusion
        '
        'SwRadioButton19
        '
        Me.SwRadioButton19.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton19.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton19.Name = "SwRadioButton19"
        Me.SwRadioButton19.Size = New System.Drawing.Size(128, 24)
        Me.SwRadioButton19.TabIndex = 1
        Me.SwRadioButton19.Text = "Retrolisthesis"
        Me.SwRadioButton19.UseVisualStyleBackColor = False
        Me.SwRadioButton19.ZCheckedColor = 0
        Me.SwRadioButton19.ZColumnName = "cerv_spondy_state"
        Me.SwRadioButton19.ZControlId = 0
        Me.SwRadioButton19.ZDatabaseValue = Nothing
        Me.SwRadioButton19.ZFamily = 0
        Me.SwRadioButton19.ZIsKey = False
        Me.SwRadioButton19.ZSaveValue = Nothing
        Me.SwRadioButton19.ZTableName = Nothing
        '
        'SwRadioButton20
        '
        Me.SwRadioButton20.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton20.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton20.Name = "SwRadioButton20"
        Me.SwRadioButton20.Size = New System.Drawing.Size(128, 24)
        Me.SwRadioButton20.TabIndex = 0
        Me.SwRadioButton20.Text = "Anterolisthesis"
        Me.SwRadioButton20.UseVisualStyleBackColor = False
        Me.SwRadioButton20.ZCheckedColor = 0
        Me.SwRadioButton20.ZColumnName = "cerv_spondy_state"
        Me.SwRadioButton20.ZControlId = 0
        Me.SwRadioButton20.ZDatabaseValue = Nothing
        Me.SwRadioButton20.ZFamily = 1
        Me.SwRadioButton20.ZIsKey = False
        Me.SwRadioButton20.ZSaveValue = Nothing
        Me.SwRadioButton20.ZTableName = Nothing
        '
        'SwPanel4
        '
        Me.SwPanel4.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel4.Controls.Add(Me.SwRadioButton12)
        Me.SwPanel4.Controls.Add(Me.SwRadioButton13)
        Me.SwPanel4.Location = New System.Drawing.Point(312, 392)
        Me.SwPanel4.Name = "SwPanel4"
        Me.SwPanel4.Size = New System.Drawing.Size(248, 24)
        Me.SwPanel4.TabIndex = 79
        Me.SwPanel4.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.MutualExclusion
        '
        'SwRadioButton12
        '
        Me.SwRadioButton12.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton12.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton12.Name = "SwRadioButton12"
        Me.SwRadioButton12.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton12.TabIndex = 1
        Me.SwRadioButton12.Text = "Anterior"
        Me.SwRadioButton12.UseVisualStyleBackColor = False
        Me.SwRadioButton12.ZCheckedColor = 0
        Me.SwRadioButton12.ZColumnName = "cerv_trans_antpost"
        Me.SwRadioButton12.ZControlId = 0
        Me.SwRadioButton12.ZDatabaseValue = Nothing
        Me.SwRadioButton12.ZFamily = 0
        Me.SwRadioButton12.ZIsKey = False
        Me.SwRadioButton12.ZSaveValue = Nothing
        Me.SwRadioButton12.ZTableName = Nothing
        '
        'SwRadioButton13
        '
        Me.SwRadioButton13.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton13.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton13.Name = "SwRadioButton13"
        Me.SwRadioButton13.Size = New System.Drawing.Size(104, 24)
        Me.SwRadioButton13.TabIndex = 0
        Me.SwRadioButton13.Text = "Posterior"
        Me.SwRadioButton13.UseVisualStyleBackColor = False
        Me.SwRadioButton13.ZCheckedColor = 0
        Me.SwRadioButton13.ZColumnName = "cerv_trans_antpost"
        Me.SwRadioButton13.ZControlId = 0
        Me.SwRadioButton13.ZDatabaseValue = Nothing
        Me.SwRadioButton13.ZFamily = 1
        Me.SwRadioButton13.ZIsKey = False
        Me.SwRadioButton13.ZSaveValue = Nothing
        Me.SwRadioButton13.ZTableName = Nothing
        '
        'SwLabel65
        '
        Me.SwLabel65.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel65.Location = New System.Drawing.Point(0, 424)
        Me.SwLabel65.Name = "SwLabel65"
        Me.SwLabel65.Size = New System.Drawing.Size(168, 23)
        Me.SwLabel65.TabIndex = 30
        Me.SwLabel65.Text = "Atlas Plane Angle:"
        Me.SwLabel65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel65.ZControlId = 0
        '
        'SwLabel64
        '
        Me.SwLabel64.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel64.Location = New System.Drawing.Point(312, 424)
        Me.SwLabel64.Name = "SwLabel64"
        Me.SwLabel64.Size = New System.Drawing.Size(64, 23)
        Me.SwLabel64.TabIndex = 32
        Me.SwLabel64.Text = "Degrees"
        Me.SwLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel64.ZControlId = 0
        '
        'SwTextBox27
        '
        Me.SwTextBox27.Location = New System.Drawing.Point(216, 424)
        Me.SwTextBox27.MaxLength = 15
        Me.SwTextBox27.Name = "SwTextBox27"
        Me.SwTextBox27.Size = New System.Drawing.Size(88, 24)
        Me.SwTextBox27.TabIndex = 31
        Me.SwTextBox27.Z_Val_FieldReference = Nothing
        Me.SwTextBox27.Z_Val_MaskEdit = ""
        Me.SwTextBox27.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox27.Z_Val_Required = False
        Me.SwTextBox27.Z_Val_ShowErrorIcon = False
        Me.SwTextBox27.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox27.Z_Val_ValidText = Nothing
        Me.SwTextBox27.ZColumnName = "cerv_atlas_plane"
        Me.SwTextBox27.ZControlId = 0
        Me.SwTextBox27.ZDataType = Nothing
        Me.SwTextBox27.ZIsKey = False
        Me.SwTextBox27.ZNotesMiscKey = False
        Me.SwTextBox27.ZScreenPartId = 0
        Me.SwTextBox27.ZTableName = Nothing
        '
        'SwTextBox26
        '
        Me.SwTextBox26.Location = New System.Drawing.Point(216, 392)
        Me.SwTextBox26.MaxLength = 15
        Me.SwTextBox26.Name = "SwTextBox26"
        Me.SwTextBox26.Size = New System.Drawing.Size(88, 24)
        Me.SwTextBox26.TabIndex = 29
        Me.SwTextBox26.Z_Val_FieldReference = Nothing
        Me.SwTextBox26.Z_Val_MaskEdit = ""
        Me.SwTextBox26.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox26.Z_Val_Required = False
        Me.SwTextBox26.Z_Val_ShowErrorIcon = False
        Me.SwTextBox26.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox26.Z_Val_ValidText = Nothing
        Me.SwTextBox26.ZColumnName = "cerv_trans_measurement"
        Me.SwTextBox26.ZControlId = 0
        Me.SwTextBox26.ZDataType = Nothing
        Me.SwTextBox26.ZIsKey = False
        Me.SwTextBox26.ZNotesMiscKey = False
        Me.SwTextBox26.ZScreenPartId = 0
        Me.SwTextBox26.ZTableName = Nothing
        '
        'SwLabel63
        '
        Me.SwLabel63.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel63.Location = New System.Drawing.Point(0, 392)
        Me.SwLabel63.Name = "SwLabel63"
        Me.SwLabel63.Size = New System.Drawing.Size(168, 23)
        Me.SwLabel63.TabIndex = 28
        Me.SwLabel63.Text = "Head Translation:"
        Me.SwLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel63.ZControlId = 0
        '
        'SwLabel17
        '
        Me.SwLabel17.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel17.Location = New System.Drawing.Point(312, 360)
        Me.SwLabel17.Name = "SwLabel17"
        Me.SwLabel17.Size = New System.Drawing.Size(64, 23)
        Me.SwLabel17.TabIndex = 27
        Me.SwLabel17.Text = "Degrees"
        Me.SwLabel17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel17.ZControlId = 0
        '
        'SwTextBox4
        '
        Me.SwTextBox4.Location = New System.Drawing.Point(216, 360)
        Me.SwTextBox4.MaxLength = 15
        Me.SwTextBox4.Name = "SwTextBox4"
        Me.SwTextBox4.Size = New System.Drawing.Size(88, 24)
        Me.SwTextBox4.TabIndex = 26
        Me.SwTextBox4.Z_Val_FieldReference = Nothing
        Me.SwTextBox4.Z_Val_MaskEdit = ""
        Me.SwTextBox4.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox4.Z_Val_Required = False
        Me.SwTextBox4.Z_Val_ShowErrorIcon = False
        Me.SwTextBox4.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox4.Z_Val_ValidText = Nothing
        Me.SwTextBox4.ZColumnName = "cerv_measurement"
        Me.SwTextBox4.ZControlId = 0
        Me.SwTextBox4.ZDataType = Nothing
        Me.SwTextBox4.ZIsKey = False
        Me.SwTextBox4.ZNotesMiscKey = False
        Me.SwTextBox4.ZScreenPartId = 0
        Me.SwTextBox4.ZTableName = Nothing
        '
        'SwLabel16
        '
        Me.SwLabel16.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel16.Location = New System.Drawing.Point(0, 360)
        Me.SwLabel16.Name = "SwLabel16"
        Me.SwLabel16.Size = New System.Drawing.Size(216, 23)
        Me.SwLabel16.TabIndex = 25
        Me.SwLabel16.Text = "Cervical Measurement C2-C7:"
        Me.SwLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel16.ZControlId = 0
        '
        'SwLabel18
        '
        Me.SwLabel18.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel18.Location = New System.Drawing.Point(400, 600)
        Me.SwLabel18.Name = "SwLabel18"
        Me.SwLabel18.Size = New System.Drawing.Size(64, 23)
        Me.SwLabel18.TabIndex = 43
        Me.SwLabel18.Text = "Degrees"
        Me.SwLabel18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel18.ZControlId = 0
        '
        'SwTextBox6
        '
        Me.SwTextBox6.Location = New System.Drawing.Point(344, 600)
        Me.SwTextBox6.MaxLength = 15
        Me.SwTextBox6.Name = "SwTextBox6"
        Me.SwTextBox6.Size = New System.Drawing.Size(56, 24)
        Me.SwTextBox6.TabIndex = 42
        Me.SwTextBox6.Z_Val_FieldReference = Nothing
        Me.SwTextBox6.Z_Val_MaskEdit = ""
        Me.SwTextBox6.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox6.Z_Val_Required = False
        Me.SwTextBox6.Z_Val_ShowErrorIcon = False
        Me.SwTextBox6.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox6.Z_Val_ValidText = Nothing
        Me.SwTextBox6.ZColumnName = "cerv_scoli_degrees"
        Me.SwTextBox6.ZControlId = 0
        Me.SwTextBox6.ZDataType = Nothing
        Me.SwTextBox6.ZIsKey = False
        Me.SwTextBox6.ZNotesMiscKey = False
        Me.SwTextBox6.ZScreenPartId = 0
        Me.SwTextBox6.ZTableName = Nothing
        '
        'SwPanel3
        '
        Me.SwPanel3.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel3.Controls.Add(Me.SwCheckBox41)
        Me.SwPanel3.Controls.Add(Me.SwRadioButton8)
        Me.SwPanel3.Controls.Add(Me.cmbCervListIntensity)
        Me.SwPanel3.Controls.Add(Me.SwRadioButton4)
        Me.SwPanel3.Controls.Add(Me.SwRadioButton7)
        Me.SwPanel3.Location = New System.Drawing.Point(136, 216)
        Me.SwPanel3.Name = "SwPanel3"
        Me.SwPanel3.Size = New System.Drawing.Size(552, 24)
        Me.SwPanel3.TabIndex = 67
        Me.SwPanel3.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.MutualExclusion
        '
        'SwCheckBox41
        '
        Me.SwCheckBox41.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox41.Location = New System.Drawing.Point(409, 0)
        Me.SwCheckBox41.Name = "SwCheckBox41"
        Me.SwCheckBox41.Size = New System.Drawing.Size(144, 24)
        Me.SwCheckBox41.TabIndex = 14
        Me.SwCheckBox41.Text = "Cervicothoracic"
        Me.SwCheckBox41.UseVisualStyleBackColor = False
        Me.SwCheckBox41.ZCheckedColor = 0
        Me.SwCheckBox41.ZColumnName = "cerv_list_area"
        Me.SwCheckBox41.ZControlId = 0
        Me.SwCheckBox41.ZDatabaseValue = Nothing
        Me.SwCheckBox41.ZIsKey = False
        Me.SwCheckBox41.ZSaveValue = ""
        Me.SwCheckBox41.ZTableName = Nothing
        '
        'SwRadioButton8
        '
        Me.SwRadioButton8.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton8.Location = New System.Drawing.Point(197, 0)
        Me.SwRadioButton8.Name = "SwRadioButton8"
        Me.SwRadioButton8.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton8.TabIndex = 2
        Me.SwRadioButton8.Text = "List Right"
        Me.SwRadioButton8.UseVisualStyleBackColor = False
        Me.SwRadioButton8.ZCheckedColor = 0
        Me.SwRadioButton8.ZColumnName = "cerv_list_state"
        Me.SwRadioButton8.ZControlId = 0
        Me.SwRadioButton8.ZDatabaseValue = Nothing
        Me.SwRadioButton8.ZFamily = 0
        Me.SwRadioButton8.ZIsKey = False
        Me.SwRadioButton8.ZSaveValue = Nothing
        Me.SwRadioButton8.ZTableName = Nothing
        '
        'cmbCervListIntensity
        '
        Me.cmbCervListIntensity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCervListIntensity.Location = New System.Drawing.Point(289, 0)
        Me.cmbCervListIntensity.Name = "cmbCervListIntensity"
        Me.cmbCervListIntensity.Size = New System.Drawing.Size(112, 26)
        Me.cmbCervListIntensity.TabIndex = 3
        Me.cmbCervListIntensity.ZColumnName = "cerv_list_intensity"
        Me.cmbCervListIntensity.ZComboBoxId = -24
        Me.cmbCervListIntensity.ZControlId = 0
        Me.cmbCervListIntensity.ZDataType = Nothing
        Me.cmbCervListIntensity.ZIsKey = False
        Me.cmbCervListIntensity.ZTableName = Nothing
        '
        'SwRadioButton4
        '
        Me.SwRadioButton4.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton4.Location = New System.Drawing.Point(101, -1)
        Me.SwRadioButton4.Name = "SwRadioButton4"
        Me.SwRadioButton4.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton4.TabIndex = 1
        Me.SwRadioButton4.Text = "List Left"
        Me.SwRadioButton4.UseVisualStyleBackColor = False
        Me.SwRadioButton4.ZCheckedColor = 0
        Me.SwRadioButton4.ZColumnName = "cerv_list_state"
        Me.SwRadioButton4.ZControlId = 0
        Me.SwRadioButton4.ZDatabaseValue = Nothing
        Me.SwRadioButton4.ZFamily = 0
        Me.SwRadioButton4.ZIsKey = False
        Me.SwRadioButton4.ZSaveValue = Nothing
        Me.SwRadioButton4.ZTableName = Nothing
        '
        'SwRadioButton7
        '
        Me.SwRadioButton7.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton7.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton7.Name = "SwRadioButton7"
        Me.SwRadioButton7.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton7.TabIndex = 0
        Me.SwRadioButton7.Text = "Neutral"
        Me.SwRadioButton7.UseVisualStyleBackColor = False
        Me.SwRadioButton7.ZCheckedColor = 0
        Me.SwRadioButton7.ZColumnName = "cerv_list_state"
        Me.SwRadioButton7.ZControlId = 0
        Me.SwRadioButton7.ZDatabaseValue = Nothing
        Me.SwRadioButton7.ZFamily = 1
        Me.SwRadioButton7.ZIsKey = False
        Me.SwRadioButton7.ZSaveValue = Nothing
        Me.SwRadioButton7.ZTableName = Nothing
        '
        'SwPanel2
        '
        Me.SwPanel2.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel2.Controls.Add(Me.cmbCervCurvIntensity)
        Me.SwPanel2.Controls.Add(Me.rbCervCurveDecrease)
        Me.SwPanel2.Controls.Add(Me.rbCervCurveIncrease)
        Me.SwPanel2.Location = New System.Drawing.Point(136, 328)
        Me.SwPanel2.Name = "SwPanel2"
        Me.SwPanel2.Size = New System.Drawing.Size(440, 24)
        Me.SwPanel2.TabIndex = 66
        Me.SwPanel2.ZPanelType = Melralin.Solutions.swWindowControls.swPanel.PanelType.MutualExclusion
        '
        'cmbCervCurvIntensity
        '
        Me.cmbCervCurvIntensity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCervCurvIntensity.Location = New System.Drawing.Point(296, -1)
        Me.cmbCervCurvIntensity.Name = "cmbCervCurvIntensity"
        Me.cmbCervCurvIntensity.Size = New System.Drawing.Size(144, 26)
        Me.cmbCervCurvIntensity.TabIndex = 2
        Me.cmbCervCurvIntensity.ZColumnName = "cerv_curv_intensity"
        Me.cmbCervCurvIntensity.ZComboBoxId = -24
        Me.cmbCervCurvIntensity.ZControlId = 0
        Me.cmbCervCurvIntensity.ZDataType = Nothing
        Me.cmbCervCurvIntensity.ZIsKey = False
        Me.cmbCervCurvIntensity.ZTableName = Nothing
        '
        'rbCervCurveDecrease
        '
        Me.rbCervCurveDecrease.BackColor = System.Drawing.Color.Transparent
        Me.rbCervCurveDecrease.Location = New System.Drawing.Point(160, 0)
        Me.rbCervCurveDecrease.Name = "rbCervCurveDecrease"
        Me.rbCervCurveDecrease.Size = New System.Drawing.Size(96, 24)
        Me.rbCervCurveDecrease.TabIndex = 1
        Me.rbCervCurveDecrease.Text = "Decrease"
        Me.rbCervCurveDecrease.UseVisualStyleBackColor = False
        Me.rbCervCurveDecrease.ZCheckedColor = 0
        Me.rbCervCurveDecrease.ZColumnName = "cerv_curv_incdec"
        Me.rbCervCurveDecrease.ZControlId = 0
        Me.rbCervCurveDecrease.ZDatabaseValue = Nothing
        Me.rbCervCurveDecrease.ZFamily = 0
        Me.rbCervCurveDecrease.ZIsKey = False
        Me.rbCervCurveDecrease.ZSaveValue = Nothing
        Me.rbCervCurveDecrease.ZTableName = Nothing
        '
        'rbCervCurveIncrease
        '
        Me.rbCervCurveIncrease.BackColor = System.Drawing.Color.Transparent
        Me.rbCervCurveIncrease.Location = New System.Drawing.Point(0, 0)
        Me.rbCervCurveIncrease.Name = "rbCervCurveIncrease"
        Me.rbCervCurveIncrease.Size = New System.Drawing.Size(136, 24)
        Me.rbCervCurveIncrease.TabIndex = 0
        Me.rbCervCurveIncrease.Text = "Increase"
        Me.rbCervCurveIncrease.UseVisualStyleBackColor = False
        Me.rbCervCurveIncrease.ZCheckedColor = 0
        Me.rbCervCurveIncrease.ZColumnName = "cerv_curv_incdec"
        Me.rbCervCurveIncrease.ZControlId = 0
        Me.rbCervCurveIncrease.ZDatabaseValue = Nothing
        Me.rbCervCurveIncrease.ZFamily = 1
        Me.rbCervCurveIncrease.ZIsKey = False
        Me.rbCervCurveIncrease.ZSaveValue = Nothing
        Me.rbCervCurveIncrease.ZTableName = Nothing
        '
        'SwTextBox5
        '
        Me.SwTextBox5.Location = New System.Drawing.Point(432, 248)
        Me.SwTextBox5.MaxLength = 100
        Me.SwTextBox5.Name = "SwTextBox5"
        Me.SwTextBox5.Size = New System.Drawing.Size(256, 24)
        Me.SwTextBox5.TabIndex = 23
        Me.SwTextBox5.Z_Val_FieldReference = Nothing
        Me.SwTextBox5.Z_Val_MaskEdit = ""
        Me.SwTextBox5.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox5.Z_Val_Required = False
        Me.SwTextBox5.Z_Val_ShowErrorIcon = False
        Me.SwTextBox5.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox5.Z_Val_ValidText = Nothing
        Me.SwTextBox5.ZColumnName = "cerv_spin_levels"
        Me.SwTextBox5.ZControlId = 0
        Me.SwTextBox5.ZDataType = Nothing
        Me.SwTextBox5.ZIsKey = False
        Me.SwTextBox5.ZNotesMiscKey = False
        Me.SwTextBox5.ZScreenPartId = 0
        Me.SwTextBox5.ZTableName = Nothing
        '
        'SwLabel8
        '
        Me.SwLabel8.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel8.Location = New System.Drawing.Point(0, 280)
        Me.SwLabel8.Name = "SwLabel8"
        Me.SwLabel8.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel8.TabIndex = 24
        Me.SwLabel8.Text = "Curvature:"
        Me.SwLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel8.ZControlId = 0
        '
        'SwLabel7
        '
        Me.SwLabel7.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel7.Location = New System.Drawing.Point(296, 248)
        Me.SwLabel7.Name = "SwLabel7"
        Me.SwLabel7.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel7.TabIndex = 22
        Me.SwLabel7.Text = "Rotation noted at:"
        Me.SwLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel7.ZControlId = 0
        '
        'SwCheckBox18
        '
        Me.SwCheckBox18.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox18.Location = New System.Drawing.Point(168, 248)
        Me.SwCheckBox18.Name = "SwCheckBox18"
        Me.SwCheckBox18.Size = New System.Drawing.Size(136, 24)
        Me.SwCheckBox18.TabIndex = 21
        Me.SwCheckBox18.Text = "Largely Midline"
        Me.SwCheckBox18.UseVisualStyleBackColor = False
        Me.SwCheckBox18.ZCheckedColor = 0
        Me.SwCheckBox18.ZColumnName = "cerv_spin_midline"
        Me.SwCheckBox18.ZControlId = 0
        Me.SwCheckBox18.ZDatabaseValue = Nothing
        Me.SwCheckBox18.ZIsKey = False
        Me.SwCheckBox18.ZSaveValue = ""
        Me.SwCheckBox18.ZTableName = Nothing
        '
        'SwLabel6
        '
        Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel6.Location = New System.Drawing.Point(0, 248)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(168, 23)
        Me.SwLabel6.TabIndex = 20
        Me.SwLabel6.Text = "Spinous processes are:"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel6.ZControlId = 0
        '
        'SwLabel5
        '
        Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel5.Location = New System.Drawing.Point(0, 216)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel5.TabIndex = 19
        Me.SwLabel5.Text = "Cervical Listing:"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = 0
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(136, 184)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel4.TabIndex = 17
        Me.SwLabel4.Text = "Other:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'SwTextBox1
        '
        Me.SwTextBox1.Location = New System.Drawing.Point(208, 184)
        Me.SwTextBox1.MaxLength = 200
        Me.SwTextBox1.Name = "SwTextBox1"
        Me.SwTextBox1.Size = New System.Drawing.Size(480, 24)
        Me.SwTextBox1.TabIndex = 18
        Me.SwTextBox1.Z_Val_FieldReference = Nothing
        Me.SwTextBox1.Z_Val_MaskEdit = ""
        Me.SwTextBox1.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox1.Z_Val_Required = False
        Me.SwTextBox1.Z_Val_ShowErrorIcon = False
        Me.SwTextBox1.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox1.Z_Val_ValidText = Nothing
        Me.SwTextBox1.ZColumnName = "cerv_evid_other"
        Me.SwTextBox1.ZControlId = 0
        Me.SwTextBox1.ZDataType = Nothing
        Me.SwTextBox1.ZIsKey = False
        Me.SwTextBox1.ZNotesMiscKey = False
        Me.SwTextBox1.ZScreenPartId = 0
        Me.SwTextBox1.ZTableName = Nothing
        '
        'SwLabel12
        '
        Me.SwLabel12.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel12.Location = New System.Drawing.Point(0, 568)
        Me.SwLabel12.Name = "SwLabel12"
        Me.SwLabel12.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel12.TabIndex = 39
        Me.SwLabel12.Text = "Scoliosis:"
        Me.SwLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel12.ZControlId = 0
        '
        'SwCheckBox11
        '
        Me.SwCheckBox11.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox11.Location = New System.Drawing.Point(136, 160)
        Me.SwCheckBox11.Name = "SwCheckBox11"
        Me.SwCheckBox11.Size = New System.Drawing.Size(544, 24)
        Me.SwCheckBox11.TabIndex = 16
        Me.SwCheckBox11.Text = "No fracture, dislocation, or gross pathology apparent to the extent visualized"
        Me.SwCheckBox11.UseVisualStyleBackColor = False
        Me.SwCheckBox11.ZCheckedColor = 0
        Me.SwCheckBox11.ZColumnName = "cerv_evid_nofracture"
        Me.SwCheckBox11.ZControlId = 0
        Me.SwCheckBox11.ZDatabaseValue = Nothing
        Me.SwCheckBox11.ZIsKey = False
        Me.SwCheckBox11.ZSaveValue = "No Fracture"
        Me.SwCheckBox11.ZTableName = Nothing
        '
        'SwCheckBox6
        '
        Me.SwCheckBox6.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox6.Location = New System.Drawing.Point(136, 136)
        Me.SwCheckBox6.Name = "SwCheckBox6"
        Me.SwCheckBox6.Size = New System.Drawing.Size(144, 24)
        Me.SwCheckBox6.TabIndex = 14
        Me.SwCheckBox6.Text = "Osteoarthritis"
        Me.SwCheckBox6.UseVisualStyleBackColor = False
        Me.SwCheckBox6.ZCheckedColor = 0
        Me.SwCheckBox6.ZColumnName = "cerv_evid_arthritis"
        Me.SwCheckBox6.ZControlId = 0
        Me.SwCheckBox6.ZDatabaseValue = Nothing
        Me.SwCheckBox6.ZIsKey = False
        Me.SwCheckBox6.ZSaveValue = ""
        Me.SwCheckBox6.ZTableName = Nothing
        '
        'SwCheckBox4
        '
        Me.SwCheckBox4.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox4.Location = New System.Drawing.Point(136, 56)
        Me.SwCheckBox4.Name = "SwCheckBox4"
        Me.SwCheckBox4.Size = New System.Drawing.Size(168, 24)
        Me.SwCheckBox4.TabIndex = 8
        Me.SwCheckBox4.Text = "Left Lateral Bending"
        Me.SwCheckBox4.UseVisualStyleBackColor = False
        Me.SwCheckBox4.ZCheckedColor = 0
        Me.SwCheckBox4.ZColumnName = "cerv_view_leftlat"
        Me.SwCheckBox4.ZControlId = 0
        Me.SwCheckBox4.ZDatabaseValue = Nothing
        Me.SwCheckBox4.ZIsKey = False
        Me.SwCheckBox4.ZSaveValue = ""
        Me.SwCheckBox4.ZTableName = Nothing
        '
        'SwCheckBox5
        '
        Me.SwCheckBox5.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox5.Location = New System.Drawing.Point(456, 112)
        Me.SwCheckBox5.Name = "SwCheckBox5"
        Me.SwCheckBox5.Size = New System.Drawing.Size(144, 24)
        Me.SwCheckBox5.TabIndex = 13
        Me.SwCheckBox5.Text = "Gross Pathology"
        Me.SwCheckBox5.UseVisualStyleBackColor = False
        Me.SwCheckBox5.ZCheckedColor = 0
        Me.SwCheckBox5.ZColumnName = "cerv_evid_grosspath"
        Me.SwCheckBox5.ZControlId = 0
        Me.SwCheckBox5.ZDatabaseValue = Nothing
        Me.SwCheckBox5.ZIsKey = False
        Me.SwCheckBox5.ZSaveValue = ""
        Me.SwCheckBox5.ZTableName = Nothing
        '
        'SwCheckBox7
        '
        Me.SwCheckBox7.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox7.Location = New System.Drawing.Point(296, 136)
        Me.SwCheckBox7.Name = "SwCheckBox7"
        Me.SwCheckBox7.Size = New System.Drawing.Size(120, 24)
        Me.SwCheckBox7.TabIndex = 15
        Me.SwCheckBox7.Text = "Osteoporosis"
        Me.SwCheckBox7.UseVisualStyleBackColor = False
        Me.SwCheckBox7.ZCheckedColor = 0
        Me.SwCheckBox7.ZColumnName = "cerv_evid_porosis"
        Me.SwCheckBox7.ZControlId = 0
        Me.SwCheckBox7.ZDatabaseValue = Nothing
        Me.SwCheckBox7.ZIsKey = False
        Me.SwCheckBox7.ZSaveValue = ""
        Me.SwCheckBox7.ZTableName = Nothing
        '
        'SwCheckBox8
        '
        Me.SwCheckBox8.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox8.Location = New System.Drawing.Point(296, 112)
        Me.SwCheckBox8.Name = "SwCheckBox8"
        Me.SwCheckBox8.Size = New System.Drawing.Size(160, 24)
        Me.SwCheckBox8.TabIndex = 12
        Me.SwCheckBox8.Text = "Dislocation"
        Me.SwCheckBox8.UseVisualStyleBackColor = False
        Me.SwCheckBox8.ZCheckedColor = 0
        Me.SwCheckBox8.ZColumnName = "cerv_evid_dislocation"
        Me.SwCheckBox8.ZControlId = 0
        Me.SwCheckBox8.ZDatabaseValue = Nothing
        Me.SwCheckBox8.ZIsKey = False
        Me.SwCheckBox8.ZSaveValue = ""
        Me.SwCheckBox8.ZTableName = Nothing
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(0, 112)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel3.TabIndex = 10
        Me.SwLabel3.Text = "Evidence Of:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'SwCheckBox2
        '
        Me.SwCheckBox2.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox2.Location = New System.Drawing.Point(432, 32)
        Me.SwCheckBox2.Name = "SwCheckBox2"
        Me.SwCheckBox2.Size = New System.Drawing.Size(96, 24)
        Me.SwCheckBox2.TabIndex = 7
        Me.SwCheckBox2.Text = "Extension"
        Me.SwCheckBox2.UseVisualStyleBackColor = False
        Me.SwCheckBox2.ZCheckedColor = 0
        Me.SwCheckBox2.ZColumnName = "cerv_view_extension"
        Me.SwCheckBox2.ZControlId = 0
        Me.SwCheckBox2.ZDatabaseValue = Nothing
        Me.SwCheckBox2.ZIsKey = False
        Me.SwCheckBox2.ZSaveValue = ""
        Me.SwCheckBox2.ZTableName = Nothing
        '
        'SwCheckBox1
        '
        Me.SwCheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox1.Location = New System.Drawing.Point(296, 32)
        Me.SwCheckBox1.Name = "SwCheckBox1"
        Me.SwCheckBox1.Size = New System.Drawing.Size(80, 24)
        Me.SwCheckBox1.TabIndex = 6
        Me.SwCheckBox1.Text = "Flexion"
        Me.SwCheckBox1.UseVisualStyleBackColor = False
        Me.SwCheckBox1.ZCheckedColor = 0
        Me.SwCheckBox1.ZColumnName = "cerv_view_flexion"
        Me.SwCheckBox1.ZControlId = 0
        Me.SwCheckBox1.ZDatabaseValue = Nothing
        Me.SwCheckBox1.ZIsKey = False
        Me.SwCheckBox1.ZSaveValue = ""
        Me.SwCheckBox1.ZTableName = Nothing
        '
        'SwCheckBox14
        '
        Me.SwCheckBox14.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox14.Location = New System.Drawing.Point(136, 32)
        Me.SwCheckBox14.Name = "SwCheckBox14"
        Me.SwCheckBox14.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox14.TabIndex = 5
        Me.SwCheckBox14.Text = "Davis Series"
        Me.SwCheckBox14.UseVisualStyleBackColor = False
        Me.SwCheckBox14.ZCheckedColor = 0
        Me.SwCheckBox14.ZColumnName = "cerv_view_davis"
        Me.SwCheckBox14.ZControlId = 0
        Me.SwCheckBox14.ZDatabaseValue = Nothing
        Me.SwCheckBox14.ZIsKey = False
        Me.SwCheckBox14.ZSaveValue = ""
        Me.SwCheckBox14.ZTableName = Nothing
        '
        'SwCheckBox9
        '
        Me.SwCheckBox9.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox9.Location = New System.Drawing.Point(296, 8)
        Me.SwCheckBox9.Name = "SwCheckBox9"
    End Sub

End Class
