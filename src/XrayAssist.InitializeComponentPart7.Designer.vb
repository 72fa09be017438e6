Partial Public Class XrayAssist
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    'NOTE: The following procedure is required by the Windows Form Designer
    'It may be modified using the Windows Form Designer.  
    'Do not modify using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'SwRadioButton35
        '
        Me.SwRadioButton35.ZCheckedColor = 0
        Me.SwRadioButton35.ZColumnName = "lumb_list_state"
        Me.SwRadioButton35.ZControlId = 0
        Me.SwRadioButton35.ZDatabaseValue = Nothing
        Me.SwRadioButton35.ZFamily = 0
        Me.SwRadioButton35.ZIsKey = False
        Me.SwRadioButton35.ZSaveValue = Nothing
        Me.SwRadioButton35.ZTableName = Nothing
        '
        'cmbLumbListIntensity
        '
        Me.cmbLumbListIntensity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLumbListIntensity.Location = New System.Drawing.Point(285, 0)
        Me.cmbLumbListIntensity.Name = "cmbLumbListIntensity"
        Me.cmbLumbListIntensity.Size = New System.Drawing.Size(110, 26)
        Me.cmbLumbListIntensity.TabIndex = 3
        Me.cmbLumbListIntensity.ZColumnName = "lumb_list_intensity"
        Me.cmbLumbListIntensity.ZComboBoxId = -24
        Me.cmbLumbListIntensity.ZControlId = 0
        Me.cmbLumbListIntensity.ZDataType = Nothing
        Me.cmbLumbListIntensity.ZIsKey = False
        Me.cmbLumbListIntensity.ZTableName = Nothing
        '
        'SwRadioButton36
        '
        Me.SwRadioButton36.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton36.Location = New System.Drawing.Point(94, 0)
        Me.SwRadioButton36.Name = "SwRadioButton36"
        Me.SwRadioButton36.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton36.TabIndex = 1
        Me.SwRadioButton36.Text = "List Left"
        Me.SwRadioButton36.UseVisualStyleBackColor = False
        Me.SwRadioButton36.ZCheckedColor = 0
        Me.SwRadioButton36.ZColumnName = "lumb_list_state"
        Me.SwRadioButton36.ZControlId = 0
        Me.SwRadioButton36.ZDatabaseValue = Nothing
        Me.SwRadioButton36.ZFamily = 0
        Me.SwRadioButton36.ZIsKey = False
        Me.SwRadioButton36.ZSaveValue = Nothing
        Me.SwRadioButton36.ZTableName = Nothing
        '
        'SwRadioButton37
        '
        Me.SwRadioButton37.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton37.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton37.Name = "SwRadioButton37"
        Me.SwRadioButton37.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton37.TabIndex = 0
        Me.SwRadioButton37.Text = "Neutral"
        Me.SwRadioButton37.UseVisualStyleBackColor = False
        Me.SwRadioButton37.ZCheckedColor = 0
        Me.SwRadioButton37.ZColumnName = "lumb_list_state"
        Me.SwRadioButton37.ZControlId = 0
        Me.SwRadioButton37.ZDatabaseValue = Nothing
        Me.SwRadioButton37.ZFamily = 1
        Me.SwRadioButton37.ZIsKey = False
        Me.SwRadioButton37.ZSaveValue = Nothing
        Me.SwRadioButton37.ZTableName = Nothing
        '
        'SwLabel31
        '
        Me.SwLabel31.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel31.Location = New System.Drawing.Point(0, 200)
        Me.SwLabel31.Name = "SwLabel31"
        Me.SwLabel31.Size = New System.Drawing.Size(152, 23)
        Me.SwLabel31.TabIndex = 17
        Me.SwLabel31.Text = "Lumbar Listing:"
        Me.SwLabel31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel31.ZControlId = 0
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.SwPanel21)
        Me.TabPage10.Controls.Add(Me.SwLabel98)
        Me.TabPage10.Controls.Add(Me.SwPanel26)
        Me.TabPage10.Controls.Add(Me.SwPanel22)
        Me.TabPage10.Controls.Add(Me.SwLabel97)
        Me.TabPage10.Controls.Add(Me.SwTextBox53)
        Me.TabPage10.Controls.Add(Me.SwLabel89)
        Me.TabPage10.Controls.Add(Me.SwTextBox18)
        Me.TabPage10.Controls.Add(Me.SwLabel43)
        Me.TabPage10.Controls.Add(Me.SwTextBox49)
        Me.TabPage10.Controls.Add(Me.SwLabel72)
        Me.TabPage10.Controls.Add(Me.SwTextBox50)
        Me.TabPage10.Controls.Add(Me.SwLabel74)
        Me.TabPage10.Controls.Add(Me.SwCheckBox35)
        Me.TabPage10.Controls.Add(Me.SwCheckBox36)
        Me.TabPage10.Controls.Add(Me.SwCheckBox37)
        Me.TabPage10.Controls.Add(Me.SwLabel86)
        Me.TabPage10.Controls.Add(Me.SwTextBox42)
        Me.TabPage10.Controls.Add(Me.SwLabel78)
        Me.TabPage10.Controls.Add(Me.SwTextBox19)
        Me.TabPage10.Controls.Add(Me.SwLabel44)
        Me.TabPage10.Controls.Add(Me.SwTextBox37)
        Me.TabPage10.Controls.Add(Me.SwLabel45)
        Me.TabPage10.Controls.Add(Me.SwTextBox38)
        Me.TabPage10.Controls.Add(Me.SwLabel46)
        Me.TabPage10.Controls.Add(Me.SwCheckBox19)
        Me.TabPage10.Controls.Add(Me.SwCheckBox26)
        Me.TabPage10.Controls.Add(Me.SwCheckBox27)
        Me.TabPage10.Controls.Add(Me.SwLabel73)
        Me.TabPage10.Controls.Add(Me.SwTextBox15)
        Me.TabPage10.Controls.Add(Me.SwLabel40)
        Me.TabPage10.Controls.Add(Me.SwTextBox16)
        Me.TabPage10.Controls.Add(Me.SwLabel41)
        Me.TabPage10.Controls.Add(Me.SwTextBox17)
        Me.TabPage10.Controls.Add(Me.SwLabel42)
        Me.TabPage10.Location = New System.Drawing.Point(4, 27)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(690, 634)
        Me.TabPage10.TabIndex = 1
        Me.TabPage10.Text = "Page 2"
        '
        'SwPanel21
        '
        Me.SwPanel21.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel21.Controls.Add(Me.SwRadioButton1)
        Me.SwPanel21.Controls.Add(Me.SwRadioButton2)
        Me.SwPanel21.Location = New System.Drawing.Point(288, 304)
        Me.SwPanel21.Name = "SwPanel21"
        Me.SwPanel21.Size = New System.Drawing.Size(260, 24)
        Me.SwPanel21.TabIndex = 225
        Me.SwPanel21.ZPanelType = 1
        '
        'SwRadioButton1
        '
        Me.SwRadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton1.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton1.Name = "SwRadioButton1"
        Me.SwRadioButton1.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton1.TabIndex = 1
        Me.SwRadioButton1.Text = "Posterior"
        Me.SwRadioButton1.UseVisualStyleBackColor = False
        Me.SwRadioButton1.ZCheckedColor = 0
        Me.SwRadioButton1.ZColumnName = "lumb_fersusons_antpost"
        Me.SwRadioButton1.ZControlId = 0
        Me.SwRadioButton1.ZDatabaseValue = Nothing
        Me.SwRadioButton1.ZFamily = 0
        Me.SwRadioButton1.ZIsKey = False
        Me.SwRadioButton1.ZSaveValue = Nothing
        Me.SwRadioButton1.ZTableName = Nothing
        '
        'SwRadioButton2
        '
        Me.SwRadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton2.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton2.Name = "SwRadioButton2"
        Me.SwRadioButton2.Size = New System.Drawing.Size(136, 24)
        Me.SwRadioButton2.TabIndex = 0
        Me.SwRadioButton2.Text = "Anterior"
        Me.SwRadioButton2.UseVisualStyleBackColor = False
        Me.SwRadioButton2.ZCheckedColor = 0
        Me.SwRadioButton2.ZColumnName = "lumb_fersusons_antpost"
        Me.SwRadioButton2.ZControlId = 0
        Me.SwRadioButton2.ZDatabaseValue = Nothing
        Me.SwRadioButton2.ZFamily = 1
        Me.SwRadioButton2.ZIsKey = False
        Me.SwRadioButton2.ZSaveValue = Nothing
        Me.SwRadioButton2.ZTableName = Nothing
        '
        'SwLabel98
        '
        Me.SwLabel98.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel98.Location = New System.Drawing.Point(0, 332)
        Me.SwLabel98.Name = "SwLabel98"
        Me.SwLabel98.Size = New System.Drawing.Size(144, 23)
        Me.SwLabel98.TabIndex = 223
        Me.SwLabel98.Text = "Type II Roundback:"
        Me.SwLabel98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel98.ZControlId = 0
        '
        'SwPanel26
        '
        Me.SwPanel26.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel26.Controls.Add(Me.cmbLumbRoundIntensity)
        Me.SwPanel26.Controls.Add(Me.SwRadioButton9)
        Me.SwPanel26.Controls.Add(Me.SwRadioButton10)
        Me.SwPanel26.Location = New System.Drawing.Point(280, 332)
        Me.SwPanel26.Name = "SwPanel26"
        Me.SwPanel26.Size = New System.Drawing.Size(420, 24)
        Me.SwPanel26.TabIndex = 224
        Me.SwPanel26.ZPanelType = 1
        '
        'cmbLumbRoundIntensity
        '
        Me.cmbLumbRoundIntensity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLumbRoundIntensity.Location = New System.Drawing.Point(272, -1)
        Me.cmbLumbRoundIntensity.Name = "cmbLumbRoundIntensity"
        Me.cmbLumbRoundIntensity.Size = New System.Drawing.Size(128, 26)
        Me.cmbLumbRoundIntensity.TabIndex = 2
        Me.cmbLumbRoundIntensity.ZColumnName = "lumb_roundback_intensity"
        Me.cmbLumbRoundIntensity.ZComboBoxId = -24
        Me.cmbLumbRoundIntensity.ZControlId = 0
        Me.cmbLumbRoundIntensity.ZDataType = Nothing
        Me.cmbLumbRoundIntensity.ZIsKey = False
        Me.cmbLumbRoundIntensity.ZTableName = Nothing
        '
        'SwRadioButton9
        '
        Me.SwRadioButton9.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton9.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton9.Name = "SwRadioButton9"
        Me.SwRadioButton9.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton9.TabIndex = 1
        Me.SwRadioButton9.Text = "Present"
        Me.SwRadioButton9.UseVisualStyleBackColor = False
        Me.SwRadioButton9.ZCheckedColor = 0
        Me.SwRadioButton9.ZColumnName = "lumb_roundback"
        Me.SwRadioButton9.ZControlId = 0
        Me.SwRadioButton9.ZDatabaseValue = Nothing
        Me.SwRadioButton9.ZFamily = 0
        Me.SwRadioButton9.ZIsKey = False
        Me.SwRadioButton9.ZSaveValue = Nothing
        Me.SwRadioButton9.ZTableName = Nothing
        '
        'SwRadioButton10
        '
        Me.SwRadioButton10.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton10.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton10.Name = "SwRadioButton10"
        Me.SwRadioButton10.Size = New System.Drawing.Size(128, 24)
        Me.SwRadioButton10.TabIndex = 0
        Me.SwRadioButton10.Text = "Absent"
        Me.SwRadioButton10.UseVisualStyleBackColor = False
        Me.SwRadioButton10.ZCheckedColor = 0
        Me.SwRadioButton10.ZColumnName = "lumb_roundback"
        Me.SwRadioButton10.ZControlId = 0
        Me.SwRadioButton10.ZDatabaseValue = Nothing
        Me.SwRadioButton10.ZFamily = 1
        Me.SwRadioButton10.ZIsKey = False
        Me.SwRadioButton10.ZSaveValue = Nothing
        Me.SwRadioButton10.ZTableName = Nothing
        '
        'SwPanel22
        '
        Me.SwPanel22.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel22.Controls.Add(Me.SwRadioButton5)
        Me.SwPanel22.Controls.Add(Me.SwRadioButton6)
        Me.SwPanel22.Location = New System.Drawing.Point(288, 280)
        Me.SwPanel22.Name = "SwPanel22"
        Me.SwPanel22.Size = New System.Drawing.Size(260, 24)
        Me.SwPanel22.TabIndex = 222
        Me.SwPanel22.ZPanelType = 1
        '
        'SwRadioButton5
        '
        Me.SwRadioButton5.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton5.Location = New System.Drawing.Point(152, 0)
        Me.SwRadioButton5.Name = "SwRadioButton5"
        Me.SwRadioButton5.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton5.TabIndex = 1
        Me.SwRadioButton5.Text = "Abnormal"
        Me.SwRadioButton5.UseVisualStyleBackColor = False
        Me.SwRadioButton5.ZCheckedColor = 0
        Me.SwRadioButton5.ZColumnName = "lumb_fergusons"
        Me.SwRadioButton5.ZControlId = 0
        Me.SwRadioButton5.ZDatabaseValue = Nothing
        Me.SwRadioButton5.ZFamily = 0
        Me.SwRadioButton5.ZIsKey = False
        Me.SwRadioButton5.ZSaveValue = Nothing
        Me.SwRadioButton5.ZTableName = Nothing
        '
        'SwRadioButton6
        '
        Me.SwRadioButton6.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton6.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton6.Name = "SwRadioButton6"
        Me.SwRadioButton6.Size = New System.Drawing.Size(136, 24)
        Me.SwRadioButton6.TabIndex = 0
        Me.SwRadioButton6.Text = "Normal"
        Me.SwRadioButton6.UseVisualStyleBackColor = False
        Me.SwRadioButton6.ZCheckedColor = 0
        Me.SwRadioButton6.ZColumnName = "lumb_fergusons"
        Me.SwRadioButton6.ZControlId = 0
        Me.SwRadioButton6.ZDatabaseValue = Nothing
        Me.SwRadioButton6.ZFamily = 1
        Me.SwRadioButton6.ZIsKey = False
        Me.SwRadioButton6.ZSaveValue = Nothing
        Me.SwRadioButton6.ZTableName = Nothing
        '
        'SwLabel97
        '
        Me.SwLabel97.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel97.Location = New System.Drawing.Point(0, 280)
        Me.SwLabel97.Name = "SwLabel97"
        Me.SwLabel97.Size = New System.Drawing.Size(220, 23)
        Me.SwLabel97.TabIndex = 221
        Me.SwLabel97.Text = "Ferguson's Gravitational Line:"
        Me.SwLabel97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel97.ZControlId = 0
        '
        'SwTextBox53
        '
        Me.SwTextBox53.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox53.Location = New System.Drawing.Point(144, 512)
        Me.SwTextBox53.MaxLength = 1000
        Me.SwTextBox53.Multiline = True
        Me.SwTextBox53.Name = "SwTextBox53"
        Me.SwTextBox53.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox53.Size = New System.Drawing.Size(544, 124)
        Me.SwTextBox53.TabIndex = 32
        Me.SwTextBox53.Z_Val_FieldReference = Nothing
        Me.SwTextBox53.Z_Val_MaskEdit = ""
        Me.SwTextBox53.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NONE
        Me.SwTextBox53.Z_Val_Required = False
        Me.SwTextBox53.Z_Val_ShowErrorIcon = False
        Me.SwTextBox53.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NONE
        Me.SwTextBox53.Z_Val_ValidText = Nothing
        Me.SwTextBox53.ZColumnName = "lumb_impression"
        Me.SwTextBox53.ZControlId = 0
        Me.SwTextBox53.ZDataType = Nothing
        Me.SwTextBox53.ZIsKey = False
        Me.SwTextBox53.ZNotesMiscKey = False
        Me.SwTextBox53.ZScreenPartId = 60
        Me.SwTextBox53.ZTableName = Nothing
        '
        'SwLabel89
        '
        Me.SwLabel89.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel89.Location = New System.Drawing.Point(0, 520)
        Me.SwLabel89.Name = "SwLabel89"
        Me.SwLabel89.Size = New System.Drawing.Size(104, 23)
        Me.SwLabel89.TabIndex = 31
        Me.SwLabel89.Text = "Impression:"
        Me.SwLabel89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel89.ZControlId = 0
        '
        'SwTextBox18
        '
        Me.SwTextBox18.Location = New System.Drawing.Point(352, 184)
        Me.SwTextBox18.MaxLength = 100
        Me.SwTextBox18.Name = "SwTextBox18"
        Me.SwTextBox18.Size = New System.Drawing.Size(168, 24)
        Me.SwTextBox18.TabIndex = 18
        Me.SwTextBox18.Z_Val_FieldReference = Nothing
        Me.SwTextBox18.Z_Val_MaskEdit = ""
        Me.SwTextBox18.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NONE
        Me.SwTextBox18.Z_Val_Required = False
        Me.SwTextBox18.Z_Val_ShowErrorIcon = False
        Me.SwTextBox18.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NONE
        Me.SwTextBox18.Z_Val_ValidText = Nothing
        Me.SwTextBox18.ZColumnName = "lumb_disc_levels_sev"
        Me.SwTextBox18.ZControlId = 0
        Me.SwTextBox18.ZDataType = Nothing
        Me.SwTextBox18.ZIsKey = False
        Me.SwTextBox18.ZNotesMiscKey = False
        Me.SwTextBox18.ZScreenPartId = 0
        Me.SwTextBox18.ZTableName = Nothing
        '
        'SwLabel43
        '
        Me.SwLabel43.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel43.Location = New System.Drawing.Point(232, 184)
        Me.SwLabel43.Name = "SwLabel43"
        Me.SwLabel43.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel43.TabIndex = 17
        Me.SwLabel43.Text = "Levels Involved:"
        Me.SwLabel43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel43.ZControlId = 0
        '
        'SwTextBox49
        '
        Me.SwTextBox49.Location = New System.Drawing.Point(352, 156)
        Me.SwTextBox49.MaxLength = 100
        Me.SwTextBox49.Name = "SwTextBox49"
        Me.SwTextBox49.Size = New System.Drawing.Size(168, 24)
        Me.SwTextBox49.TabIndex = 15
        Me.SwTextBox49.Z_Val_FieldReference = Nothing
        Me.SwTextBox49.Z_Val_MaskEdit = ""
        Me.SwTextBox49.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NONE
        Me.SwTextBox49.Z_Val_Required = False
        Me.SwTextBox49.Z_Val_ShowErrorIcon = False
        Me.SwTextBox49.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NONE
        Me.SwTextBox49.Z_Val_ValidText = Nothing
        Me.SwTextBox49.ZColumnName = "lumb_disc_levels_mod"
        Me.SwTextBox49.ZControlId = 0
        Me.SwTextBox49.ZDataType = Nothing
        Me.SwTextBox49.ZIsKey = False
        Me.SwTextBox49.ZNotesMiscKey = False
        Me.SwTextBox49.ZScreenPartId = 0
        Me.SwTextBox49.ZTableName = Nothing
        '
        'SwLabel72
        '
        Me.SwLabel72.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel72.Location = New System.Drawing.Point(232, 156)
        Me.SwLabel72.Name = "SwLabel72"
        Me.SwLabel72.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel72.TabIndex = 14
        Me.SwLabel72.Text = "Levels Involved:"
        Me.SwLabel72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel72.ZControlId = 0
        '
        'SwTextBox50
        '
        Me.SwTextBox50.Location = New System.Drawing.Point(352, 128)
        Me.SwTextBox50.MaxLength = 100
        Me.SwTextBox50.Name = "SwTextBox50"
        Me.SwTextBox50.Size = New System.Drawing.Size(168, 24)
        Me.SwTextBox50.TabIndex = 12
        Me.SwTextBox50.Z_Val_FieldReference = Nothing
        Me.SwTextBox50.Z_Val_MaskEdit = ""
        Me.SwTextBox50.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NONE
        Me.SwTextBox50.Z_Val_Required = False
        Me.SwTextBox50.Z_Val_ShowErrorIcon = False
        Me.SwTextBox50.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NONE
        Me.SwTextBox50.Z_Val_ValidText = Nothing
        Me.SwTextBox50.ZColumnName = "lumb_disc_levels_mild"
        Me.SwTextBox50.ZControlId = 0
        Me.SwTextBox50.ZDataType = Nothing
        Me.SwTextBox50.ZIsKey = False
        Me.SwTextBox50.ZNotesMiscKey = False
        Me.SwTextBox50.ZScreenPartId = 0
        Me.SwTextBox50.ZTableName = Nothing
        '
        'SwLabel74
        '
        Me.SwLabel74.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel74.Location = New System.Drawing.Point(232, 128)
        Me.SwLabel74.Name = "SwLabel74"
        Me.SwLabel74.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel74.TabIndex = 11
        Me.SwLabel74.Text = "Levels Involved:"
        Me.SwLabel74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel74.ZControlId = 0
        '
        'SwCheckBox35
        '
        Me.SwCheckBox35.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox35.Location = New System.Drawing.Point(136, 156)
        Me.SwCheckBox35.Name = "SwCheckBox35"
        Me.SwCheckBox35.Size = New System.Drawing.Size(92, 24)
        Me.SwCheckBox35.TabIndex = 13
        Me.SwCheckBox35.Text = "Moderate"
        Me.SwCheckBox35.UseVisualStyleBackColor = False
        Me.SwCheckBox35.ZCheckedColor = 0
        Me.SwCheckBox35.ZColumnName = "lumb_disc_state_mod"
        Me.SwCheckBox35.ZControlId = 0
        Me.SwCheckBox35.ZDatabaseValue = Nothing
        Me.SwCheckBox35.ZIsKey = False
        Me.SwCheckBox35.ZSaveValue = ""
        Me.SwCheckBox35.ZTableName = Nothing
        '
        'SwCheckBox36
        '
        Me.SwCheckBox36.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox36.Location = New System.Drawing.Point(136, 184)
        Me.SwCheckBox36.Name = "SwCheckBox36"
        Me.SwCheckBox36.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox36.TabIndex = 16
        Me.SwCheckBox36.Text = "Severe"
        Me.SwCheckBox36.UseVisualStyleBackColor = False
        Me.SwCheckBox36.ZCheckedColor = 0
        Me.SwCheckBox36.ZColumnName = "lumb_disc_state_sev"
        Me.SwCheckBox36.ZControlId = 0
        Me.SwCheckBox36.ZDatabaseValue = Nothing
        Me.SwCheckBox36.ZIsKey = False
        Me.SwCheckBox36.ZSaveValue = ""
        Me.SwCheckBox36.ZTableName = Nothing
        '
        'SwCheckBox37
        '
        Me.SwCheckBox37.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox37.Location = New System.Drawing.Point(136, 128)
        Me.SwCheckBox37.Name = "SwCheckBox37"
        Me.SwCheckBox37.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox37.TabIndex = 10
        Me.SwCheckBox37.Text = "Mild"
        Me.SwCheckBox37.UseVisualStyleBackColor = False
        Me.SwCheckBox37.ZCheckedColor = 0
        Me.SwCheckBox37.ZColumnName = "lumb_disc_state_mild"
        Me.SwCheckBox37.ZControlId = 0
        Me.SwCheckBox37.ZDatabaseValue = Nothing
        Me.SwCheckBox37.ZIsKey = False
        Me.SwCheckBox37.ZSaveValue = ""
        Me.SwCheckBox37.ZTableName = Nothing
        '
        'SwLabel86
        '
        Me.SwLabel86.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel86.Location = New System.Drawing.Point(0, 128)
        Me.SwLabel86.Name = "SwLabel86"
        Me.SwLabel86.Size = New System.Drawing.Size(119, 23)
        Me.SwLabel86.TabIndex = 30
        Me.SwLabel86.Text = "Decreased Disc:"
        Me.SwLabel86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel86.ZControlId = 0
        '
        'SwTextBox42
        '
        Me.SwTextBox42.Location = New System.Drawing.Point(172, 8)
        Me.SwTextBox42.MaxLength = 40
        Me.SwTextBox42.Name = "SwTextBox42"
        Me.SwTextBox42.Size = New System.Drawing.Size(348, 24)
        Me.SwTextBox42.TabIndex = 0
        Me.SwTextBox42.Z_Val_FieldReference = Nothing
        Me.SwTextBox42.Z_Val_MaskEdit = ""
        Me.SwTextBox42.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NONE
        Me.SwTextBox42.Z_Val_Required = False
        Me.SwTextBox42.Z_Val_ShowErrorIcon = False
        Me.SwTextBox42.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NONE
        Me.SwTextBox42.Z_Val_ValidText = Nothing
        Me.SwTextBox42.ZColumnName = "lumb_facet_levels"
        Me.SwTextBox42.ZControlId = 0
        Me.SwTextBox42.ZDataType = Nothing
        Me.SwTextBox42.ZIsKey = False
        Me.SwTextBox42.ZNotesMiscKey = False
        Me.SwTextBox42.ZScreenPartId = 0
        Me.SwTextBox42.ZTableName = Nothing
        '
        'SwLabel78
        '
        Me.SwLabel78.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel78.Location = New System.Drawing.Point(0, 8)
        Me.SwLabel78.Name = "SwLabel78"
        Me.SwLabel78.Size = New System.Drawing.Size(164, 23)
        Me.SwLabel78.TabIndex = 0
        Me.SwLabel78.Text = "Facet Arthrosis Levels:"
        Me.SwLabel78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel78.ZControlId = 0
        '
        'SwTextBox19
        '
        Me.SwTextBox19.Location = New System.Drawing.Point(352, 96)
        Me.SwTextBox19.MaxLength = 100
        Me.SwTextBox19.Name = "SwTextBox19"
        Me.SwTextBox19.Size = New System.Drawing.Size(168, 24)
        Me.SwTextBox19.TabIndex = 9
        Me.SwTextBox19.Z_Val_FieldReference = Nothing
        Me.SwTextBox19.Z_Val_MaskEdit = ""
        Me.SwTextBox19.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NONE
        Me.SwTextBox19.Z_Val_Required = False
        Me.SwTextBox19.Z_Val_ShowErrorIcon = False
        Me.SwTextBox19.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NONE
        Me.SwTextBox19.Z_Val_ValidText = Nothing
        Me.SwTextBox19.ZColumnName = "lumb_osteo_level_posterior"
        Me.SwTextBox19.ZControlId = 0
        Me.SwTextBox19.ZDataType = Nothing
        Me.SwTextBox19.ZIsKey = False
        Me.SwTextBox19.ZNotesMiscKey = False
        Me.SwTextBox19.ZScreenPartId = 0
        Me.SwTextBox19.ZTableName = Nothing
        '
        'SwLabel44
        '
        Me.SwLabel44.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel44.Location = New System.Drawing.Point(232, 96)
        Me.SwLabel44.Name = "SwLabel44"
        Me.SwLabel44.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel44.TabIndex = 8
        Me.SwLabel44.Text = "Levels Involved:"
        Me.SwLabel44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel44.ZControlId = 0
        '
        'SwTextBox37
        '
        Me.SwTextBox37.Location = New System.Drawing.Point(352, 68)
        Me.SwTextBox37.MaxLength = 100
        Me.SwTextBox37.Name = "SwTextBox37"
        Me.SwTextBox37.Size = New System.Drawing.Size(168, 24)
        Me.SwTextBox37.TabIndex = 6
        Me.SwTextBox37.Z_Val_FieldReference = Nothing
        Me.SwTextBox37.Z_Val_MaskEdit = ""
        Me.SwTextBox37.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NONE
        Me.SwTextBox37.Z_Val_Required = False
        Me.SwTextBox37.Z_Val_ShowErrorIcon = False
        Me.SwTextBox37.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NONE
        Me.SwTextBox37.Z_Val_ValidText = Nothing
        Me.SwTextBox37.ZColumnName = "lumb_osteo_level_lateral"
        Me.SwTextBox37.ZControlId = 0
        Me.SwTextBox37.ZDataType = Nothing
        Me.SwTextBox37.ZIsKey = False
        Me.SwTextBox37.ZNotesMiscKey = False
        Me.SwTextBox37.ZScreenPartId = 0
        Me.SwTextBox37.ZTableName = Nothing
        '
        'SwLabel45
        '
        Me.SwLabel45.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel45.Location = New System.Drawing.Point(232, 68)
        Me.SwLabel45.Name = "SwLabel45"
        Me.SwLabel45.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel45.TabIndex = 5
        Me.SwLabel45.Text = "Levels Involved:"
        Me.SwLabel45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel45.ZControlId = 0
        '
        'SwTextBox38
        '
        Me.SwTextBox38.Location = New System.Drawing.Point(352, 40)
        Me.SwTextBox38.MaxLength = 100
        Me.SwTextBox38.Name = "SwTextBox38"
        Me.SwTextBox38.Size = New System.Drawing.Size(168, 24)
        Me.SwTextBox38.TabIndex = 3
        Me.SwTextBox38.Z_Val_FieldReference = Nothing
        Me.SwTextBox38.Z_Val_MaskEdit = ""
        Me.SwTextBox38.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NONE
        Me.SwTextBox38.Z_Val_Required = False
        Me.SwTextBox38.Z_Val_ShowErrorIcon = False
        Me.SwTextBox38.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NONE
        Me.SwTextBox38.Z_Val_ValidText = Nothing
        Me.SwTextBox38.ZColumnName = "lumb_osteo_level_anterior"
        Me.SwTextBox38.ZControlId = 0
        Me.SwTextBox38.ZDataType = Nothing
        Me.SwTextBox38.ZIsKey = False
        Me.SwTextBox38.ZNotesMiscKey = False
        Me.SwTextBox38.ZScreenPartId = 0
        Me.SwTextBox38.ZTableName = Nothing
        '
        'SwLabel46
        '
        Me.SwLabel46.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel46.Location = New System.Drawing.Point(232, 40)
        Me.SwLabel46.Name = "SwLabel46"
        Me.SwLabel46.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel46.TabIndex = 2
        Me.SwLabel46.Text = "Levels Involved:"
        Me.SwLabel46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel46.ZControlId = 0
        '
        'SwCheckBox19
        '
        Me.SwCheckBox19.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox19.Location = New System.Drawing.Point(136, 68)
        Me.SwCheckBox19.Name = "SwCheckBox19"
        Me.SwCheckBox19.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox19.TabIndex = 4
        Me.SwCheckBox19.Text = "Lateral"
        Me.SwCheckBox19.UseVisualStyleBackColor = False
        Me.SwCheckBox19.ZCheckedColor = 0
        Me.SwCheckBox19.ZColumnName = "lumb_osteo_lateral"
        Me.SwCheckBox19.ZControlId = 0
        Me.SwCheckBox19.ZDatabaseValue = Nothing
        Me.SwCheckBox19.ZIsKey = False
        Me.SwCheckBox19.ZSaveValue = ""
        Me.SwCheckBox19.ZTableName = Nothing
        '
        'SwCheckBox26
        '
        Me.SwCheckBox26.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox26.Location = New System.Drawing.Point(136, 96)
        Me.SwCheckBox26.Name = "SwCheckBox26"
        Me.SwCheckBox26.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox26.TabIndex = 7
        Me.SwCheckBox26.Text = "Posterior"
        Me.SwCheckBox26.UseVisualStyleBackColor = False
        Me.SwCheckBox26.ZCheckedColor = 0
        Me.SwCheckBox26.ZColumnName = "lumb_osteo_posterior"
        Me.SwCheckBox26.ZControlId = 0
        Me.SwCheckBox26.ZDatabaseValue = Nothing
        Me.SwCheckBox26.ZIsKey = False
        Me.SwCheckBox26.ZSaveValue = ""
        Me.SwCheckBox26.ZTableName = Nothing
        '
        'SwCheckBox27
        '
        Me.SwCheckBox27.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox27.Location = New System.Drawing.Point(136, 40)
        Me.SwCheckBox27.Name = "SwCheckBox27"
        Me.SwCheckBox27.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox27.TabIndex = 1
        Me.SwCheckBox27.Text = "Anterior"
        Me.SwCheckBox27.UseVisualStyleBackColor = False
        Me.SwCheckBox27.ZCheckedColor = 0
        Me.SwCheckBox27.ZColumnName = "lumb_osteo_anterior"
        Me.SwCheckBox27.ZControlId = 0
        Me.SwCheckBox27.ZDatabaseValue = Nothing
        Me.SwCheckBox27.ZIsKey = False
        Me.SwCheckBox27.ZSaveValue = ""
        Me.SwCheckBox27.ZTableName = Nothing
        '
        'SwLabel73
        '
        Me.SwLabel73.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel73.Location = New System.Drawing.Point(0, 40)
        Me.SwLabel73.Name = "SwLabel73"
        Me.SwLabel73.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel73.TabIndex = 2
        Me.SwLabel73.Text = "Osteophytes:"
        Me.SwLabel73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel73.ZControlId = 0
        '
        'SwTextBox15
        '
        Me.SwTextBox15.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox15.Location = New System.Drawing.Point(144, 372)
        Me.SwTextBox15.MaxLength = 1000
        Me.SwTextBox15.Multiline = True
        Me.SwTextBox15.Name = "SwTextBox15"
        Me.SwTextBox15.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox15.Size = New System.Drawing.Size(544, 132)
        Me.SwTextBox15.TabIndex = 24
        Me.SwTextBox15.Z_Val_FieldReference = Nothing
        Me.SwTextBox15.Z_Val_MaskEdit = ""
        Me.SwTextBox15.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NONE
        Me.SwTextBox15.Z_Val_Required = False
        Me.SwTextBox15.Z_Val_ShowErrorIcon = False
        Me.SwTextBox15.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NONE
        Me.SwTextBox15.Z_Val_ValidText = Nothing
        Me.SwTextBox15.ZColumnName = "lumb_comments"
        Me.SwTextBox15.ZControlId = 0
        Me.SwTextBox15.ZDataType = Nothing
        Me.SwTextBox15.ZIsKey = False
        Me.SwTextBox15.ZNotesMiscKey = False
        Me.SwTextBox15.ZScreenPartId = 47
        Me.SwTextBox15.ZTableName = Nothing
        '
        'SwLabel40
        '
        Me.SwLabel40.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel40.Location = New System.Drawing.Point(0, 380)
        Me.SwLabel40.Name = "SwLabel40"
        Me.SwLabel40.Size = New System.Drawing.Size(104, 23)
        Me.SwLabel40.TabIndex = 23
        Me.SwLabel40.Text = "Comments:"
        Me.SwLabel40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel40.ZControlId = 0
        '
        'SwTextBox16
        '
        Me.SwTextBox16.Location = New System.Drawing.Point(288, 248)
        Me.SwTextBox16.MaxLength = 40
        Me.SwTextBox16.Name = "SwTextBox16"
        Me.SwTextBox16.Size = New System.Drawing.Size(400, 24)
        Me.SwTextBox16.TabIndex = 22
        Me.SwTextBox16.Z_Val_FieldReference = Nothing
        Me.SwTextBox16.Z_Val_MaskEdit = ""
        Me.SwTextBox16.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NONE
        Me.SwTextBox16.Z_Val_Required = False
        Me.SwTextBox16.Z_Val_ShowErrorIcon = False
        Me.SwTextBox16.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NONE
        Me.SwTextBox16.Z_Val_ValidText = Nothing
        Me.SwTextBox16.ZColumnName = "lumb_compression"
        Me.SwTextBox16.ZControlId = 0
        Me.SwTextBox16.ZDataType = Nothing
        Me.SwTextBox16.ZIsKey = False
        Me.SwTextBox16.ZNotesMiscKey = False
        Me.SwTextBox16.ZScreenPartId = 0
        Me.SwTextBox16.ZTableName = Nothing
        '
        'SwLabel41
        '
        Me.SwLabel41.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel41.Location = New System.Drawing.Point(0, 248)
        Me.SwLabel41.Name = "SwLabel41"
        Me.SwLabel41.Size = New System.Drawing.Size(272, 23)
        Me.SwLabel41.TabIndex = 21
        Me.SwLabel41.Text = "Compression Fx/Endplate Deformities:"
        Me.SwLabel41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel41.ZControlId = 0
        '
        'SwTextBox17
        '
        Me.SwTextBox17.Location = New System.Drawing.Point(288, 216)
        Me.SwTextBox17.MaxLength = 40
        Me.SwTextBox17.Name = "SwTextBox17"
        Me.SwTextBox17.Size = New System.Drawing.Size(400, 24)
        Me.SwTextBox17.TabIndex = 20
        Me.SwTextBox17.Z_Val_FieldReference = Nothing
        Me.SwTextBox17.Z_Val_MaskEdit = ""
        Me.SwTextBox17.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NONE
        Me.SwTextBox17.Z_Val_Required = False
        Me.SwTextBox17.Z_Val_ShowErrorIcon = False
        Me.SwTextBox17.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NONE
        Me.SwTextBox17.Z_Val_ValidText = Nothing
        Me.SwTextBox17.ZColumnName = "lumb_joint_space"
        Me.SwTextBox17.ZControlId = 0
        Me.SwTextBox17.ZDataType = Nothing
        Me.SwTextBox17.ZIsKey = False
        Me.SwTextBox17.ZNotesMiscKey = False
        Me.SwTextBox17.ZScreenPartId = 0
        Me.SwTextBox17.ZTableName = Nothing
        '
        'SwLabel42
        '
        Me.SwLabel42.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel42.Location = New System.Drawing.Point(0, 216)
        Me.SwLabel42.Name = "SwLabel42"
        Me.SwLabel42.Size = New System.Drawing.Size(272, 23)
        Me.SwLabel42.TabIndex = 19
        Me.SwLabel42.Text = "Joint Space:  Foraminal Encroachment"
        Me.SwLabel42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel42.ZControlId = 0
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.SwTextBox22)
        Me.TabPage4.Controls.Add(Me.SwLabel59)
        Me.TabPage4.Location = New System.Drawing.Point(4, 27)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(698, 665)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Other"
        '
        'SwTextBox22
        '
        Me.SwTextBox22.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox22.Location = New System.Drawing.Point(104, 8)
        Me.SwTextBox22.MaxLength = 6000
        Me.SwTextBox22.Multiline = True
        Me.SwTextBox22.Name = "SwTextBox22"
        Me.SwTextBox22.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox22.Size = New System.Drawing.Size(592, 624)
        Me.SwTextBox22.TabIndex = 198
        Me.SwTextBox22.Z_Val_FieldReference = Nothing
        Me.SwTextBox22.Z_Val_MaskEdit = ""
        Me.SwTextBox22.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NONE
        Me.SwTextBox22.Z_Val_Required = False
        Me.SwTextBox22.Z_Val_ShowErrorIcon = False
        Me.SwTextBox22.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.NONE
        Me.SwTextBox22.Z_Val_ValidText = Nothing
        Me.SwTextBox22.ZColumnName = "other_comments"
        Me.SwTextBox22.ZControlId = 0
        Me.SwTextBox22.ZDataType = Nothing
        Me.SwTextBox22.ZIsKey = False
        Me.SwTextBox22.ZNotesMiscKey = False
        Me.SwTextBox22.ZScreenPartId = 48
        Me.SwTextBox22.ZTableName = Nothing
        '
        'SwLabel59
        '
        Me.SwLabel59.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel59.Location = New System.Drawing.Point(8, 8)
        Me.SwLabel59.Name = "SwLabel59"
        Me.SwLabel59.Size = New System.Drawing.Size(104, 24)
        Me.SwLabel59.TabIndex = 197
        Me.SwLabel59.Text = "Comments:"
        Me.SwLabel59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel59.ZControlId = 0

    End Sub
End Class
