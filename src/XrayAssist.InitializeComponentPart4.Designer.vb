Partial Public Class XrayAssist
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'SwPanel23
        '
        Me.SwPanel23.TabIndex = 153
        Me.SwPanel23.ZPanelType = 1
        '
        'SwRadioButton62
        '
        Me.SwRadioButton62.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton62.Location = New System.Drawing.Point(280, 0)
        Me.SwRadioButton62.Name = "SwRadioButton62"
        Me.SwRadioButton62.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton62.TabIndex = 2
        Me.SwRadioButton62.Text = "Severe"
        Me.SwRadioButton62.UseVisualStyleBackColor = False
        Me.SwRadioButton62.ZCheckedColor = 0
        Me.SwRadioButton62.ZColumnName = "thor_antalgia"
        Me.SwRadioButton62.ZControlId = CType(0, Long)
        Me.SwRadioButton62.ZDatabaseValue = Nothing
        Me.SwRadioButton62.ZFamily = CType(0, Long)
        Me.SwRadioButton62.ZIsKey = False
        Me.SwRadioButton62.ZSaveValue = Nothing
        Me.SwRadioButton62.ZTableName = Nothing
        '
        'SwRadioButton63
        '
        Me.SwRadioButton63.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton63.Location = New System.Drawing.Point(144, 0)
        Me.SwRadioButton63.Name = "SwRadioButton63"
        Me.SwRadioButton63.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton63.TabIndex = 1
        Me.SwRadioButton63.Text = "Moderate"
        Me.SwRadioButton63.UseVisualStyleBackColor = False
        Me.SwRadioButton63.ZCheckedColor = 0
        Me.SwRadioButton63.ZColumnName = "thor_antalgia"
        Me.SwRadioButton63.ZControlId = CType(0, Long)
        Me.SwRadioButton63.ZDatabaseValue = Nothing
        Me.SwRadioButton63.ZFamily = CType(0, Long)
        Me.SwRadioButton63.ZIsKey = False
        Me.SwRadioButton63.ZSaveValue = Nothing
        Me.SwRadioButton63.ZTableName = Nothing
        '
        'SwRadioButton64
        '
        Me.SwRadioButton64.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton64.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton64.Name = "SwRadioButton64"
        Me.SwRadioButton64.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton64.TabIndex = 0
        Me.SwRadioButton64.Text = "Mild"
        Me.SwRadioButton64.UseVisualStyleBackColor = False
        Me.SwRadioButton64.ZCheckedColor = 0
        Me.SwRadioButton64.ZColumnName = "thor_antalgia"
        Me.SwRadioButton64.ZControlId = CType(0, Long)
        Me.SwRadioButton64.ZDatabaseValue = Nothing
        Me.SwRadioButton64.ZFamily = CType(1, Long)
        Me.SwRadioButton64.ZIsKey = False
        Me.SwRadioButton64.ZSaveValue = Nothing
        Me.SwRadioButton64.ZTableName = Nothing
        '
        'SwLabel29
        '
        Me.SwLabel29.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel29.Location = New System.Drawing.Point(0, 376)
        Me.SwLabel29.Name = "SwLabel29"
        Me.SwLabel29.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel29.TabIndex = 27
        Me.SwLabel29.Text = "Scoliosis:"
        Me.SwLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel29.ZControlId = CType(0, Long)
        '
        'SwLabel32
        '
        Me.SwLabel32.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel32.Location = New System.Drawing.Point(0, 264)
        Me.SwLabel32.Name = "SwLabel32"
        Me.SwLabel32.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel32.TabIndex = 21
        Me.SwLabel32.Text = "Evidence Antalgia:"
        Me.SwLabel32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel32.ZControlId = CType(0, Long)
        '
        'SwLabel33
        '
        Me.SwLabel33.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel33.Location = New System.Drawing.Point(0, 208)
        Me.SwLabel33.Name = "SwLabel33"
        Me.SwLabel33.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel33.TabIndex = 19
        Me.SwLabel33.Text = "Curvature:"
        Me.SwLabel33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel33.ZControlId = CType(0, Long)
        '
        'SwLabel34
        '
        Me.SwLabel34.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel34.Location = New System.Drawing.Point(304, 176)
        Me.SwLabel34.Name = "SwLabel34"
        Me.SwLabel34.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel34.TabIndex = 17
        Me.SwLabel34.Text = "Rotation noted at:"
        Me.SwLabel34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel34.ZControlId = CType(0, Long)
        '
        'SwCheckBox59
        '
        Me.SwCheckBox59.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox59.Location = New System.Drawing.Point(176, 176)
        Me.SwCheckBox59.Name = "SwCheckBox59"
        Me.SwCheckBox59.Size = New System.Drawing.Size(136, 24)
        Me.SwCheckBox59.TabIndex = 16
        Me.SwCheckBox59.Text = "Largely Midline"
        Me.SwCheckBox59.UseVisualStyleBackColor = False
        Me.SwCheckBox59.ZCheckedColor = 0
        Me.SwCheckBox59.ZColumnName = "thor_spin_midline"
        Me.SwCheckBox59.ZControlId = CType(0, Long)
        Me.SwCheckBox59.ZDatabaseValue = Nothing
        Me.SwCheckBox59.ZIsKey = False
        Me.SwCheckBox59.ZSaveValue = ""
        Me.SwCheckBox59.ZTableName = Nothing
        '
        'SwLabel35
        '
        Me.SwLabel35.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel35.Location = New System.Drawing.Point(0, 176)
        Me.SwLabel35.Name = "SwLabel35"
        Me.SwLabel35.Size = New System.Drawing.Size(168, 23)
        Me.SwLabel35.TabIndex = 15
        Me.SwLabel35.Text = "Spinous processes are:"
        Me.SwLabel35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel35.ZControlId = CType(0, Long)
        '
        'SwLabel36
        '
        Me.SwLabel36.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel36.Location = New System.Drawing.Point(0, 144)
        Me.SwLabel36.Name = "SwLabel36"
        Me.SwLabel36.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel36.TabIndex = 14
        Me.SwLabel36.Text = "Thoracic Listing:"
        Me.SwLabel36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel36.ZControlId = CType(0, Long)
        '
        'SwLabel37
        '
        Me.SwLabel37.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel37.Location = New System.Drawing.Point(144, 112)
        Me.SwLabel37.Name = "SwLabel37"
        Me.SwLabel37.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel37.TabIndex = 12
        Me.SwLabel37.Text = "Other:"
        Me.SwLabel37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel37.ZControlId = CType(0, Long)
        '
        'SwTextBox14
        '
        Me.SwTextBox14.Location = New System.Drawing.Point(208, 112)
        Me.SwTextBox14.MaxLength = 200
        Me.SwTextBox14.Name = "SwTextBox14"
        Me.SwTextBox14.Size = New System.Drawing.Size(480, 24)
        Me.SwTextBox14.TabIndex = 13
        Me.SwTextBox14.Z_Val_FieldReference = Nothing
        Me.SwTextBox14.Z_Val_MaskEdit = ""
        Me.SwTextBox14.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox14.Z_Val_Required = False
        Me.SwTextBox14.Z_Val_ShowErrorIcon = False
        Me.SwTextBox14.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox14.Z_Val_ValidText = Nothing
        Me.SwTextBox14.ZColumnName = "thor_evid_other"
        Me.SwTextBox14.ZControlId = CType(0, Long)
        Me.SwTextBox14.ZDataType = Nothing
        Me.SwTextBox14.ZIsKey = False
        Me.SwTextBox14.ZNotesMiscKey = False
        Me.SwTextBox14.ZScreenPartId = CType(0, Long)
        Me.SwTextBox14.ZTableName = Nothing
        '
        'SwCheckBox63
        '
        Me.SwCheckBox63.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox63.Location = New System.Drawing.Point(144, 88)
        Me.SwCheckBox63.Name = "SwCheckBox63"
        Me.SwCheckBox63.Size = New System.Drawing.Size(544, 24)
        Me.SwCheckBox63.TabIndex = 11
        Me.SwCheckBox63.Text = "No fracture, dislocation, or gross pathology apparent to the extent visualized"
        Me.SwCheckBox63.UseVisualStyleBackColor = False
        Me.SwCheckBox63.ZCheckedColor = 0
        Me.SwCheckBox63.ZColumnName = "thor_evid_nofracture"
        Me.SwCheckBox63.ZControlId = CType(0, Long)
        Me.SwCheckBox63.ZDatabaseValue = Nothing
        Me.SwCheckBox63.ZIsKey = False
        Me.SwCheckBox63.ZSaveValue = "No Fracture"
        Me.SwCheckBox63.ZTableName = Nothing
        '
        'SwCheckBox64
        '
        Me.SwCheckBox64.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox64.Location = New System.Drawing.Point(144, 64)
        Me.SwCheckBox64.Name = "SwCheckBox64"
        Me.SwCheckBox64.Size = New System.Drawing.Size(144, 24)
        Me.SwCheckBox64.TabIndex = 9
        Me.SwCheckBox64.Text = "Osteoarthritis"
        Me.SwCheckBox64.UseVisualStyleBackColor = False
        Me.SwCheckBox64.ZCheckedColor = 0
        Me.SwCheckBox64.ZColumnName = "thor_evid_arthritis"
        Me.SwCheckBox64.ZControlId = CType(0, Long)
        Me.SwCheckBox64.ZDatabaseValue = Nothing
        Me.SwCheckBox64.ZIsKey = False
        Me.SwCheckBox64.ZSaveValue = ""
        Me.SwCheckBox64.ZTableName = Nothing
        '
        'SwCheckBox66
        '
        Me.SwCheckBox66.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox66.Location = New System.Drawing.Point(456, 40)
        Me.SwCheckBox66.Name = "SwCheckBox66"
        Me.SwCheckBox66.Size = New System.Drawing.Size(144, 24)
        Me.SwCheckBox66.TabIndex = 8
        Me.SwCheckBox66.Text = "Gross Pathology"
        Me.SwCheckBox66.UseVisualStyleBackColor = False
        Me.SwCheckBox66.ZCheckedColor = 0
        Me.SwCheckBox66.ZColumnName = "thor_evid_grosspath"
        Me.SwCheckBox66.ZControlId = CType(0, Long)
        Me.SwCheckBox66.ZDatabaseValue = Nothing
        Me.SwCheckBox66.ZIsKey = False
        Me.SwCheckBox66.ZSaveValue = ""
        Me.SwCheckBox66.ZTableName = Nothing
        '
        'SwCheckBox67
        '
        Me.SwCheckBox67.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox67.Location = New System.Drawing.Point(304, 64)
        Me.SwCheckBox67.Name = "SwCheckBox67"
        Me.SwCheckBox67.Size = New System.Drawing.Size(120, 24)
        Me.SwCheckBox67.TabIndex = 10
        Me.SwCheckBox67.Text = "Osteoporosis"
        Me.SwCheckBox67.UseVisualStyleBackColor = False
        Me.SwCheckBox67.ZCheckedColor = 0
        Me.SwCheckBox67.ZColumnName = "thor_evid_porosis"
        Me.SwCheckBox67.ZControlId = CType(0, Long)
        Me.SwCheckBox67.ZDatabaseValue = Nothing
        Me.SwCheckBox67.ZIsKey = False
        Me.SwCheckBox67.ZSaveValue = ""
        Me.SwCheckBox67.ZTableName = Nothing
        '
        'SwCheckBox68
        '
        Me.SwCheckBox68.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox68.Location = New System.Drawing.Point(304, 40)
        Me.SwCheckBox68.Name = "SwCheckBox68"
        Me.SwCheckBox68.Size = New System.Drawing.Size(160, 24)
        Me.SwCheckBox68.TabIndex = 7
        Me.SwCheckBox68.Text = "Dislocation"
        Me.SwCheckBox68.UseVisualStyleBackColor = False
        Me.SwCheckBox68.ZCheckedColor = 0
        Me.SwCheckBox68.ZColumnName = "thor_evid_dislocation"
        Me.SwCheckBox68.ZControlId = CType(0, Long)
        Me.SwCheckBox68.ZDatabaseValue = Nothing
        Me.SwCheckBox68.ZIsKey = False
        Me.SwCheckBox68.ZSaveValue = ""
        Me.SwCheckBox68.ZTableName = Nothing
        '
        'SwLabel38
        '
        Me.SwLabel38.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel38.Location = New System.Drawing.Point(0, 40)
        Me.SwLabel38.Name = "SwLabel38"
        Me.SwLabel38.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel38.TabIndex = 5
        Me.SwLabel38.Text = "Evidence Of:"
        Me.SwLabel38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel38.ZControlId = CType(0, Long)
        '
        'SwCheckBox73
        '
        Me.SwCheckBox73.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox73.Location = New System.Drawing.Point(304, 8)
        Me.SwCheckBox73.Name = "SwCheckBox73"
        Me.SwCheckBox73.Size = New System.Drawing.Size(136, 24)
        Me.SwCheckBox73.TabIndex = 2
        Me.SwCheckBox73.Text = "Lateral"
        Me.SwCheckBox73.UseVisualStyleBackColor = False
        Me.SwCheckBox73.ZCheckedColor = 0
        Me.SwCheckBox73.ZColumnName = "thor_view_lateral"
        Me.SwCheckBox73.ZControlId = CType(0, Long)
        Me.SwCheckBox73.ZDatabaseValue = Nothing
        Me.SwCheckBox73.ZIsKey = False
        Me.SwCheckBox73.ZSaveValue = ""
        Me.SwCheckBox73.ZTableName = Nothing
        '
        'SwCheckBox74
        '
        Me.SwCheckBox74.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox74.Location = New System.Drawing.Point(456, 8)
        Me.SwCheckBox74.Name = "SwCheckBox74"
        Me.SwCheckBox74.Size = New System.Drawing.Size(144, 24)
        Me.SwCheckBox74.TabIndex = 3
        Me.SwCheckBox74.Text = "Swimmer's View"
        Me.SwCheckBox74.UseVisualStyleBackColor = False
        Me.SwCheckBox74.ZCheckedColor = 0
        Me.SwCheckBox74.ZColumnName = "thor_view_swim"
        Me.SwCheckBox74.ZControlId = CType(0, Long)
        Me.SwCheckBox74.ZDatabaseValue = Nothing
        Me.SwCheckBox74.ZIsKey = False
        Me.SwCheckBox74.ZSaveValue = ""
        Me.SwCheckBox74.ZTableName = Nothing
        '
        'SwCheckBox75
        '
        Me.SwCheckBox75.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox75.Location = New System.Drawing.Point(600, 8)
        Me.SwCheckBox75.Name = "SwCheckBox75"
        Me.SwCheckBox75.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox75.TabIndex = 4
        Me.SwCheckBox75.Text = "Chest"
        Me.SwCheckBox75.UseVisualStyleBackColor = False
        Me.SwCheckBox75.ZCheckedColor = 0
        Me.SwCheckBox75.ZColumnName = "thor_view_chest"
        Me.SwCheckBox75.ZControlId = CType(0, Long)
        Me.SwCheckBox75.ZDatabaseValue = Nothing
        Me.SwCheckBox75.ZIsKey = False
        Me.SwCheckBox75.ZSaveValue = ""
        Me.SwCheckBox75.ZTableName = Nothing
        '
        'SwCheckBox76
        '
        Me.SwCheckBox76.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox76.Location = New System.Drawing.Point(144, 8)
        Me.SwCheckBox76.Name = "SwCheckBox76"
        Me.SwCheckBox76.Size = New System.Drawing.Size(160, 24)
        Me.SwCheckBox76.TabIndex = 1
        Me.SwCheckBox76.Text = "A-P"
        Me.SwCheckBox76.UseVisualStyleBackColor = False
        Me.SwCheckBox76.ZCheckedColor = 0
        Me.SwCheckBox76.ZColumnName = "thor_view_ap"
        Me.SwCheckBox76.ZControlId = CType(0, Long)
        Me.SwCheckBox76.ZDatabaseValue = Nothing
        Me.SwCheckBox76.ZIsKey = False
        Me.SwCheckBox76.ZSaveValue = ""
        Me.SwCheckBox76.ZTableName = Nothing
        '
        'SwLabel39
        '
        Me.SwLabel39.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel39.Location = New System.Drawing.Point(0, 8)
        Me.SwLabel39.Name = "SwLabel39"
        Me.SwLabel39.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel39.TabIndex = 0
        Me.SwLabel39.Text = "Views Taken:"
        Me.SwLabel39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel39.ZControlId = CType(0, Long)
        '
        'SwPanel12
        '
        Me.SwPanel12.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel12.Controls.Add(Me.cmbThorScolIntensity)
        Me.SwPanel12.Controls.Add(Me.SwRadioButton33)
        Me.SwPanel12.Controls.Add(Me.SwRadioButton34)
        Me.SwPanel12.Location = New System.Drawing.Point(144, 376)
        Me.SwPanel12.Name = "SwPanel12"
        Me.SwPanel12.Size = New System.Drawing.Size(440, 24)
        Me.SwPanel12.TabIndex = 152
        Me.SwPanel12.ZPanelType = 1
        '
        'cmbThorScolIntensity
        '
        Me.cmbThorScolIntensity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbThorScolIntensity.Location = New System.Drawing.Point(280, -1)
        Me.cmbThorScolIntensity.Name = "cmbThorScolIntensity"
        Me.cmbThorScolIntensity.Size = New System.Drawing.Size(144, 26)
        Me.cmbThorScolIntensity.TabIndex = 2
        Me.cmbThorScolIntensity.ZColumnName = "thor_scoli_intensity"
        Me.cmbThorScolIntensity.ZComboBoxId = CType(-24, Long)
        Me.cmbThorScolIntensity.ZControlId = CType(0, Long)
        Me.cmbThorScolIntensity.ZDataType = Nothing
        Me.cmbThorScolIntensity.ZIsKey = False
        Me.cmbThorScolIntensity.ZTableName = Nothing
        '
        'SwRadioButton33
        '
        Me.SwRadioButton33.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton33.Location = New System.Drawing.Point(148, 0)
        Me.SwRadioButton33.Name = "SwRadioButton33"
        Me.SwRadioButton33.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton33.TabIndex = 1
        Me.SwRadioButton33.Text = "Left Convex"
        Me.SwRadioButton33.UseVisualStyleBackColor = False
        Me.SwRadioButton33.ZCheckedColor = 0
        Me.SwRadioButton33.ZColumnName = "thor_scoli_convex"
        Me.SwRadioButton33.ZControlId = CType(0, Long)
        Me.SwRadioButton33.ZDatabaseValue = Nothing
        Me.SwRadioButton33.ZFamily = CType(0, Long)
        Me.SwRadioButton33.ZIsKey = False
        Me.SwRadioButton33.ZSaveValue = Nothing
        Me.SwRadioButton33.ZTableName = Nothing
        '
        'SwRadioButton34
        '
        Me.SwRadioButton34.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton34.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton34.Name = "SwRadioButton34"
        Me.SwRadioButton34.Size = New System.Drawing.Size(136, 24)
        Me.SwRadioButton34.TabIndex = 0
        Me.SwRadioButton34.Text = "Right Convex"
        Me.SwRadioButton34.UseVisualStyleBackColor = False
        Me.SwRadioButton34.ZCheckedColor = 0
        Me.SwRadioButton34.ZColumnName = "thor_scoli_convex"
        Me.SwRadioButton34.ZControlId = CType(0, Long)
        Me.SwRadioButton34.ZDatabaseValue = Nothing
        Me.SwRadioButton34.ZFamily = CType(1, Long)
        Me.SwRadioButton34.ZIsKey = False
        Me.SwRadioButton34.ZSaveValue = Nothing
        Me.SwRadioButton34.ZTableName = Nothing
        '
        'SwLabel28
        '
        Me.SwLabel28.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel28.Location = New System.Drawing.Point(408, 408)
        Me.SwLabel28.Name = "SwLabel28"
        Me.SwLabel28.Size = New System.Drawing.Size(64, 23)
        Me.SwLabel28.TabIndex = 151
        Me.SwLabel28.Text = "Degrees"
        Me.SwLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel28.ZControlId = CType(0, Long)
        '
        'SwTextBox13
        '
        Me.SwTextBox13.Location = New System.Drawing.Point(352, 408)
        Me.SwTextBox13.MaxLength = 15
        Me.SwTextBox13.Name = "SwTextBox13"
        Me.SwTextBox13.Size = New System.Drawing.Size(56, 24)
        Me.SwTextBox13.TabIndex = 29
        Me.SwTextBox13.Z_Val_FieldReference = Nothing
        Me.SwTextBox13.Z_Val_MaskEdit = ""
        Me.SwTextBox13.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox13.Z_Val_Required = False
        Me.SwTextBox13.Z_Val_ShowErrorIcon = False
        Me.SwTextBox13.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox13.Z_Val_ValidText = Nothing
        Me.SwTextBox13.ZColumnName = "thor_scoli_degrees"
        Me.SwTextBox13.ZControlId = CType(0, Long)
        Me.SwTextBox13.ZDataType = Nothing
        Me.SwTextBox13.ZIsKey = False
        Me.SwTextBox13.ZNotesMiscKey = False
        Me.SwTextBox13.ZScreenPartId = CType(0, Long)
        Me.SwTextBox13.ZTableName = Nothing
        '
        'cmbThorScolApex
        '
        Me.cmbThorScolApex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbThorScolApex.Location = New System.Drawing.Point(216, 408)
        Me.cmbThorScolApex.Name = "cmbThorScolApex"
        Me.cmbThorScolApex.Size = New System.Drawing.Size(104, 26)
        Me.cmbThorScolApex.TabIndex = 28
        Me.cmbThorScolApex.ZColumnName = "thor_scoli_apex"
        Me.cmbThorScolApex.ZComboBoxId = CType(-3, Long)
        Me.cmbThorScolApex.ZControlId = CType(0, Long)
        Me.cmbThorScolApex.ZDataType = Nothing
        Me.cmbThorScolApex.ZIsKey = False
        Me.cmbThorScolApex.ZTableName = Nothing
        '
        'SwLabel30
        '
        Me.SwLabel30.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel30.Location = New System.Drawing.Point(144, 408)
        Me.SwLabel30.Name = "SwLabel30"
        Me.SwLabel30.Size = New System.Drawing.Size(64, 23)
        Me.SwLabel30.TabIndex = 148
        Me.SwLabel30.Text = "Apex at:"
        Me.SwLabel30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel30.ZControlId = CType(0, Long)
        '
        'SwPanel10
        '
        Me.SwPanel10.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel10.Controls.Add(Me.SwRadioButton27)
        Me.SwPanel10.Controls.Add(Me.SwRadioButton28)
        Me.SwPanel10.Controls.Add(Me.SwRadioButton29)
        Me.SwPanel10.Controls.Add(Me.SwRadioButton30)
        Me.SwPanel10.Location = New System.Drawing.Point(144, 320)
        Me.SwPanel10.Name = "SwPanel10"
        Me.SwPanel10.Size = New System.Drawing.Size(432, 24)
        Me.SwPanel10.TabIndex = 146
        Me.SwPanel10.ZPanelType = 1
        '
        'SwRadioButton27
        '
        Me.SwRadioButton27.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton27.Location = New System.Drawing.Point(312, 0)
        Me.SwRadioButton27.Name = "SwRadioButton27"
        Me.SwRadioButton27.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton27.TabIndex = 3
        Me.SwRadioButton27.Text = "Grade 4"
        Me.SwRadioButton27.UseVisualStyleBackColor = False
        Me.SwRadioButton27.ZCheckedColor = 0
        Me.SwRadioButton27.ZColumnName = "thor_spondy_grade"
        Me.SwRadioButton27.ZControlId = CType(0, Long)
        Me.SwRadioButton27.ZDatabaseValue = Nothing
        Me.SwRadioButton27.ZFamily = CType(0, Long)
        Me.SwRadioButton27.ZIsKey = False
        Me.SwRadioButton27.ZSaveValue = Nothing
        Me.SwRadioButton27.ZTableName = Nothing
        '
        'SwRadioButton28
        '
        Me.SwRadioButton28.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton28.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton28.Name = "SwRadioButton28"
        Me.SwRadioButton28.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton28.TabIndex = 2
        Me.SwRadioButton28.Text = "Grade 3"
        Me.SwRadioButton28.UseVisualStyleBackColor = False
        Me.SwRadioButton28.ZCheckedColor = 0
        Me.SwRadioButton28.ZColumnName = "thor_spondy_grade"
        Me.SwRadioButton28.ZControlId = CType(0, Long)
        Me.SwRadioButton28.ZDatabaseValue = Nothing
        Me.SwRadioButton28.ZFamily = CType(0, Long)
        Me.SwRadioButton28.ZIsKey = False
        Me.SwRadioButton28.ZSaveValue = Nothing
        Me.SwRadioButton28.ZTableName = Nothing
        '
        'SwRadioButton29
        '
        Me.SwRadioButton29.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton29.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton29.Name = "SwRadioButton29"
        Me.SwRadioButton29.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton29.TabIndex = 1
        Me.SwRadioButton29.Text = "Grade 2"
        Me.SwRadioButton29.UseVisualStyleBackColor = False
        Me.SwRadioButton29.ZCheckedColor = 0
        Me.SwRadioButton29.ZColumnName = "thor_spondy_grade"
        Me.SwRadioButton29.ZControlId = CType(0, Long)
        Me.SwRadioButton29.ZDatabaseValue = Nothing
        Me.SwRadioButton29.ZFamily = CType(0, Long)
        Me.SwRadioButton29.ZIsKey = False
        Me.SwRadioButton29.ZSaveValue = Nothing
        Me.SwRadioButton29.ZTableName = Nothing
        '
        'SwRadioButton30
        '
        Me.SwRadioButton30.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton30.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton30.Name = "SwRadioButton30"
        Me.SwRadioButton30.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton30.TabIndex = 0
        Me.SwRadioButton30.Text = "Grade 1"
        Me.SwRadioButton30.UseVisualStyleBackColor = False
        Me.SwRadioButton30.ZCheckedColor = 0
        Me.SwRadioButton30.ZColumnName = "thor_spondy_grade"
        Me.SwRadioButton30.ZControlId = CType(0, Long)
        Me.SwRadioButton30.ZDatabaseValue = Nothing
        Me.SwRadioButton30.ZFamily = CType(1, Long)
        Me.SwRadioButton30.ZIsKey = False
        Me.SwRadioButton30.ZSaveValue = Nothing
        Me.SwRadioButton30.ZTableName = Nothing
        '
        'SwPanel11
        '
        Me.SwPanel11.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel11.Controls.Add(Me.SwRadioButton31)
        Me.SwPanel11.Controls.Add(Me.SwRadioButton32)
        Me.SwPanel11.Location = New System.Drawing.Point(144, 296)
        Me.SwPanel11.Name = "SwPanel11"
        Me.SwPanel11.Size = New System.Drawing.Size(264, 24)
        Me.SwPanel11.TabIndex = 145
        Me.SwPanel11.ZPanelType = 1
        '
        'SwRadioButton31
        '
        Me.SwRadioButton31.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton31.Location = New System.Drawing.Point(144, 0)
        Me.SwRadioButton31.Name = "SwRadioButton31"
        Me.SwRadioButton31.Size = New System.Drawing.Size(120, 24)
        Me.SwRadioButton31.TabIndex = 1
        Me.SwRadioButton31.Text = "Retrolisthesis"
        Me.SwRadioButton31.UseVisualStyleBackColor = False
        Me.SwRadioButton31.ZCheckedColor = 0
        Me.SwRadioButton31.ZColumnName = "thor_spondy_state"
        Me.SwRadioButton31.ZControlId = CType(0, Long)
        Me.SwRadioButton31.ZDatabaseValue = Nothing
        Me.SwRadioButton31.ZFamily = CType(0, Long)
        Me.SwRadioButton31.ZIsKey = False
        Me.SwRadioButton31.ZSaveValue = Nothing
        Me.SwRadioButton31.ZTableName = Nothing
        '
        'SwRadioButton32
        '
        Me.SwRadioButton32.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton32.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton32.Name = "SwRadioButton32"
        Me.SwRadioButton32.Size = New System.Drawing.Size(128, 24)
        Me.SwRadioButton32.TabIndex = 0
        Me.SwRadioButton32.Text = "Anterolisthesis"
        Me.SwRadioButton32.UseVisualStyleBackColor = False
        Me.SwRadioButton32.ZCheckedColor = 0
        Me.SwRadioButton32.ZColumnName = "thor_spondy_state"
        Me.SwRadioButton32.ZControlId = CType(0, Long)
        Me.SwRadioButton32.ZDatabaseValue = Nothing
        Me.SwRadioButton32.ZFamily = CType(1, Long)
        Me.SwRadioButton32.ZIsKey = False
        Me.SwRadioButton32.ZSaveValue = Nothing
        Me.SwRadioButton32.ZTableName = Nothing
        '
        'SwLabel14
        '
        Me.SwLabel14.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel14.Location = New System.Drawing.Point(504, 296)
        Me.SwLabel14.Name = "SwLabel14"
        Me.SwLabel14.Size = New System.Drawing.Size(32, 23)
        Me.SwLabel14.TabIndex = 24
        Me.SwLabel14.Text = "mm"
        Me.SwLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel14.ZControlId = CType(0, Long)
        '
        'SwTextBox3
        '
        Me.SwTextBox3.Location = New System.Drawing.Point(408, 296)
        Me.SwTextBox3.MaxLength = 15
        Me.SwTextBox3.Name = "SwTextBox3"
        Me.SwTextBox3.Size = New System.Drawing.Size(88, 24)
        Me.SwTextBox3.TabIndex = 23
        Me.SwTextBox3.Z_Val_FieldReference = Nothing
        Me.SwTextBox3.Z_Val_MaskEdit = ""
        Me.SwTextBox3.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox3.Z_Val_Required = False
        Me.SwTextBox3.Z_Val_ShowErrorIcon = False
        Me.SwTextBox3.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox3.Z_Val_ValidText = Nothing
        Me.SwTextBox3.ZColumnName = "thor_spondy_measurement"
        Me.SwTextBox3.ZControlId = CType(0, Long)
        Me.SwTextBox3.ZDataType = Nothing
        Me.SwTextBox3.ZIsKey = False
        Me.SwTextBox3.ZNotesMiscKey = False
        Me.SwTextBox3.ZScreenPartId = CType(0, Long)
        Me.SwTextBox3.ZTableName = Nothing
        '
        'SwLabel15
        '
        Me.SwLabel15.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel15.Location = New System.Drawing.Point(0, 296)
        Me.SwLabel15.Name = "SwLabel15"
        Me.SwLabel15.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel15.TabIndex = 22
        Me.SwLabel15.Text = "Spondylolisthesis:"
        Me.SwLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel15.ZControlId = CType(0, Long)
        '
        'SwPanel6
        '
        Me.SwPanel6.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel6.Controls.Add(Me.cmbThorCurvIntensity)
        Me.SwPanel6.Controls.Add(Me.rbThorCurveDecrease)
        Me.SwPanel6.Controls.Add(Me.rbThorCurveIncrease)
        Me.SwPanel6.Location = New System.Drawing.Point(144, 232)
        Me.SwPanel6.Name = "SwPanel6"
        Me.SwPanel6.Size = New System.Drawing.Size(424, 24)
        Me.SwPanel6.TabIndex = 139
        Me.SwPanel6.ZPanelType = 1
        '
        'cmbThorCurvIntensity
        '
        Me.cmbThorCurvIntensity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbThorCurvIntensity.Location = New System.Drawing.Point(280, -1)
        Me.cmbThorCurvIntensity.Name = "cmbThorCurvIntensity"
        Me.cmbThorCurvIntensity.Size = New System.Drawing.Size(144, 26)
        Me.cmbThorCurvIntensity.TabIndex = 2
        Me.cmbThorCurvIntensity.ZColumnName = "thor_curv_intensity"
        Me.cmbThorCurvIntensity.ZComboBoxId = CType(-24, Long)
        Me.cmbThorCurvIntensity.ZControlId = CType(0, Long)
        Me.cmbThorCurvIntensity.ZDataType = Nothing
        Me.cmbThorCurvIntensity.ZIsKey = False
        Me.cmbThorCurvIntensity.ZTableName = Nothing
        '
        'rbThorCurveDecrease
        '
        Me.rbThorCurveDecrease.BackColor = System.Drawing.Color.Transparent
        Me.rbThorCurveDecrease.Location = New System.Drawing.Point(144, 0)
        Me.rbThorCurveDecrease.Name = "rbThorCurveDecrease"
        Me.rbThorCurveDecrease.Size = New System.Drawing.Size(96, 24)
        Me.rbThorCurveDecrease.TabIndex = 1
        Me.rbThorCurveDecrease.Text = "Decrease"
        Me.rbThorCurveDecrease.UseVisualStyleBackColor = False
        Me.rbThorCurveDecrease.ZCheckedColor = 0
        Me.rbThorCurveDecrease.ZColumnName = "thor_curv_incdec"
        Me.rbThorCurveDecrease.ZControlId = CType(0, Long)
        Me.rbThorCurveDecrease.ZDatabaseValue = Nothing
        Me.rbThorCurveDecrease.ZFamily = CType(0, Long)
        Me.rbThorCurveDecrease.ZIsKey = False
        Me.rbThorCurveDecrease.ZSaveValue = Nothing
        Me.rbThorCurveDecrease.ZTableName = Nothing
        '
        'rbThorCurveIncrease
        '
        Me.rbThorCurveIncrease.BackColor = System.Drawing.Color.Transparent
        Me.rbThorCurveIncrease.Location = New System.Drawing.Point(0, 0)
        Me.rbThorCurveIncrease.Name = "rbThorCurveIncrease"
        Me.rbThorCurveIncrease.Size = New System.Drawing.Size(136, 24)
        Me.rbThorCurveIncrease.TabIndex = 0
        Me.rbThorCurveIncrease.Text = "Increase"
        Me.rbThorCurveIncrease.UseVisualStyleBackColor = False
        Me.rbThorCurveIncrease.ZCheckedColor = 0
        Me.rbThorCurveIncrease.ZColumnName = "thor_curv_incdec"
        Me.rbThorCurveIncrease.ZControlId = CType(0, Long)
        Me.rbThorCurveIncrease.ZDatabaseValue = Nothing
        Me.rbThorCurveIncrease.ZFamily = CType(1, Long)
        Me.rbThorCurveIncrease.ZIsKey = False
        Me.rbThorCurveIncrease.ZSaveValue = Nothing
        Me.rbThorCurveIncrease.ZTableName = Nothing
        '
        'SwTextBox29
        '
        Me.SwTextBox29.Location = New System.Drawing.Point(432, 176)
        Me.SwTextBox29.MaxLength = 100
        Me.SwTextBox29.Name = "SwTextBox29"
        Me.SwTextBox29.Size = New System.Drawing.Size(256, 24)
        Me.SwTextBox29.TabIndex = 18
        Me.SwTextBox29.Z_Val_FieldReference = Nothing
        Me.SwTextBox29.Z_Val_MaskEdit = ""
        Me.SwTextBox29.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox29.Z_Val_Required = False
        Me.SwTextBox29.Z_Val_ShowErrorIcon = False
        Me.SwTextBox29.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox29.Z_Val_ValidText = Nothing
        Me.SwTextBox29.ZColumnName = "thor_spin_levels"
        Me.SwTextBox29.ZControlId = CType(0, Long)
        Me.SwTextBox29.ZDataType = Nothing
        Me.SwTextBox29.ZIsKey = False
        Me.SwTextBox29.ZNotesMiscKey = False
        Me.SwTextBox29.ZScreenPartId = CType(0, Long)
        Me.SwTextBox29.ZTableName = Nothing
        '
        'SwPanel5
        '
        Me.SwPanel5.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel5.Controls.Add(Me.SwRadioButton14)
        Me.SwPanel5.Controls.Add(Me.cmbThorListIntensity)
        Me.SwPanel5.Controls.Add(Me.SwRadioButton15)
        Me.SwPanel5.Controls.Add(Me.SwRadioButton16)
        Me.SwPanel5.Location = New System.Drawing.Point(144, 144)
        Me.SwPanel5.Name = "SwPanel5"
        Me.SwPanel5.Size = New System.Drawing.Size(552, 24)
        Me.SwPanel5.TabIndex = 137
        Me.SwPanel5.ZPanelType = 1
        '
        'SwRadioButton14
        '
        Me.SwRadioButton14.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton14.Location = New System.Drawing.Point(280, 0)
        Me.SwRadioButton14.Name = "SwRadioButton14"
        Me.SwRadioButton14.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton14.TabIndex = 2
        Me.SwRadioButton14.Text = "List Right"
        Me.SwRadioButton14.UseVisualStyleBackColor = False
        Me.SwRadioButton14.ZCheckedColor = 0
        Me.SwRadioButton14.ZColumnName = "thor_list_state"
        Me.SwRadioButton14.ZControlId = CType(0, Long)
        Me.SwRadioButton14.ZDatabaseValue = Nothing
        Me.SwRadioButton14.ZFamily = CType(0, Long)
        Me.SwRadioButton14.ZIsKey = False
        Me.SwRadioButton14.ZSaveValue = Nothing
        Me.SwRadioButton14.ZTableName = Nothing
        '
        'cmbThorListIntensity
        '
        Me.cmbThorListIntensity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbThorListIntensity.Location = New System.Drawing.Point(388, 0)
        Me.cmbThorListIntensity.Name = "cmbThorListIntensity"
        Me.cmbThorListIntensity.Size = New System.Drawing.Size(160, 26)
        Me.cmbThorListIntensity.TabIndex = 3
        Me.cmbThorListIntensity.ZColumnName = "thor_list_intensity"
        Me.cmbThorListIntensity.ZComboBoxId = CType(-24, Long)
        Me.cmbThorListIntensity.ZControlId = CType(0, Long)
        Me.cmbThorListIntensity.ZDataType = Nothing
        Me.cmbThorListIntensity.ZIsKey = False
        Me.cmbThorListIntensity.ZTableName = Nothing
        '
        'SwRadioButton15
        '
        Me.SwRadioButton15.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton15.Location = New System.Drawing.Point(144, 0)
        Me.SwRadioButton15.Name = "SwRadioButton15"
        Me.SwRadioButton15.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton15.TabIndex = 1
        Me.SwRadioButton15.Text = "List Left"
        Me.SwRadioButton15.UseVisualStyleBackColor = False
        Me.SwRadioButton15.ZCheckedColor = 0
        Me.SwRadioButton15.ZColumnName = "thor_list_state"
        Me.SwRadioButton15.ZControlId = CType(0, Long)
        Me.SwRadioButton15.ZDatabaseValue = Nothing
        Me.SwRadioButton15.ZFamily = CType(0, Long)
        Me.SwRadioButton15.ZIsKey = False
        Me.SwRadioButton15.ZSaveValue = Nothing
        Me.SwRadioButton15.ZTableName = Nothing
        '
        'SwRadioButton16
        '
        Me.SwRadioButton16.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton16.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton16.Name = "SwRadioButton16"
        Me.SwRadioButton16.Size = New System.Drawing.Size(136, 24)
        Me.SwRadioButton16.TabIndex = 0
        Me.SwRadioButton16.Text = "Neutral"
        Me.SwRadioButton16.UseVisualStyleBackColor = False
        Me.SwRadioButton16.ZCheckedColor = 0
        Me.SwRadioButton16.ZColumnName = "thor_list_state"
        Me.SwRadioButton16.ZControlId = CType(0, Long)
        Me.SwRadioButton16.ZDatabaseValue = Nothing
        Me.SwRadioButton16.ZFamily = CType(1, Long)
        Me.SwRadioButton16.ZIsKey = False
        Me.SwRadioButton16.ZSaveValue = Nothing
        Me.SwRadioButton16.ZTableName = Nothing
        '
        'SwCheckBox65
        '
        Me.SwCheckBox65.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox65.Location = New System.Drawing.Point(144, 40)
        Me.SwCheckBox65.Name = "SwCheckBox65"
        Me.SwCheckBox65.Size = New System.Drawing.Size(160, 24)
        Me.SwCheckBox65.TabIndex = 6
        Me.SwCheckBox65.Text = "Fracture"
        Me.SwCheckBox65.UseVisualStyleBackColor = False
        Me.SwCheckBox65.ZCheckedColor = 0
        Me.SwCheckBox65.ZColumnName = "thor_evid_fracture"
        Me.SwCheckBox65.ZControlId = CType(0, Long)
        Me.SwCheckBox65.ZDatabaseValue = Nothing
        Me.SwCheckBox65.ZIsKey = False
        Me.SwCheckBox65.ZSaveValue = ""
        Me.SwCheckBox65.ZTableName = Nothing
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.SwTextBox52)
        Me.TabPage8.Controls.Add(Me.SwLabel88)
        Me.TabPage8.Controls.Add(Me.SwTextBox11)
        Me.TabPage8.Controls.Add(Me.SwLabel24)
        Me.TabPage8.Controls.Add(Me.SwTextBox47)
        Me.TabPage8.Controls.Add(Me.SwLabel83)
        Me.TabPage8.Controls.Add(Me.SwTextBox48)
        Me.TabPage8.Controls.Add(Me.SwLabel84)
        Me.TabPage8.Controls.Add(Me.SwCheckBox32)
        Me.TabPage8.Controls.Add(Me.SwCheckBox33)
        Me.TabPage8.Controls.Add(Me.SwCheckBox34)
        Me.TabPage8.Controls.Add(Me.SwLabel85)
        Me.TabPage8.Controls.Add(Me.SwTextBox43)
        Me.TabPage8.Controls.Add(Me.SwLabel79)
        Me.TabPage8.Controls.Add(Me.SwTextBox12)
        Me.TabPage8.Controls.Add(Me.SwLabel25)
        Me.TabPage8.Controls.Add(Me.SwTextBox35)
        Me.TabPage8.Controls.Add(Me.SwLabel26)
        Me.TabPage8.Controls.Add(Me.SwTextBox36)
        Me.TabPage8.Controls.Add(Me.SwLabel27)
        Me.TabPage8.Controls.Add(Me.SwCheckBox15)
        Me.TabPage8.Controls.Add(Me.SwCheckBox16)
        Me.TabPage8.Controls.Add(Me.SwCheckBox17)
        Me.TabPage8.Controls.Add(Me.SwLabel71)
        Me.TabPage8.Controls.Add(Me.SwLabel22)
        Me.TabPage8.Controls.Add(Me.SwTextBox10)
        Me.TabPage8.Controls.Add(Me.SwLabel23)
        Me.TabPage8.Controls.Add(Me.SwTextBox8)
        Me.TabPage8.Controls.Add(Me.SwLabel21)
        Me.TabPage8.Controls.Add(Me.SwTextBox9)
        Me.TabPage8.Location = New System.Drawing.Point(4, 27)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(690, 634)
        Me.TabPage8.TabIndex = 1
        Me.TabPage8.Text = "Page 2"
        '
        'SwTextBox52
        '
        Me.SwTextBox52.BackColor = System.Drawing.Color.PapayaWhip
    End Sub
End Class
