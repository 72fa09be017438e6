Partial Public Class XrayAssist
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
      Private Sub InitializeComponentPart6()
        '
        'rbLumbNormalLordosis
        '
        Me.rbLumbNormalLordosis.Size = New System.Drawing.Size(136, 24)
        Me.rbLumbNormalLordosis.TabIndex = 0
        Me.rbLumbNormalLordosis.Text = "Normal Lordosis"
        Me.rbLumbNormalLordosis.UseVisualStyleBackColor = False
        Me.rbLumbNormalLordosis.ZCheckedColor = 0
        Me.rbLumbNormalLordosis.ZColumnName = "lumb_curv_state"
        Me.rbLumbNormalLordosis.ZControlId = 0
        Me.rbLumbNormalLordosis.ZDatabaseValue = Nothing
        Me.rbLumbNormalLordosis.ZFamily = 1
        Me.rbLumbNormalLordosis.ZIsKey = False
        Me.rbLumbNormalLordosis.ZSaveValue = Nothing
        Me.rbLumbNormalLordosis.ZTableName = Nothing
        '
        'SwCheckBox25
        '
        Me.SwCheckBox25.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox25.Location = New System.Drawing.Point(304, 56)
        Me.SwCheckBox25.Name = "SwCheckBox25"
        Me.SwCheckBox25.Size = New System.Drawing.Size(176, 24)
        Me.SwCheckBox25.TabIndex = 7
        Me.SwCheckBox25.Text = "Right Lateral Bending"
        Me.SwCheckBox25.UseVisualStyleBackColor = False
        Me.SwCheckBox25.ZCheckedColor = 0
        Me.SwCheckBox25.ZColumnName = "lumb_view_rightlat"
        Me.SwCheckBox25.ZControlId = 0
        Me.SwCheckBox25.ZDatabaseValue = Nothing
        Me.SwCheckBox25.ZIsKey = False
        Me.SwCheckBox25.ZSaveValue = ""
        Me.SwCheckBox25.ZTableName = Nothing
        '
        'SwCheckBox24
        '
        Me.SwCheckBox24.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox24.Location = New System.Drawing.Point(144, 56)
        Me.SwCheckBox24.Name = "SwCheckBox24"
        Me.SwCheckBox24.Size = New System.Drawing.Size(168, 24)
        Me.SwCheckBox24.TabIndex = 6
        Me.SwCheckBox24.Text = "Left Lateral Bending"
        Me.SwCheckBox24.UseVisualStyleBackColor = False
        Me.SwCheckBox24.ZCheckedColor = 0
        Me.SwCheckBox24.ZColumnName = "lumb_view_leftlat"
        Me.SwCheckBox24.ZControlId = 0
        Me.SwCheckBox24.ZDatabaseValue = Nothing
        Me.SwCheckBox24.ZIsKey = False
        Me.SwCheckBox24.ZSaveValue = ""
        Me.SwCheckBox24.ZTableName = Nothing
        '
        'SwCheckBox23
        '
        Me.SwCheckBox23.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox23.Location = New System.Drawing.Point(144, 32)
        Me.SwCheckBox23.Name = "SwCheckBox23"
        Me.SwCheckBox23.Size = New System.Drawing.Size(80, 24)
        Me.SwCheckBox23.TabIndex = 4
        Me.SwCheckBox23.Text = "Flexion"
        Me.SwCheckBox23.UseVisualStyleBackColor = False
        Me.SwCheckBox23.ZCheckedColor = 0
        Me.SwCheckBox23.ZColumnName = "lumb_view_flexion"
        Me.SwCheckBox23.ZControlId = 0
        Me.SwCheckBox23.ZDatabaseValue = Nothing
        Me.SwCheckBox23.ZIsKey = False
        Me.SwCheckBox23.ZSaveValue = ""
        Me.SwCheckBox23.ZTableName = Nothing
        '
        'SwPanel18
        '
        Me.SwPanel18.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel18.Controls.Add(Me.SwRadioButton48)
        Me.SwPanel18.Controls.Add(Me.SwRadioButton49)
        Me.SwPanel18.Location = New System.Drawing.Point(296, 320)
        Me.SwPanel18.Name = "SwPanel18"
        Me.SwPanel18.Size = New System.Drawing.Size(248, 24)
        Me.SwPanel18.TabIndex = 216
        Me.SwPanel18.ZPanelType = melralin.solutions.swWindowControls.swPanel.PanelTypes.Radio
        '
        'SwRadioButton48
        '
        Me.SwRadioButton48.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton48.Location = New System.Drawing.Point(128, 0)
        Me.SwRadioButton48.Name = "SwRadioButton48"
        Me.SwRadioButton48.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton48.TabIndex = 1
        Me.SwRadioButton48.Text = "Anterior"
        Me.SwRadioButton48.UseVisualStyleBackColor = False
        Me.SwRadioButton48.ZCheckedColor = 0
        Me.SwRadioButton48.ZColumnName = "lumb_trans_antpost"
        Me.SwRadioButton48.ZControlId = 0
        Me.SwRadioButton48.ZDatabaseValue = Nothing
        Me.SwRadioButton48.ZFamily = 0
        Me.SwRadioButton48.ZIsKey = False
        Me.SwRadioButton48.ZSaveValue = Nothing
        Me.SwRadioButton48.ZTableName = Nothing
        '
        'SwRadioButton49
        '
        Me.SwRadioButton49.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton49.Location = New System.Drawing.Point(8, 0)
        Me.SwRadioButton49.Name = "SwRadioButton49"
        Me.SwRadioButton49.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton49.TabIndex = 0
        Me.SwRadioButton49.Text = "Posterior"
        Me.SwRadioButton49.UseVisualStyleBackColor = False
        Me.SwRadioButton49.ZCheckedColor = 0
        Me.SwRadioButton49.ZColumnName = "lumb_trans_antpost"
        Me.SwRadioButton49.ZControlId = 0
        Me.SwRadioButton49.ZDatabaseValue = Nothing
        Me.SwRadioButton49.ZFamily = 1
        Me.SwRadioButton49.ZIsKey = False
        Me.SwRadioButton49.ZSaveValue = Nothing
        Me.SwRadioButton49.ZTableName = Nothing
        '
        'SwTextBox32
        '
        Me.SwTextBox32.Location = New System.Drawing.Point(144, 320)
        Me.SwTextBox32.MaxLength = 15
        Me.SwTextBox32.Name = "SwTextBox32"
        Me.SwTextBox32.Size = New System.Drawing.Size(128, 24)
        Me.SwTextBox32.TabIndex = 24
        Me.SwTextBox32.Z_Val_FieldReference = Nothing
        Me.SwTextBox32.Z_Val_MaskEdit = ""
        Me.SwTextBox32.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox32.Z_Val_Required = False
        Me.SwTextBox32.Z_Val_ShowErrorIcon = False
        Me.SwTextBox32.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox32.Z_Val_ValidText = Nothing
        Me.SwTextBox32.ZColumnName = "lumb_trans_measurement"
        Me.SwTextBox32.ZControlId = 0
        Me.SwTextBox32.ZDataType = Nothing
        Me.SwTextBox32.ZIsKey = False
        Me.SwTextBox32.ZNotesMiscKey = False
        Me.SwTextBox32.ZScreenPartId = 0
        Me.SwTextBox32.ZTableName = Nothing
        '
        'SwLabel68
        '
        Me.SwLabel68.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel68.Location = New System.Drawing.Point(0, 320)
        Me.SwLabel68.Name = "SwLabel68"
        Me.SwLabel68.Size = New System.Drawing.Size(168, 23)
        Me.SwLabel68.TabIndex = 23
        Me.SwLabel68.Text = "Lumbar Translation:"
        Me.SwLabel68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel68.ZControlId = 0
        '
        'SwCheckBox54
        '
        Me.SwCheckBox54.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox54.Location = New System.Drawing.Point(144, 88)
        Me.SwCheckBox54.Name = "SwCheckBox54"
        Me.SwCheckBox54.Size = New System.Drawing.Size(120, 24)
        Me.SwCheckBox54.TabIndex = 9
        Me.SwCheckBox54.Text = "Fracture"
        Me.SwCheckBox54.UseVisualStyleBackColor = False
        Me.SwCheckBox54.ZCheckedColor = 0
        Me.SwCheckBox54.ZColumnName = "lumb_evid_fracture"
        Me.SwCheckBox54.ZControlId = 0
        Me.SwCheckBox54.ZDatabaseValue = Nothing
        Me.SwCheckBox54.ZIsKey = False
        Me.SwCheckBox54.ZSaveValue = ""
        Me.SwCheckBox54.ZTableName = Nothing
        '
        'SwCheckBox103
        '
        Me.SwCheckBox103.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox103.Location = New System.Drawing.Point(304, 32)
        Me.SwCheckBox103.Name = "SwCheckBox103"
        Me.SwCheckBox103.Size = New System.Drawing.Size(112, 24)
        Me.SwCheckBox103.TabIndex = 5
        Me.SwCheckBox103.Text = "Extension"
        Me.SwCheckBox103.UseVisualStyleBackColor = False
        Me.SwCheckBox103.ZCheckedColor = 0
        Me.SwCheckBox103.ZColumnName = "lumb_view_extension"
        Me.SwCheckBox103.ZControlId = 0
        Me.SwCheckBox103.ZDatabaseValue = Nothing
        Me.SwCheckBox103.ZIsKey = False
        Me.SwCheckBox103.ZSaveValue = ""
        Me.SwCheckBox103.ZTableName = Nothing
        '
        'SwLabel48
        '
        Me.SwLabel48.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel48.Location = New System.Drawing.Point(0, 560)
        Me.SwLabel48.Name = "SwLabel48"
        Me.SwLabel48.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel48.TabIndex = 31
        Me.SwLabel48.Text = "Scoliosis:"
        Me.SwLabel48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel48.ZControlId = 0
        '
        'SwLabel51
        '
        Me.SwLabel51.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel51.Location = New System.Drawing.Point(0, 448)
        Me.SwLabel51.Name = "SwLabel51"
        Me.SwLabel51.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel51.TabIndex = 25
        Me.SwLabel51.Text = "Evidence Antalgia:"
        Me.SwLabel51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel51.ZControlId = 0
        '
        'SwLabel52
        '
        Me.SwLabel52.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel52.Location = New System.Drawing.Point(0, 264)
        Me.SwLabel52.Name = "SwLabel52"
        Me.SwLabel52.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel52.TabIndex = 22
        Me.SwLabel52.Text = "Curvature:"
        Me.SwLabel52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel52.ZControlId = 0
        '
        'SwLabel53
        '
        Me.SwLabel53.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel53.Location = New System.Drawing.Point(296, 232)
        Me.SwLabel53.Name = "SwLabel53"
        Me.SwLabel53.Size = New System.Drawing.Size(128, 23)
        Me.SwLabel53.TabIndex = 20
        Me.SwLabel53.Text = "Rotation noted at:"
        Me.SwLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel53.ZControlId = 0
        '
        'SwCheckBox92
        '
        Me.SwCheckBox92.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox92.Location = New System.Drawing.Point(176, 232)
        Me.SwCheckBox92.Name = "SwCheckBox92"
        Me.SwCheckBox92.Size = New System.Drawing.Size(136, 24)
        Me.SwCheckBox92.TabIndex = 19
        Me.SwCheckBox92.Text = "Largely Midline"
        Me.SwCheckBox92.UseVisualStyleBackColor = False
        Me.SwCheckBox92.ZCheckedColor = 0
        Me.SwCheckBox92.ZColumnName = "lumb_spin_midline"
        Me.SwCheckBox92.ZControlId = 0
        Me.SwCheckBox92.ZDatabaseValue = Nothing
        Me.SwCheckBox92.ZIsKey = False
        Me.SwCheckBox92.ZSaveValue = ""
        Me.SwCheckBox92.ZTableName = Nothing
        '
        'SwLabel54
        '
        Me.SwLabel54.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel54.Location = New System.Drawing.Point(0, 232)
        Me.SwLabel54.Name = "SwLabel54"
        Me.SwLabel54.Size = New System.Drawing.Size(168, 23)
        Me.SwLabel54.TabIndex = 18
        Me.SwLabel54.Text = "Spinous processes are:"
        Me.SwLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel54.ZControlId = 0
        '
        'SwLabel56
        '
        Me.SwLabel56.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel56.Location = New System.Drawing.Point(144, 168)
        Me.SwLabel56.Name = "SwLabel56"
        Me.SwLabel56.Size = New System.Drawing.Size(56, 23)
        Me.SwLabel56.TabIndex = 15
        Me.SwLabel56.Text = "Other:"
        Me.SwLabel56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel56.ZControlId = 0
        '
        'SwTextBox21
        '
        Me.SwTextBox21.Location = New System.Drawing.Point(200, 168)
        Me.SwTextBox21.MaxLength = 200
        Me.SwTextBox21.Name = "SwTextBox21"
        Me.SwTextBox21.Size = New System.Drawing.Size(480, 24)
        Me.SwTextBox21.TabIndex = 16
        Me.SwTextBox21.Z_Val_FieldReference = Nothing
        Me.SwTextBox21.Z_Val_MaskEdit = ""
        Me.SwTextBox21.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox21.Z_Val_Required = False
        Me.SwTextBox21.Z_Val_ShowErrorIcon = False
        Me.SwTextBox21.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox21.Z_Val_ValidText = Nothing
        Me.SwTextBox21.ZColumnName = "lumb_evid_other"
        Me.SwTextBox21.ZControlId = 0
        Me.SwTextBox21.ZDataType = Nothing
        Me.SwTextBox21.ZIsKey = False
        Me.SwTextBox21.ZNotesMiscKey = False
        Me.SwTextBox21.ZScreenPartId = 0
        Me.SwTextBox21.ZTableName = Nothing
        '
        'SwCheckBox96
        '
        Me.SwCheckBox96.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox96.Location = New System.Drawing.Point(144, 136)
        Me.SwCheckBox96.Name = "SwCheckBox96"
        Me.SwCheckBox96.Size = New System.Drawing.Size(544, 24)
        Me.SwCheckBox96.TabIndex = 14
        Me.SwCheckBox96.Text = "No fracture, dislocation, or gross pathology apparent to the extent visualized"
        Me.SwCheckBox96.UseVisualStyleBackColor = False
        Me.SwCheckBox96.ZCheckedColor = 0
        Me.SwCheckBox96.ZColumnName = "lumb_evid_nofracture"
        Me.SwCheckBox96.ZControlId = 0
        Me.SwCheckBox96.ZDatabaseValue = Nothing
        Me.SwCheckBox96.ZIsKey = False
        Me.SwCheckBox96.ZSaveValue = "No Fracture"
        Me.SwCheckBox96.ZTableName = Nothing
        '
        'SwCheckBox97
        '
        Me.SwCheckBox97.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox97.Location = New System.Drawing.Point(144, 112)
        Me.SwCheckBox97.Name = "SwCheckBox97"
        Me.SwCheckBox97.Size = New System.Drawing.Size(144, 24)
        Me.SwCheckBox97.TabIndex = 12
        Me.SwCheckBox97.Text = "Osteoarthritis"
        Me.SwCheckBox97.UseVisualStyleBackColor = False
        Me.SwCheckBox97.ZCheckedColor = 0
        Me.SwCheckBox97.ZColumnName = "lumb_evid_arthritis"
        Me.SwCheckBox97.ZControlId = 0
        Me.SwCheckBox97.ZDatabaseValue = Nothing
        Me.SwCheckBox97.ZIsKey = False
        Me.SwCheckBox97.ZSaveValue = ""
        Me.SwCheckBox97.ZTableName = Nothing
        '
        'SwCheckBox98
        '
        Me.SwCheckBox98.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox98.Location = New System.Drawing.Point(440, 88)
        Me.SwCheckBox98.Name = "SwCheckBox98"
        Me.SwCheckBox98.Size = New System.Drawing.Size(144, 24)
        Me.SwCheckBox98.TabIndex = 11
        Me.SwCheckBox98.Text = "Gross Pathology"
        Me.SwCheckBox98.UseVisualStyleBackColor = False
        Me.SwCheckBox98.ZCheckedColor = 0
        Me.SwCheckBox98.ZColumnName = "lumb_evid_grosspath"
        Me.SwCheckBox98.ZControlId = 0
        Me.SwCheckBox98.ZDatabaseValue = Nothing
        Me.SwCheckBox98.ZIsKey = False
        Me.SwCheckBox98.ZSaveValue = ""
        Me.SwCheckBox98.ZTableName = Nothing
        '
        'SwCheckBox99
        '
        Me.SwCheckBox99.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox99.Location = New System.Drawing.Point(304, 112)
        Me.SwCheckBox99.Name = "SwCheckBox99"
        Me.SwCheckBox99.Size = New System.Drawing.Size(120, 24)
        Me.SwCheckBox99.TabIndex = 13
        Me.SwCheckBox99.Text = "Osteoporosis"
        Me.SwCheckBox99.UseVisualStyleBackColor = False
        Me.SwCheckBox99.ZCheckedColor = 0
        Me.SwCheckBox99.ZColumnName = "lumb_evid_porosis"
        Me.SwCheckBox99.ZControlId = 0
        Me.SwCheckBox99.ZDatabaseValue = Nothing
        Me.SwCheckBox99.ZIsKey = False
        Me.SwCheckBox99.ZSaveValue = ""
        Me.SwCheckBox99.ZTableName = Nothing
        '
        'SwCheckBox100
        '
        Me.SwCheckBox100.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox100.Location = New System.Drawing.Point(304, 88)
        Me.SwCheckBox100.Name = "SwCheckBox100"
        Me.SwCheckBox100.Size = New System.Drawing.Size(128, 24)
        Me.SwCheckBox100.TabIndex = 10
        Me.SwCheckBox100.Text = "Dislocation"
        Me.SwCheckBox100.UseVisualStyleBackColor = False
        Me.SwCheckBox100.ZCheckedColor = 0
        Me.SwCheckBox100.ZColumnName = "lumb_evid_dislocation"
        Me.SwCheckBox100.ZControlId = 0
        Me.SwCheckBox100.ZDatabaseValue = Nothing
        Me.SwCheckBox100.ZIsKey = False
        Me.SwCheckBox100.ZSaveValue = ""
        Me.SwCheckBox100.ZTableName = Nothing
        '
        'SwLabel57
        '
        Me.SwLabel57.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel57.Location = New System.Drawing.Point(0, 88)
        Me.SwLabel57.Name = "SwLabel57"
        Me.SwLabel57.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel57.TabIndex = 8
        Me.SwLabel57.Text = "Evidence Of:"
        Me.SwLabel57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel57.ZControlId = 0
        '
        'SwCheckBox101
        '
        Me.SwCheckBox101.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox101.Location = New System.Drawing.Point(304, 8)
        Me.SwCheckBox101.Name = "SwCheckBox101"
        Me.SwCheckBox101.Size = New System.Drawing.Size(136, 24)
        Me.SwCheckBox101.TabIndex = 2
        Me.SwCheckBox101.Text = "Lateral"
        Me.SwCheckBox101.UseVisualStyleBackColor = False
        Me.SwCheckBox101.ZCheckedColor = 0
        Me.SwCheckBox101.ZColumnName = "lumb_view_lateral"
        Me.SwCheckBox101.ZControlId = 0
        Me.SwCheckBox101.ZDatabaseValue = Nothing
        Me.SwCheckBox101.ZIsKey = False
        Me.SwCheckBox101.ZSaveValue = ""
        Me.SwCheckBox101.ZTableName = Nothing
        '
        'SwCheckBox102
        '
        Me.SwCheckBox102.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox102.Location = New System.Drawing.Point(440, 8)
        Me.SwCheckBox102.Name = "SwCheckBox102"
        Me.SwCheckBox102.Size = New System.Drawing.Size(144, 24)
        Me.SwCheckBox102.TabIndex = 3
        Me.SwCheckBox102.Text = "Oblique L/R"
        Me.SwCheckBox102.UseVisualStyleBackColor = False
        Me.SwCheckBox102.ZCheckedColor = 0
        Me.SwCheckBox102.ZColumnName = "lumb_view_oblique"
        Me.SwCheckBox102.ZControlId = 0
        Me.SwCheckBox102.ZDatabaseValue = Nothing
        Me.SwCheckBox102.ZIsKey = False
        Me.SwCheckBox102.ZSaveValue = ""
        Me.SwCheckBox102.ZTableName = Nothing
        '
        'SwPanel17
        '
        Me.SwPanel17.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel17.Controls.Add(Me.cmbLumbScolIntensity)
        Me.SwPanel17.Controls.Add(Me.SwRadioButton46)
        Me.SwPanel17.Controls.Add(Me.SwRadioButton47)
        Me.SwPanel17.Location = New System.Drawing.Point(144, 560)
        Me.SwPanel17.Name = "SwPanel17"
        Me.SwPanel17.Size = New System.Drawing.Size(440, 24)
        Me.SwPanel17.TabIndex = 213
        Me.SwPanel17.ZPanelType = melralin.solutions.swWindowControls.swPanel.PanelTypes.Radio
        '
        'cmbLumbScolIntensity
        '
        Me.cmbLumbScolIntensity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLumbScolIntensity.Location = New System.Drawing.Point(280, -1)
        Me.cmbLumbScolIntensity.Name = "cmbLumbScolIntensity"
        Me.cmbLumbScolIntensity.Size = New System.Drawing.Size(144, 26)
        Me.cmbLumbScolIntensity.TabIndex = 2
        Me.cmbLumbScolIntensity.ZColumnName = "lumb_scoli_intensity"
        Me.cmbLumbScolIntensity.ZComboBoxId = -24
        Me.cmbLumbScolIntensity.ZControlId = 0
        Me.cmbLumbScolIntensity.ZDataType = Nothing
        Me.cmbLumbScolIntensity.ZIsKey = False
        Me.cmbLumbScolIntensity.ZTableName = Nothing
        '
        'SwRadioButton46
        '
        Me.SwRadioButton46.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton46.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton46.Name = "SwRadioButton46"
        Me.SwRadioButton46.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton46.TabIndex = 1
        Me.SwRadioButton46.Text = "Left Convex"
        Me.SwRadioButton46.UseVisualStyleBackColor = False
        Me.SwRadioButton46.ZCheckedColor = 0
        Me.SwRadioButton46.ZColumnName = "lumb_scoli_convex"
        Me.SwRadioButton46.ZControlId = 0
        Me.SwRadioButton46.ZDatabaseValue = Nothing
        Me.SwRadioButton46.ZFamily = 0
        Me.SwRadioButton46.ZIsKey = False
        Me.SwRadioButton46.ZSaveValue = Nothing
        Me.SwRadioButton46.ZTableName = Nothing
        '
        'SwRadioButton47
        '
        Me.SwRadioButton47.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton47.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton47.Name = "SwRadioButton47"
        Me.SwRadioButton47.Size = New System.Drawing.Size(136, 24)
        Me.SwRadioButton47.TabIndex = 0
        Me.SwRadioButton47.Text = "Right Convex"
        Me.SwRadioButton47.UseVisualStyleBackColor = False
        Me.SwRadioButton47.ZCheckedColor = 0
        Me.SwRadioButton47.ZColumnName = "lumb_scoli_convex"
        Me.SwRadioButton47.ZControlId = 0
        Me.SwRadioButton47.ZDatabaseValue = Nothing
        Me.SwRadioButton47.ZFamily = 1
        Me.SwRadioButton47.ZIsKey = False
        Me.SwRadioButton47.ZSaveValue = Nothing
        Me.SwRadioButton47.ZTableName = Nothing
        '
        'SwCheckBox104
        '
        Me.SwCheckBox104.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox104.Location = New System.Drawing.Point(144, 8)
        Me.SwCheckBox104.Name = "SwCheckBox104"
        Me.SwCheckBox104.Size = New System.Drawing.Size(160, 24)
        Me.SwCheckBox104.TabIndex = 1
        Me.SwCheckBox104.Text = "A-P"
        Me.SwCheckBox104.UseVisualStyleBackColor = False
        Me.SwCheckBox104.ZCheckedColor = 0
        Me.SwCheckBox104.ZColumnName = "lumb_view_ap"
        Me.SwCheckBox104.ZControlId = 0
        Me.SwCheckBox104.ZDatabaseValue = Nothing
        Me.SwCheckBox104.ZIsKey = False
        Me.SwCheckBox104.ZSaveValue = ""
        Me.SwCheckBox104.ZTableName = Nothing
        '
        'SwLabel58
        '
        Me.SwLabel58.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel58.Location = New System.Drawing.Point(0, 8)
        Me.SwLabel58.Name = "SwLabel58"
        Me.SwLabel58.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel58.TabIndex = 0
        Me.SwLabel58.Text = "Views Taken:"
        Me.SwLabel58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel58.ZControlId = 0
        '
        'SwLabel47
        '
        Me.SwLabel47.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel47.Location = New System.Drawing.Point(400, 584)
        Me.SwLabel47.Name = "SwLabel47"
        Me.SwLabel47.Size = New System.Drawing.Size(64, 23)
        Me.SwLabel47.TabIndex = 35
        Me.SwLabel47.Text = "Degrees"
        Me.SwLabel47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel47.ZControlId = 0
        '
        'SwTextBox31
        '
        Me.SwTextBox31.Location = New System.Drawing.Point(344, 584)
        Me.SwTextBox31.MaxLength = 15
        Me.SwTextBox31.Name = "SwTextBox31"
        Me.SwTextBox31.Size = New System.Drawing.Size(56, 24)
        Me.SwTextBox31.TabIndex = 34
        Me.SwTextBox31.Z_Val_FieldReference = Nothing
        Me.SwTextBox31.Z_Val_MaskEdit = ""
        Me.SwTextBox31.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox31.Z_Val_Required = False
        Me.SwTextBox31.Z_Val_ShowErrorIcon = False
        Me.SwTextBox31.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox31.Z_Val_ValidText = Nothing
        Me.SwTextBox31.ZColumnName = "lumb_scoli_degrees"
        Me.SwTextBox31.ZControlId = 0
        Me.SwTextBox31.ZDataType = Nothing
        Me.SwTextBox31.ZIsKey = False
        Me.SwTextBox31.ZNotesMiscKey = False
        Me.SwTextBox31.ZScreenPartId = 0
        Me.SwTextBox31.ZTableName = Nothing
        '
        'cmbLumbScolApex
        '
        Me.cmbLumbScolApex.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLumbScolApex.Location = New System.Drawing.Point(208, 584)
        Me.cmbLumbScolApex.Name = "cmbLumbScolApex"
        Me.cmbLumbScolApex.Size = New System.Drawing.Size(104, 26)
        Me.cmbLumbScolApex.TabIndex = 33
        Me.cmbLumbScolApex.ZColumnName = "lumb_scoli_apex"
        Me.cmbLumbScolApex.ZComboBoxId = -6
        Me.cmbLumbScolApex.ZControlId = 0
        Me.cmbLumbScolApex.ZDataType = Nothing
        Me.cmbLumbScolApex.ZIsKey = False
        Me.cmbLumbScolApex.ZTableName = Nothing
        '
        'SwLabel55
        '
        Me.SwLabel55.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel55.Location = New System.Drawing.Point(144, 584)
        Me.SwLabel55.Name = "SwLabel55"
        Me.SwLabel55.Size = New System.Drawing.Size(64, 23)
        Me.SwLabel55.TabIndex = 32
        Me.SwLabel55.Text = "Apex at:"
        Me.SwLabel55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel55.ZControlId = 0
        '
        'SwPanel15
        '
        Me.SwPanel15.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel15.Controls.Add(Me.SwRadioButton40)
        Me.SwPanel15.Controls.Add(Me.SwRadioButton41)
        Me.SwPanel15.Controls.Add(Me.SwRadioButton42)
        Me.SwPanel15.Controls.Add(Me.SwRadioButton43)
        Me.SwPanel15.Location = New System.Drawing.Point(144, 504)
        Me.SwPanel15.Name = "SwPanel15"
        Me.SwPanel15.Size = New System.Drawing.Size(432, 24)
        Me.SwPanel15.TabIndex = 208
        Me.SwPanel15.ZPanelType = melralin.solutions.swWindowControls.swPanel.PanelTypes.Radio
        '
        'SwRadioButton40
        '
        Me.SwRadioButton40.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton40.Location = New System.Drawing.Point(312, 0)
        Me.SwRadioButton40.Name = "SwRadioButton40"
        Me.SwRadioButton40.Size = New System.Drawing.Size(112, 24)
        Me.SwRadioButton40.TabIndex = 3
        Me.SwRadioButton40.Text = "Grade 4"
        Me.SwRadioButton40.UseVisualStyleBackColor = False
        Me.SwRadioButton40.ZCheckedColor = 0
        Me.SwRadioButton40.ZColumnName = "lumb_spondy_grade"
        Me.SwRadioButton40.ZControlId = 0
        Me.SwRadioButton40.ZDatabaseValue = Nothing
        Me.SwRadioButton40.ZFamily = 0
        Me.SwRadioButton40.ZIsKey = False
        Me.SwRadioButton40.ZSaveValue = Nothing
        Me.SwRadioButton40.ZTableName = Nothing
        '
        'SwRadioButton41
        '
        Me.SwRadioButton41.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton41.Location = New System.Drawing.Point(208, 0)
        Me.SwRadioButton41.Name = "SwRadioButton41"
        Me.SwRadioButton41.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton41.TabIndex = 2
        Me.SwRadioButton41.Text = "Grade 3"
        Me.SwRadioButton41.UseVisualStyleBackColor = False
        Me.SwRadioButton41.ZCheckedColor = 0
        Me.SwRadioButton41.ZColumnName = "lumb_spondy_grade"
        Me.SwRadioButton41.ZControlId = 0
        Me.SwRadioButton41.ZDatabaseValue = Nothing
        Me.SwRadioButton41.ZFamily = 0
        Me.SwRadioButton41.ZIsKey = False
        Me.SwRadioButton41.ZSaveValue = Nothing
        Me.SwRadioButton41.ZTableName = Nothing
        '
        'SwRadioButton42
        '
        Me.SwRadioButton42.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton42.Location = New System.Drawing.Point(104, 0)
        Me.SwRadioButton42.Name = "SwRadioButton42"
        Me.SwRadioButton42.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton42.TabIndex = 1
        Me.SwRadioButton42.Text = "Grade 2"
        Me.SwRadioButton42.UseVisualStyleBackColor = False
        Me.SwRadioButton42.ZCheckedColor = 0
        Me.SwRadioButton42.ZColumnName = "lumb_spondy_grade"
        Me.SwRadioButton42.ZControlId = 0
        Me.SwRadioButton42.ZDatabaseValue = Nothing
        Me.SwRadioButton42.ZFamily = 0
        Me.SwRadioButton42.ZIsKey = False
        Me.SwRadioButton42.ZSaveValue = Nothing
        Me.SwRadioButton42.ZTableName = Nothing
        '
        'SwRadioButton43
        '
        Me.SwRadioButton43.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton43.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton43.Name = "SwRadioButton43"
        Me.SwRadioButton43.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton43.TabIndex = 0
        Me.SwRadioButton43.Text = "Grade 1"
        Me.SwRadioButton43.UseVisualStyleBackColor = False
        Me.SwRadioButton43.ZCheckedColor = 0
        Me.SwRadioButton43.ZColumnName = "lumb_spondy_grade"
        Me.SwRadioButton43.ZControlId = 0
        Me.SwRadioButton43.ZDatabaseValue = Nothing
        Me.SwRadioButton43.ZFamily = 1
        Me.SwRadioButton43.ZIsKey = False
        Me.SwRadioButton43.ZSaveValue = Nothing
        Me.SwRadioButton43.ZTableName = Nothing
        '
        'SwPanel16
        '
        Me.SwPanel16.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel16.Controls.Add(Me.SwRadioButton44)
        Me.SwPanel16.Controls.Add(Me.SwRadioButton45)
        Me.SwPanel16.Location = New System.Drawing.Point(144, 480)
        Me.SwPanel16.Name = "SwPanel16"
        Me.SwPanel16.Size = New System.Drawing.Size(264, 24)
        Me.SwPanel16.TabIndex = 207
        Me.SwPanel16.ZPanelType = melralin.solutions.swWindowControls.swPanel.PanelTypes.Radio
        '
        'SwRadioButton44
        '
        Me.SwRadioButton44.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton44.Location = New System.Drawing.Point(144, 0)
        Me.SwRadioButton44.Name = "SwRadioButton44"
        Me.SwRadioButton44.Size = New System.Drawing.Size(120, 24)
        Me.SwRadioButton44.TabIndex = 1
        Me.SwRadioButton44.Text = "Retrolisthesis"
        Me.SwRadioButton44.UseVisualStyleBackColor = False
        Me.SwRadioButton44.ZCheckedColor = 0
        Me.SwRadioButton44.ZColumnName = "lumb_spondy_state"
        Me.SwRadioButton44.ZControlId = 0
        Me.SwRadioButton44.ZDatabaseValue = Nothing
        Me.SwRadioButton44.ZFamily = 0
        Me.SwRadioButton44.ZIsKey = False
        Me.SwRadioButton44.ZSaveValue = Nothing
        Me.SwRadioButton44.ZTableName = Nothing
        '
        'SwRadioButton45
        '
        Me.SwRadioButton45.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton45.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton45.Name = "SwRadioButton45"
        Me.SwRadioButton45.Size = New System.Drawing.Size(128, 24)
        Me.SwRadioButton45.TabIndex = 0
        Me.SwRadioButton45.Text = "Anterolisthesis"
        Me.SwRadioButton45.UseVisualStyleBackColor = False
        Me.SwRadioButton45.ZCheckedColor = 0
        Me.SwRadioButton45.ZColumnName = "lumb_spondy_state"
        Me.SwRadioButton45.ZControlId = 0
        Me.SwRadioButton45.ZDatabaseValue = Nothing
        Me.SwRadioButton45.ZFamily = 1
        Me.SwRadioButton45.ZIsKey = False
        Me.SwRadioButton45.ZSaveValue = Nothing
        Me.SwRadioButton45.ZTableName = Nothing
        '
        'SwLabel49
        '
        Me.SwLabel49.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel49.Location = New System.Drawing.Point(496, 480)
        Me.SwLabel49.Name = "SwLabel49"
        Me.SwLabel49.Size = New System.Drawing.Size(32, 23)
        Me.SwLabel49.TabIndex = 28
        Me.SwLabel49.Text = "mm"
        Me.SwLabel49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel49.ZControlId = 0
        '
        'SwTextBox20
        '
        Me.SwTextBox20.Location = New System.Drawing.Point(408, 480)
        Me.SwTextBox20.MaxLength = 15
        Me.SwTextBox20.Name = "SwTextBox20"
        Me.SwTextBox20.Size = New System.Drawing.Size(88, 24)
        Me.SwTextBox20.TabIndex = 27
        Me.SwTextBox20.Z_Val_FieldReference = Nothing
        Me.SwTextBox20.Z_Val_MaskEdit = ""
        Me.SwTextBox20.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox20.Z_Val_Required = False
        Me.SwTextBox20.Z_Val_ShowErrorIcon = False
        Me.SwTextBox20.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox20.Z_Val_ValidText = Nothing
        Me.SwTextBox20.ZColumnName = "lumb_spondy_measurement"
        Me.SwTextBox20.ZControlId = 0
        Me.SwTextBox20.ZDataType = Nothing
        Me.SwTextBox20.ZIsKey = False
        Me.SwTextBox20.ZNotesMiscKey = False
        Me.SwTextBox20.ZScreenPartId = 0
        Me.SwTextBox20.ZTableName = Nothing
        '
        'SwLabel50
        '
        Me.SwLabel50.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel50.Location = New System.Drawing.Point(0, 480)
        Me.SwLabel50.Name = "SwLabel50"
        Me.SwLabel50.Size = New System.Drawing.Size(136, 23)
        Me.SwLabel50.TabIndex = 26
        Me.SwLabel50.Text = "Spondylolisthesis:"
        Me.SwLabel50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel50.ZControlId = 0
        '
        'SwPanel14
        '
        Me.SwPanel14.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel14.Controls.Add(Me.cmbLumbCurvIntensity)
        Me.SwPanel14.Controls.Add(Me.rbLumbCurveDecrease)
        Me.SwPanel14.Controls.Add(Me.rbLumbCurveIncrease)
        Me.SwPanel14.Location = New System.Drawing.Point(144, 288)
        Me.SwPanel14.Name = "SwPanel14"
        Me.SwPanel14.Size = New System.Drawing.Size(440, 24)
        Me.SwPanel14.TabIndex = 203
        Me.SwPanel14.ZPanelType = melralin.solutions.swWindowControls.swPanel.PanelTypes.Radio
        '
        'cmbLumbCurvIntensity
        '
        Me.cmbLumbCurvIntensity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLumbCurvIntensity.Location = New System.Drawing.Point(288, -1)
        Me.cmbLumbCurvIntensity.Name = "cmbLumbCurvIntensity"
        Me.cmbLumbCurvIntensity.Size = New System.Drawing.Size(144, 26)
        Me.cmbLumbCurvIntensity.TabIndex = 2
        Me.cmbLumbCurvIntensity.ZColumnName = "lumb_curv_intensity"
        Me.cmbLumbCurvIntensity.ZComboBoxId = -24
        Me.cmbLumbCurvIntensity.ZControlId = 0
        Me.cmbLumbCurvIntensity.ZDataType = Nothing
        Me.cmbLumbCurvIntensity.ZIsKey = False
        Me.cmbLumbCurvIntensity.ZTableName = Nothing
        '
        'rbLumbCurveDecrease
        '
        Me.rbLumbCurveDecrease.BackColor = System.Drawing.Color.Transparent
        Me.rbLumbCurveDecrease.Location = New System.Drawing.Point(160, 0)
        Me.rbLumbCurveDecrease.Name = "rbLumbCurveDecrease"
        Me.rbLumbCurveDecrease.Size = New System.Drawing.Size(96, 24)
        Me.rbLumbCurveDecrease.TabIndex = 1
        Me.rbLumbCurveDecrease.Text = "Decrease"
        Me.rbLumbCurveDecrease.UseVisualStyleBackColor = False
        Me.rbLumbCurveDecrease.ZCheckedColor = 0
        Me.rbLumbCurveDecrease.ZColumnName = "lumb_curv_incdec"
        Me.rbLumbCurveDecrease.ZControlId = 0
        Me.rbLumbCurveDecrease.ZDatabaseValue = Nothing
        Me.rbLumbCurveDecrease.ZFamily = 0
        Me.rbLumbCurveDecrease.ZIsKey = False
        Me.rbLumbCurveDecrease.ZSaveValue = Nothing
        Me.rbLumbCurveDecrease.ZTableName = Nothing
        '
        'rbLumbCurveIncrease
        '
        Me.rbLumbCurveIncrease.BackColor = System.Drawing.Color.Transparent
        Me.rbLumbCurveIncrease.Location = New System.Drawing.Point(0, 0)
        Me.rbLumbCurveIncrease.Name = "rbLumbCurveIncrease"
        Me.rbLumbCurveIncrease.Size = New System.Drawing.Size(136, 24)
        Me.rbLumbCurveIncrease.TabIndex = 0
        Me.rbLumbCurveIncrease.Text = "Increase"
        Me.rbLumbCurveIncrease.UseVisualStyleBackColor = False
        Me.rbLumbCurveIncrease.ZCheckedColor = 0
        Me.rbLumbCurveIncrease.ZColumnName = "lumb_curv_incdec"
        Me.rbLumbCurveIncrease.ZControlId = 0
        Me.rbLumbCurveIncrease.ZDatabaseValue = Nothing
        Me.rbLumbCurveIncrease.ZFamily = 1
        Me.rbLumbCurveIncrease.ZIsKey = False
        Me.rbLumbCurveIncrease.ZSaveValue = Nothing
        Me.rbLumbCurveIncrease.ZTableName = Nothing
        '
        'SwTextBox30
        '
        Me.SwTextBox30.Location = New System.Drawing.Point(432, 232)
        Me.SwTextBox30.MaxLength = 100
        Me.SwTextBox30.Name = "SwTextBox30"
        Me.SwTextBox30.Size = New System.Drawing.Size(248, 24)
        Me.SwTextBox30.TabIndex = 21
        Me.SwTextBox30.Z_Val_FieldReference = Nothing
        Me.SwTextBox30.Z_Val_MaskEdit = ""
        Me.SwTextBox30.Z_Val_RegExPattern = melralin.solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.SwTextBox30.Z_Val_Required = False
        Me.SwTextBox30.Z_Val_ShowErrorIcon = False
        Me.SwTextBox30.Z_Val_ValidationMode = melralin.solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.SwTextBox30.Z_Val_ValidText = Nothing
        Me.SwTextBox30.ZColumnName = "lumb_spin_levels"
        Me.SwTextBox30.ZControlId = 0
        Me.SwTextBox30.ZDataType = Nothing
        Me.SwTextBox30.ZIsKey = False
        Me.SwTextBox30.ZNotesMiscKey = False
        Me.SwTextBox30.ZScreenPartId = 0
        Me.SwTextBox30.ZTableName = Nothing
        '
        'SwPanel13
        '
        Me.SwPanel13.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel13.Controls.Add(Me.SwCheckBox42)
        Me.SwPanel13.Controls.Add(Me.SwRadioButton35)
        Me.SwPanel13.Controls.Add(Me.cmbLumbListIntensity)
        Me.SwPanel13.Controls.Add(Me.SwRadioButton36)
        Me.SwPanel13.Controls.Add(Me.SwRadioButton37)
        Me.SwPanel13.Location = New System.Drawing.Point(144, 200)
        Me.SwPanel13.Name = "SwPanel13"
        Me.SwPanel13.Size = New System.Drawing.Size(552, 24)
        Me.SwPanel13.TabIndex = 201
        Me.SwPanel13.ZPanelType = melralin.solutions.swWindowControls.swPanel.PanelTypes.Radio
        '
        'SwCheckBox42
        '
        Me.SwCheckBox42.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox42.Location = New System.Drawing.Point(404, 0)
        Me.SwCheckBox42.Name = "SwCheckBox42"
        Me.SwCheckBox42.Size = New System.Drawing.Size(144, 24)
        Me.SwCheckBox42.TabIndex = 15
        Me.SwCheckBox42.Text = "Thoracolumbar"
        Me.SwCheckBox42.UseVisualStyleBackColor = False
        Me.SwCheckBox42.ZCheckedColor = 0
        Me.SwCheckBox42.ZColumnName = "lumb_list_area"
        Me.SwCheckBox42.ZControlId = 0
        Me.SwCheckBox42.ZDatabaseValue = Nothing
        Me.SwCheckBox42.ZIsKey = False
        Me.SwCheckBox42.ZSaveValue = ""
        Me.SwCheckBox42.ZTableName = Nothing
        '
        'SwRadioButton35
        '
        Me.SwRadioButton35.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton35.Location = New System.Drawing.Point(188, 0)
        Me.SwRadioButton35.Name = "SwRadioButton35"
        Me.SwRadioButton35.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton35.TabIndex = 2
        Me.SwRadioButton35.Text = "List Right"
        Me.SwRadioButton35.UseVisualStyleBackColor = False
    End Sub
End Class
