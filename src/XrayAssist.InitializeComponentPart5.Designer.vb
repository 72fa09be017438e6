Imports System.Windows.Forms
Imports C1.Win.C1FlexGrid
Imports System.Data.SqlClient

Partial Public Class XrayAssist
    Inherits Melralin.Solutions.swfrmStandardSave.swfrmStandardSave

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        ' 
        ' SwTextBox52
        ' 
        Me.SwTextBox52.Location = New System.Drawing.Point(144, 444)
        Me.SwTextBox52.MaxLength = 1000
        Me.SwTextBox52.Multiline = True
        Me.SwTextBox52.Name = "SwTextBox52"
        Me.SwTextBox52.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox52.Size = New System.Drawing.Size(544, 152)
        Me.SwTextBox52.TabIndex = 31
        Me.SwTextBox52.Z_Val_FieldReference = Nothing
        Me.SwTextBox52.Z_Val_MaskEdit = ""
        Me.SwTextBox52.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Off
        Me.SwTextBox52.Z_Val_Required = False
        Me.SwTextBox52.Z_Val_ShowErrorIcon = False
        Me.SwTextBox52.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Off
        Me.SwTextBox52.Z_Val_ValidText = Nothing
        Me.SwTextBox52.ZColumnName = "thor_impression"
        Me.SwTextBox52.ZControlId = 0
        Me.SwTextBox52.ZDataType = Nothing
        Me.SwTextBox52.ZIsKey = False
        Me.SwTextBox52.ZNotesMiscKey = False
        Me.SwTextBox52.ZScreenPartId = 59
        Me.SwTextBox52.ZTableName = Nothing
        ' 
        ' SwLabel88
        ' 
        Me.SwLabel88.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel88.Location = New System.Drawing.Point(4, 444)
        Me.SwLabel88.Name = "SwLabel88"
        Me.SwLabel88.Size = New System.Drawing.Size(104, 23)
        Me.SwLabel88.TabIndex = 30
        Me.SwLabel88.Text = "Impression:"
        Me.SwLabel88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel88.ZControlId = 0
        ' 
        ' SwTextBox11
        ' 
        Me.SwTextBox11.Location = New System.Drawing.Point(352, 180)
        Me.SwTextBox11.MaxLength = 100
        Me.SwTextBox11.Name = "SwTextBox11"
        Me.SwTextBox11.Size = New System.Drawing.Size(168, 24)
        Me.SwTextBox11.TabIndex = 21
        Me.SwTextBox11.Z_Val_FieldReference = Nothing
        Me.SwTextBox11.Z_Val_MaskEdit = ""
        Me.SwTextBox11.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Off
        Me.SwTextBox11.Z_Val_Required = False
        Me.SwTextBox11.Z_Val_ShowErrorIcon = False
        Me.SwTextBox11.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Off
        Me.SwTextBox11.Z_Val_ValidText = Nothing
        Me.SwTextBox11.ZColumnName = "thor_disc_levels_sev"
        Me.SwTextBox11.ZControlId = 0
        Me.SwTextBox11.ZDataType = Nothing
        Me.SwTextBox11.ZIsKey = False
        Me.SwTextBox11.ZNotesMiscKey = False
        Me.SwTextBox11.ZScreenPartId = 0
        Me.SwTextBox11.ZTableName = Nothing
        ' 
        ' SwLabel24
        ' 
        Me.SwLabel24.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel24.Location = New System.Drawing.Point(232, 180)
        Me.SwLabel24.Name = "SwLabel24"
        Me.SwLabel24.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel24.TabIndex = 20
        Me.SwLabel24.Text = "Levels Involved:"
        Me.SwLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel24.ZControlId = 0
        ' 
        ' SwTextBox47
        ' 
        Me.SwTextBox47.Location = New System.Drawing.Point(352, 152)
        Me.SwTextBox47.MaxLength = 100
        Me.SwTextBox47.Name = "SwTextBox47"
        Me.SwTextBox47.Size = New System.Drawing.Size(168, 24)
        Me.SwTextBox47.TabIndex = 18
        Me.SwTextBox47.Z_Val_FieldReference = Nothing
        Me.SwTextBox47.Z_Val_MaskEdit = ""
        Me.SwTextBox47.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Off
        Me.SwTextBox47.Z_Val_Required = False
        Me.SwTextBox47.Z_Val_ShowErrorIcon = False
        Me.SwTextBox47.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Off
        Me.SwTextBox47.Z_Val_ValidText = Nothing
        Me.SwTextBox47.ZColumnName = "thor_disc_levels_mod"
        Me.SwTextBox47.ZControlId = 0
        Me.SwTextBox47.ZDataType = Nothing
        Me.SwTextBox47.ZIsKey = False
        Me.SwTextBox47.ZNotesMiscKey = False
        Me.SwTextBox47.ZScreenPartId = 0
        Me.SwTextBox47.ZTableName = Nothing
        ' 
        ' SwLabel83
        ' 
        Me.SwLabel83.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel83.Location = New System.Drawing.Point(232, 152)
        Me.SwLabel83.Name = "SwLabel83"
        Me.SwLabel83.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel83.TabIndex = 17
        Me.SwLabel83.Text = "Levels Involved:"
        Me.SwLabel83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel83.ZControlId = 0
        ' 
        ' SwTextBox48
        ' 
        Me.SwTextBox48.Location = New System.Drawing.Point(352, 124)
        Me.SwTextBox48.MaxLength = 100
        Me.SwTextBox48.Name = "SwTextBox48"
        Me.SwTextBox48.Size = New System.Drawing.Size(168, 24)
        Me.SwTextBox48.TabIndex = 15
        Me.SwTextBox48.Z_Val_FieldReference = Nothing
        Me.SwTextBox48.Z_Val_MaskEdit = ""
        Me.SwTextBox48.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Off
        Me.SwTextBox48.Z_Val_Required = False
        Me.SwTextBox48.Z_Val_ShowErrorIcon = False
        Me.SwTextBox48.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Off
        Me.SwTextBox48.Z_Val_ValidText = Nothing
        Me.SwTextBox48.ZColumnName = "thor_disc_levels_mild"
        Me.SwTextBox48.ZControlId = 0
        Me.SwTextBox48.ZDataType = Nothing
        Me.SwTextBox48.ZIsKey = False
        Me.SwTextBox48.ZNotesMiscKey = False
        Me.SwTextBox48.ZScreenPartId = 0
        Me.SwTextBox48.ZTableName = Nothing
        ' 
        ' SwLabel84
        ' 
        Me.SwLabel84.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel84.Location = New System.Drawing.Point(232, 124)
        Me.SwLabel84.Name = "SwLabel84"
        Me.SwLabel84.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel84.TabIndex = 14
        Me.SwLabel84.Text = "Levels Involved:"
        Me.SwLabel84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel84.ZControlId = 0
        ' 
        ' SwCheckBox32
        ' 
        Me.SwCheckBox32.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox32.Location = New System.Drawing.Point(136, 152)
        Me.SwCheckBox32.Name = "SwCheckBox32"
        Me.SwCheckBox32.Size = New System.Drawing.Size(92, 24)
        Me.SwCheckBox32.TabIndex = 16
        Me.SwCheckBox32.Text = "Moderate"
        Me.SwCheckBox32.UseVisualStyleBackColor = False
        Me.SwCheckBox32.ZCheckedColor = 0
        Me.SwCheckBox32.ZColumnName = "thor_disc_state_mod"
        Me.SwCheckBox32.ZControlId = 0
        Me.SwCheckBox32.ZDatabaseValue = Nothing
        Me.SwCheckBox32.ZIsKey = False
        Me.SwCheckBox32.ZSaveValue = ""
        Me.SwCheckBox32.ZTableName = Nothing
        ' 
        ' SwCheckBox33
        ' 
        Me.SwCheckBox33.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox33.Location = New System.Drawing.Point(136, 180)
        Me.SwCheckBox33.Name = "SwCheckBox33"
        Me.SwCheckBox33.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox33.TabIndex = 19
        Me.SwCheckBox33.Text = "Severe"
        Me.SwCheckBox33.UseVisualStyleBackColor = False
        Me.SwCheckBox33.ZCheckedColor = 0
        Me.SwCheckBox33.ZColumnName = "thor_disc_state_sev"
        Me.SwCheckBox33.ZControlId = 0
        Me.SwCheckBox33.ZDatabaseValue = Nothing
        Me.SwCheckBox33.ZIsKey = False
        Me.SwCheckBox33.ZSaveValue = ""
        Me.SwCheckBox33.ZTableName = Nothing
        ' 
        ' SwCheckBox34
        ' 
        Me.SwCheckBox34.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox34.Location = New System.Drawing.Point(136, 124)
        Me.SwCheckBox34.Name = "SwCheckBox34"
        Me.SwCheckBox34.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox34.TabIndex = 13
        Me.SwCheckBox34.Text = "Mild"
        Me.SwCheckBox34.UseVisualStyleBackColor = False
        Me.SwCheckBox34.ZCheckedColor = 0
        Me.SwCheckBox34.ZColumnName = "thor_disc_state_mild"
        Me.SwCheckBox34.ZControlId = 0
        Me.SwCheckBox34.ZDatabaseValue = Nothing
        Me.SwCheckBox34.ZIsKey = False
        Me.SwCheckBox34.ZSaveValue = ""
        Me.SwCheckBox34.ZTableName = Nothing
        ' 
        ' SwLabel85
        ' 
        Me.SwLabel85.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel85.Location = New System.Drawing.Point(0, 124)
        Me.SwLabel85.Name = "SwLabel85"
        Me.SwLabel85.Size = New System.Drawing.Size(119, 23)
        Me.SwLabel85.TabIndex = 12
        Me.SwLabel85.Text = "Decreased Disc:"
        Me.SwLabel85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel85.ZControlId = 0
        ' 
        ' SwTextBox43
        ' 
        Me.SwTextBox43.Location = New System.Drawing.Point(176, 8)
        Me.SwTextBox43.MaxLength = 40
        Me.SwTextBox43.Name = "SwTextBox43"
        Me.SwTextBox43.Size = New System.Drawing.Size(344, 24)
        Me.SwTextBox43.TabIndex = 1
        Me.SwTextBox43.Z_Val_FieldReference = Nothing
        Me.SwTextBox43.Z_Val_MaskEdit = ""
        Me.SwTextBox43.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Off
        Me.SwTextBox43.Z_Val_Required = False
        Me.SwTextBox43.Z_Val_ShowErrorIcon = False
        Me.SwTextBox43.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Off
        Me.SwTextBox43.Z_Val_ValidText = Nothing
        Me.SwTextBox43.ZColumnName = "thor_facet_levels"
        Me.SwTextBox43.ZControlId = 0
        Me.SwTextBox43.ZDataType = Nothing
        Me.SwTextBox43.ZIsKey = False
        Me.SwTextBox43.ZNotesMiscKey = False
        Me.SwTextBox43.ZScreenPartId = 0
        Me.SwTextBox43.ZTableName = Nothing
        ' 
        ' SwLabel79
        ' 
        Me.SwLabel79.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel79.Location = New System.Drawing.Point(0, 8)
        Me.SwLabel79.Name = "SwLabel79"
        Me.SwLabel79.Size = New System.Drawing.Size(164, 23)
        Me.SwLabel79.TabIndex = 0
        Me.SwLabel79.Text = "Facet Arthrosis Levels:"
        Me.SwLabel79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel79.ZControlId = 0
        ' 
        ' SwTextBox12
        ' 
        Me.SwTextBox12.Location = New System.Drawing.Point(352, 92)
        Me.SwTextBox12.MaxLength = 100
        Me.SwTextBox12.Name = "SwTextBox12"
        Me.SwTextBox12.Size = New System.Drawing.Size(168, 24)
        Me.SwTextBox12.TabIndex = 11
        Me.SwTextBox12.Z_Val_FieldReference = Nothing
        Me.SwTextBox12.Z_Val_MaskEdit = ""
        Me.SwTextBox12.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Off
        Me.SwTextBox12.Z_Val_Required = False
        Me.SwTextBox12.Z_Val_ShowErrorIcon = False
        Me.SwTextBox12.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Off
        Me.SwTextBox12.Z_Val_ValidText = Nothing
        Me.SwTextBox12.ZColumnName = "thor_osteo_level_posterior"
        Me.SwTextBox12.ZControlId = 0
        Me.SwTextBox12.ZDataType = Nothing
        Me.SwTextBox12.ZIsKey = False
        Me.SwTextBox12.ZNotesMiscKey = False
        Me.SwTextBox12.ZScreenPartId = 0
        Me.SwTextBox12.ZTableName = Nothing
        ' 
        ' SwLabel25
        ' 
        Me.SwLabel25.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel25.Location = New System.Drawing.Point(232, 92)
        Me.SwLabel25.Name = "SwLabel25"
        Me.SwLabel25.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel25.TabIndex = 10
        Me.SwLabel25.Text = "Levels Involved:"
        Me.SwLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel25.ZControlId = 0
        ' 
        ' SwTextBox35
        ' 
        Me.SwTextBox35.Location = New System.Drawing.Point(352, 64)
        Me.SwTextBox35.MaxLength = 100
        Me.SwTextBox35.Name = "SwTextBox35"
        Me.SwTextBox35.Size = New System.Drawing.Size(168, 24)
        Me.SwTextBox35.TabIndex = 8
        Me.SwTextBox35.Z_Val_FieldReference = Nothing
        Me.SwTextBox35.Z_Val_MaskEdit = ""
        Me.SwTextBox35.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Off
        Me.SwTextBox35.Z_Val_Required = False
        Me.SwTextBox35.Z_Val_ShowErrorIcon = False
        Me.SwTextBox35.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Off
        Me.SwTextBox35.Z_Val_ValidText = Nothing
        Me.SwTextBox35.ZColumnName = "thor_osteo_level_lateral"
        Me.SwTextBox35.ZControlId = 0
        Me.SwTextBox35.ZDataType = Nothing
        Me.SwTextBox35.ZIsKey = False
        Me.SwTextBox35.ZNotesMiscKey = False
        Me.SwTextBox35.ZScreenPartId = 0
        Me.SwTextBox35.ZTableName = Nothing
        ' 
        ' SwLabel26
        ' 
        Me.SwLabel26.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel26.Location = New System.Drawing.Point(232, 64)
        Me.SwLabel26.Name = "SwLabel26"
        Me.SwLabel26.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel26.TabIndex = 7
        Me.SwLabel26.Text = "Levels Involved:"
        Me.SwLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel26.ZControlId = 0
        ' 
        ' SwTextBox36
        ' 
        Me.SwTextBox36.Location = New System.Drawing.Point(352, 36)
        Me.SwTextBox36.MaxLength = 100
        Me.SwTextBox36.Name = "SwTextBox36"
        Me.SwTextBox36.Size = New System.Drawing.Size(168, 24)
        Me.SwTextBox36.TabIndex = 5
        Me.SwTextBox36.Z_Val_FieldReference = Nothing
        Me.SwTextBox36.Z_Val_MaskEdit = ""
        Me.SwTextBox36.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Off
        Me.SwTextBox36.Z_Val_Required = False
        Me.SwTextBox36.Z_Val_ShowErrorIcon = False
        Me.SwTextBox36.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Off
        Me.SwTextBox36.Z_Val_ValidText = Nothing
        Me.SwTextBox36.ZColumnName = "thor_osteo_level_anterior"
        Me.SwTextBox36.ZControlId = 0
        Me.SwTextBox36.ZDataType = Nothing
        Me.SwTextBox36.ZIsKey = False
        Me.SwTextBox36.ZNotesMiscKey = False
        Me.SwTextBox36.ZScreenPartId = 0
        Me.SwTextBox36.ZTableName = Nothing
        ' 
        ' SwLabel27
        ' 
        Me.SwLabel27.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel27.Location = New System.Drawing.Point(232, 36)
        Me.SwLabel27.Name = "SwLabel27"
        Me.SwLabel27.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel27.TabIndex = 4
        Me.SwLabel27.Text = "Levels Involved:"
        Me.SwLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel27.ZControlId = 0
        ' 
        ' SwCheckBox15
        ' 
        Me.SwCheckBox15.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox15.Location = New System.Drawing.Point(136, 64)
        Me.SwCheckBox15.Name = "SwCheckBox15"
        Me.SwCheckBox15.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox15.TabIndex = 6
        Me.SwCheckBox15.Text = "Lateral"
        Me.SwCheckBox15.UseVisualStyleBackColor = False
        Me.SwCheckBox15.ZCheckedColor = 0
        Me.SwCheckBox15.ZColumnName = "thor_osteo_lateral"
        Me.SwCheckBox15.ZControlId = 0
        Me.SwCheckBox15.ZDatabaseValue = Nothing
        Me.SwCheckBox15.ZIsKey = False
        Me.SwCheckBox15.ZSaveValue = ""
        Me.SwCheckBox15.ZTableName = Nothing
        ' 
        ' SwCheckBox16
        ' 
        Me.SwCheckBox16.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox16.Location = New System.Drawing.Point(136, 92)
        Me.SwCheckBox16.Name = "SwCheckBox16"
        Me.SwCheckBox16.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox16.TabIndex = 9
        Me.SwCheckBox16.Text = "Posterior"
        Me.SwCheckBox16.UseVisualStyleBackColor = False
        Me.SwCheckBox16.ZCheckedColor = 0
        Me.SwCheckBox16.ZColumnName = "thor_osteo_posterior"
        Me.SwCheckBox16.ZControlId = 0
        Me.SwCheckBox16.ZDatabaseValue = Nothing
        Me.SwCheckBox16.ZIsKey = False
        Me.SwCheckBox16.ZSaveValue = ""
        Me.SwCheckBox16.ZTableName = Nothing
        ' 
        ' SwCheckBox17
        ' 
        Me.SwCheckBox17.BackColor = System.Drawing.Color.Transparent
        Me.SwCheckBox17.Location = New System.Drawing.Point(136, 36)
        Me.SwCheckBox17.Name = "SwCheckBox17"
        Me.SwCheckBox17.Size = New System.Drawing.Size(88, 24)
        Me.SwCheckBox17.TabIndex = 3
        Me.SwCheckBox17.Text = "Anterior"
        Me.SwCheckBox17.UseVisualStyleBackColor = False
        Me.SwCheckBox17.ZCheckedColor = 0
        Me.SwCheckBox17.ZColumnName = "thor_osteo_anterior"
        Me.SwCheckBox17.ZControlId = 0
        Me.SwCheckBox17.ZDatabaseValue = Nothing
        Me.SwCheckBox17.ZIsKey = False
        Me.SwCheckBox17.ZSaveValue = ""
        Me.SwCheckBox17.ZTableName = Nothing
        ' 
        ' SwLabel71
        ' 
        Me.SwLabel71.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel71.Location = New System.Drawing.Point(0, 36)
        Me.SwLabel71.Name = "SwLabel71"
        Me.SwLabel71.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel71.TabIndex = 2
        Me.SwLabel71.Text = "Osteophytes:"
        Me.SwLabel71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel71.ZControlId = 0
        ' 
        ' SwLabel22
        ' 
        Me.SwLabel22.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel22.Location = New System.Drawing.Point(0, 244)
        Me.SwLabel22.Name = "SwLabel22"
        Me.SwLabel22.Size = New System.Drawing.Size(272, 23)
        Me.SwLabel22.TabIndex = 24
        Me.SwLabel22.Text = "Compression Fx/Endplate Deformities:"
        Me.SwLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel22.ZControlId = 0
        ' 
        ' SwTextBox10
        ' 
        Me.SwTextBox10.Location = New System.Drawing.Point(296, 212)
        Me.SwTextBox10.MaxLength = 40
        Me.SwTextBox10.Name = "SwTextBox10"
        Me.SwTextBox10.Size = New System.Drawing.Size(392, 24)
        Me.SwTextBox10.TabIndex = 23
        Me.SwTextBox10.Z_Val_FieldReference = Nothing
        Me.SwTextBox10.Z_Val_MaskEdit = ""
        Me.SwTextBox10.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Off
        Me.SwTextBox10.Z_Val_Required = False
        Me.SwTextBox10.Z_Val_ShowErrorIcon = False
        Me.SwTextBox10.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Off
        Me.SwTextBox10.Z_Val_ValidText = Nothing
        Me.SwTextBox10.ZColumnName = "thor_joint_space"
        Me.SwTextBox10.ZControlId = 0
        Me.SwTextBox10.ZDataType = Nothing
        Me.SwTextBox10.ZIsKey = False
        Me.SwTextBox10.ZNotesMiscKey = False
        Me.SwTextBox10.ZScreenPartId = 0
        Me.SwTextBox10.ZTableName = Nothing
        ' 
        ' SwLabel23
        ' 
        Me.SwLabel23.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel23.Location = New System.Drawing.Point(0, 212)
        Me.SwLabel23.Name = "SwLabel23"
        Me.SwLabel23.Size = New System.Drawing.Size(272, 23)
        Me.SwLabel23.TabIndex = 22
        Me.SwLabel23.Text = "Joint Space:  Foraminal Encroachment"
        Me.SwLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel23.ZControlId = 0
        ' 
        ' SwTextBox8
        ' 
        Me.SwTextBox8.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox8.Location = New System.Drawing.Point(144, 276)
        Me.SwTextBox8.MaxLength = 1000
        Me.SwTextBox8.Multiline = True
        Me.SwTextBox8.Name = "SwTextBox8"
        Me.SwTextBox8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox8.Size = New System.Drawing.Size(544, 156)
        Me.SwTextBox8.TabIndex = 27
        Me.SwTextBox8.Z_Val_FieldReference = Nothing
        Me.SwTextBox8.Z_Val_MaskEdit = ""
        Me.SwTextBox8.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Off
        Me.SwTextBox8.Z_Val_Required = False
        Me.SwTextBox8.Z_Val_ShowErrorIcon = False
        Me.SwTextBox8.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Off
        Me.SwTextBox8.Z_Val_ValidText = Nothing
        Me.SwTextBox8.ZColumnName = "thor_comments"
        Me.SwTextBox8.ZControlId = 0
        Me.SwTextBox8.ZDataType = Nothing
        Me.SwTextBox8.ZIsKey = False
        Me.SwTextBox8.ZNotesMiscKey = False
        Me.SwTextBox8.ZScreenPartId = 46
        Me.SwTextBox8.ZTableName = Nothing
        ' 
        ' SwLabel21
        ' 
        Me.SwLabel21.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel21.Location = New System.Drawing.Point(0, 276)
        Me.SwLabel21.Name = "SwLabel21"
        Me.SwLabel21.Size = New System.Drawing.Size(104, 23)
        Me.SwLabel21.TabIndex = 26
        Me.SwLabel21.Text = "Comments:"
        Me.SwLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel21.ZControlId = 0
        ' 
        ' SwTextBox9
        ' 
        Me.SwTextBox9.Location = New System.Drawing.Point(296, 244)
        Me.SwTextBox9.MaxLength = 40
        Me.SwTextBox9.Name = "SwTextBox9"
        Me.SwTextBox9.Size = New System.Drawing.Size(392, 24)
        Me.SwTextBox9.TabIndex = 25
        Me.SwTextBox9.Z_Val_FieldReference = Nothing
        Me.SwTextBox9.Z_Val_MaskEdit = ""
        Me.SwTextBox9.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Off
        Me.SwTextBox9.Z_Val_Required = False
        Me.SwTextBox9.Z_Val_ShowErrorIcon = False
        Me.SwTextBox9.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Off
        Me.SwTextBox9.Z_Val_ValidText = Nothing
        Me.SwTextBox9.ZColumnName = "thor_compression"
        Me.SwTextBox9.ZControlId = 0
        Me.SwTextBox9.ZDataType = Nothing
        Me.SwTextBox9.ZIsKey = False
        Me.SwTextBox9.ZNotesMiscKey = False
        Me.SwTextBox9.ZScreenPartId = 0
        Me.SwTextBox9.ZTableName = Nothing
        ' 
        ' TabPage3
        ' 
        Me.TabPage3.Controls.Add(Me.SwTabControl4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(698, 665)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Lumbar"
        ' 
        ' SwTabControl4
        ' 
        Me.SwTabControl4.Controls.Add(Me.TabPage9)
        Me.SwTabControl4.Controls.Add(Me.TabPage10)
        Me.SwTabControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SwTabControl4.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.SwTabControl4.Location = New System.Drawing.Point(0, 0)
        Me.SwTabControl4.Name = "SwTabControl4"
        Me.SwTabControl4.SelectedIndex = 0
        Me.SwTabControl4.Size = New System.Drawing.Size(698, 665)
        Me.SwTabControl4.TabIndex = 214
        ' 
        ' TabPage9
        ' 
        Me.TabPage9.Controls.Add(Me.cmbLumbAltalgiaLoc)
        Me.TabPage9.Controls.Add(Me.SwLabel96)
        Me.TabPage9.Controls.Add(Me.SwTextBox57)
        Me.TabPage9.Controls.Add(Me.SwLabel95)
        Me.TabPage9.Controls.Add(Me.SwLabel93)
        Me.TabPage9.Controls.Add(Me.SwTextBox56)
        Me.TabPage9.Controls.Add(Me.SwLabel94)
        Me.TabPage9.Controls.Add(Me.SwLabel91)
        Me.TabPage9.Controls.Add(Me.SwTextBox55)
        Me.TabPage9.Controls.Add(Me.SwLabel92)
        Me.TabPage9.Controls.Add(Me.SwTextBox41)
        Me.TabPage9.Controls.Add(Me.SwLabel77)
        Me.TabPage9.Controls.Add(Me.SwPanel25)
        Me.TabPage9.Controls.Add(Me.SwPanel24)
        Me.TabPage9.Controls.Add(Me.SwCheckBox25)
        Me.TabPage9.Controls.Add(Me.SwCheckBox24)
        Me.TabPage9.Controls.Add(Me.SwCheckBox23)
        Me.TabPage9.Controls.Add(Me.SwPanel18)
        Me.TabPage9.Controls.Add(Me.SwTextBox32)
        Me.TabPage9.Controls.Add(Me.SwLabel68)
        Me.TabPage9.Controls.Add(Me.SwCheckBox54)
        Me.TabPage9.Controls.Add(Me.SwCheckBox103)
        Me.TabPage9.Controls.Add(Me.SwLabel48)
        Me.TabPage9.Controls.Add(Me.SwLabel51)
        Me.TabPage9.Controls.Add(Me.SwLabel52)
        Me.TabPage9.Controls.Add(Me.SwLabel53)
        Me.TabPage9.Controls.Add(Me.SwCheckBox92)
        Me.TabPage9.Controls.Add(Me.SwLabel54)
        Me.TabPage9.Controls.Add(Me.SwLabel56)
        Me.TabPage9.Controls.Add(Me.SwTextBox21)
        Me.TabPage9.Controls.Add(Me.SwCheckBox96)
        Me.TabPage9.Controls.Add(Me.SwCheckBox97)
        Me.TabPage9.Controls.Add(Me.SwCheckBox98)
        Me.TabPage9.Controls.Add(Me.SwCheckBox99)
        Me.TabPage9.Controls.Add(Me.SwCheckBox100)
        Me.TabPage9.Controls.Add(Me.SwLabel57)
        Me.TabPage9.Controls.Add(Me.SwCheckBox101)
        Me.TabPage9.Controls.Add(Me.SwCheckBox102)
        Me.TabPage9.Controls.Add(Me.SwPanel17)
        Me.TabPage9.Controls.Add(Me.SwCheckBox104)
        Me.TabPage9.Controls.Add(Me.SwLabel58)
        Me.TabPage9.Controls.Add(Me.SwLabel47)
        Me.TabPage9.Controls.Add(Me.SwTextBox31)
        Me.TabPage9.Controls.Add(Me.cmbLumbScolApex)
        Me.TabPage9.Controls.Add(Me.SwLabel55)
        Me.TabPage9.Controls.Add(Me.SwPanel15)
        Me.TabPage9.Controls.Add(Me.SwPanel16)
        Me.TabPage9.Controls.Add(Me.SwLabel49)
        Me.TabPage9.Controls.Add(Me.SwTextBox20)
        Me.TabPage9.Controls.Add(Me.SwLabel50)
        Me.TabPage9.Controls.Add(Me.SwPanel14)
        Me.TabPage9.Controls.Add(Me.SwTextBox30)
        Me.TabPage9.Controls.Add(Me.SwPanel13)
        Me.TabPage9.Controls.Add(Me.SwLabel31)
        Me.TabPage9.Location = New System.Drawing.Point(4, 27)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(690, 634)
        Me.TabPage9.TabIndex = 0
        Me.TabPage9.Text = "Page 1"
        ' 
        ' cmbLumbAltalgiaLoc
        ' 
        Me.cmbLumbAltalgiaLoc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLumbAltalgiaLoc.Location = New System.Drawing.Point(521, 448)
        Me.cmbLumbAltalgiaLoc.Name = "cmbLumbAltalgiaLoc"
        Me.cmbLumbAltalgiaLoc.Size = New System.Drawing.Size(159, 26)
        Me.cmbLumbAltalgiaLoc.TabIndex = 234
        Me.cmbLumbAltalgiaLoc.ZColumnName = "lum_antalgia_loc"
        Me.cmbLumbAltalgiaLoc.ZComboBoxId = -62
        Me.cmbLumbAltalgiaLoc.ZControlId = 0
        Me.cmbLumbAltalgiaLoc.ZDataType = Nothing
        Me.cmbLumbAltalgiaLoc.ZIsKey = False
        Me.cmbLumbAltalgiaLoc.ZTableName = Nothing
        ' 
        ' SwLabel96
        ' 
        Me.SwLabel96.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel96.Location = New System.Drawing.Point(314, 416)
        Me.SwLabel96.Name = "SwLabel96"
        Me.SwLabel96.Size = New System.Drawing.Size(64, 23)
        Me.SwLabel96.TabIndex = 233
        Me.SwLabel96.Text = "Degrees"
        Me.SwLabel96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel96.ZControlId = 0
        ' 
        ' SwTextBox57
        ' 
        Me.SwTextBox57.Location = New System.Drawing.Point(216, 416)
        Me.SwTextBox57.MaxLength = 15
        Me.SwTextBox57.Name = "SwTextBox57"
        Me.SwTextBox57.Size = New System.Drawing.Size(88, 24)
        Me.SwTextBox57.TabIndex = 232
        Me.SwTextBox57.Z_Val_FieldReference = Nothing
        Me.SwTextBox57.Z_Val_MaskEdit = ""
        Me.SwTextBox57.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Off
        Me.SwTextBox57.Z_Val_Required = False
        Me.SwTextBox57.Z_Val_ShowErrorIcon = False
        Me.SwTextBox57.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Off
        Me.SwTextBox57.Z_Val_ValidText = Nothing
        Me.SwTextBox57.ZColumnName = "lumb_lumbosacral"
        Me.SwTextBox57.ZControlId = 0
        Me.SwTextBox57.ZDataType = Nothing
        Me.SwTextBox57.ZIsKey = False
        Me.SwTextBox57.ZNotesMiscKey = False
        Me.SwTextBox57.ZScreenPartId = 0
        Me.SwTextBox57.ZTableName = Nothing
        ' 
        ' SwLabel95
        ' 
        Me.SwLabel95.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel95.Location = New System.Drawing.Point(0, 416)
        Me.SwLabel95.Name = "SwLabel95"
        Me.SwLabel95.Size = New System.Drawing.Size(216, 23)
        Me.SwLabel95.TabIndex = 231
        Me.SwLabel95.Text = "Lumbosacral Disk Angle:"
        Me.SwLabel95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel95.ZControlId = 0
        ' 
        ' SwLabel93
        ' 
        Me.SwLabel93.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel93.Location = New System.Drawing.Point(312, 384)
        Me.SwLabel93.Name = "SwLabel93"
        Me.SwLabel93.Size = New System.Drawing.Size(64, 23)
        Me.SwLabel93.TabIndex = 230
        Me.SwLabel93.Text = "Degrees"
        Me.SwLabel93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel93.ZControlId = 0
        ' 
        ' SwTextBox56
        ' 
        Me.SwTextBox56.Location = New System.Drawing.Point(216, 384)
        Me.SwTextBox56.MaxLength = 15
        Me.SwTextBox56.Name = "SwTextBox56"
        Me.SwTextBox56.Size = New System.Drawing.Size(88, 24)
        Me.SwTextBox56.TabIndex = 229
        Me.SwTextBox56.Z_Val_FieldReference = Nothing
        Me.SwTextBox56.Z_Val_MaskEdit = ""
        Me.SwTextBox56.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Off
        Me.SwTextBox56.Z_Val_Required = False
        Me.SwTextBox56.Z_Val_ShowErrorIcon = False
        Me.SwTextBox56.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Off
        Me.SwTextBox56.Z_Val_ValidText = Nothing
        Me.SwTextBox56.ZColumnName = "lumb_sacral_base"
        Me.SwTextBox56.ZControlId = 0
        Me.SwTextBox56.ZDataType = Nothing
        Me.SwTextBox56.ZIsKey = False
        Me.SwTextBox56.ZNotesMiscKey = False
        Me.SwTextBox56.ZScreenPartId = 0
        Me.SwTextBox56.ZTableName = Nothing
        ' 
        ' SwLabel94
        ' 
        Me.SwLabel94.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel94.Location = New System.Drawing.Point(0, 384)
        Me.SwLabel94.Name = "SwLabel94"
        Me.SwLabel94.Size = New System.Drawing.Size(216, 23)
        Me.SwLabel94.TabIndex = 228
        Me.SwLabel94.Text = "Sacral Base Angle:"
        Me.SwLabel94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel94.ZControlId = 0
        ' 
        ' SwLabel91
        ' 
        Me.SwLabel91.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel91.Location = New System.Drawing.Point(312, 352)
        Me.SwLabel91.Name = "SwLabel91"
        Me.SwLabel91.Size = New System.Drawing.Size(64, 23)
        Me.SwLabel91.TabIndex = 224
        Me.SwLabel91.Text = "Degrees"
        Me.SwLabel91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel91.ZControlId = 0
        ' 
        ' SwTextBox55
        ' 
        Me.SwTextBox55.Location = New System.Drawing.Point(216, 352)
        Me.SwTextBox55.MaxLength = 15
        Me.SwTextBox55.Name = "SwTextBox55"
        Me.SwTextBox55.Size = New System.Drawing.Size(88, 24)
        Me.SwTextBox55.TabIndex = 223
        Me.SwTextBox55.Z_Val_FieldReference = Nothing
        Me.SwTextBox55.Z_Val_MaskEdit = ""
        Me.SwTextBox55.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Off
        Me.SwTextBox55.Z_Val_Required = False
        Me.SwTextBox55.Z_Val_ShowErrorIcon = False
        Me.SwTextBox55.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Off
        Me.SwTextBox55.Z_Val_ValidText = Nothing
        Me.SwTextBox55.ZColumnName = "lumb_measurement"
        Me.SwTextBox55.ZControlId = 0
        Me.SwTextBox55.ZDataType = Nothing
        Me.SwTextBox55.ZIsKey = False
        Me.SwTextBox55.ZNotesMiscKey = False
        Me.SwTextBox55.ZScreenPartId = 0
        Me.SwTextBox55.ZTableName = Nothing
        ' 
        ' SwLabel92
        ' 
        Me.SwLabel92.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel92.Location = New System.Drawing.Point(0, 352)
        Me.SwLabel92.Name = "SwLabel92"
        Me.SwLabel92.Size = New System.Drawing.Size(216, 23)
        Me.SwLabel92.TabIndex = 222
        Me.SwLabel92.Text = "Lumbar Measurement:"
        Me.SwLabel92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel92.ZControlId = 0
        ' 
        ' SwTextBox41
        ' 
        Me.SwTextBox41.Location = New System.Drawing.Point(264, 528)
        Me.SwTextBox41.MaxLength = 25
        Me.SwTextBox41.Name = "SwTextBox41"
        Me.SwTextBox41.Size = New System.Drawing.Size(168, 24)
        Me.SwTextBox41.TabIndex = 30
        Me.SwTextBox41.Z_Val_FieldReference = Nothing
        Me.SwTextBox41.Z_Val_MaskEdit = ""
        Me.SwTextBox41.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.Off
        Me.SwTextBox41.Z_Val_Required = False
        Me.SwTextBox41.Z_Val_ShowErrorIcon = False
        Me.SwTextBox41.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.Off
        Me.SwTextBox41.Z_Val_ValidText = Nothing
        Me.SwTextBox41.ZColumnName = "lumb_spondy_levels"
        Me.SwTextBox41.ZControlId = 0
        Me.SwTextBox41.ZDataType = Nothing
        Me.SwTextBox41.ZIsKey = False
        Me.SwTextBox41.ZNotesMiscKey = False
        Me.SwTextBox41.ZScreenPartId = 0
        Me.SwTextBox41.ZTableName = Nothing
        ' 
        ' SwLabel77
        ' 
        Me.SwLabel77.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel77.Location = New System.Drawing.Point(144, 528)
        Me.SwLabel77.Name = "SwLabel77"
        Me.SwLabel77.Size = New System.Drawing.Size(120, 23)
        Me.SwLabel77.TabIndex = 29
        Me.SwLabel77.Text = "Levels Involved:"
        Me.SwLabel77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel77.ZControlId = 0
        ' 
        ' SwPanel25
        ' 
        Me.SwPanel25.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel25.Controls.Add(Me.SwRadioButton65)
        Me.SwPanel25.Controls.Add(Me.SwRadioButton66)
        Me.SwPanel25.Controls.Add(Me.SwRadioButton67)
        Me.SwPanel25.Location = New System.Drawing.Point(144, 448)
        Me.SwPanel25.Name = "SwPanel25"
        Me.SwPanel25.Size = New System.Drawing.Size(384, 24)
        Me.SwPanel25.TabIndex = 221
        Me.SwPanel25.ZPanelType = 1
        ' 
        ' SwRadioButton65
        ' 
        Me.SwRadioButton65.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton65.Location = New System.Drawing.Point(280, 0)
        Me.SwRadioButton65.Name = "SwRadioButton65"
        Me.SwRadioButton65.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton65.TabIndex = 2
        Me.SwRadioButton65.Text = "Severe"
        Me.SwRadioButton65.UseVisualStyleBackColor = False
        Me.SwRadioButton65.ZCheckedColor = 0
        Me.SwRadioButton65.ZColumnName = "lumb_antalgia"
        Me.SwRadioButton65.ZControlId = 0
        Me.SwRadioButton65.ZDatabaseValue = Nothing
        Me.SwRadioButton65.ZFamily = 0
        Me.SwRadioButton65.ZIsKey = False
        Me.SwRadioButton65.ZSaveValue = Nothing
        Me.SwRadioButton65.ZTableName = Nothing
        ' 
        ' SwRadioButton66
        ' 
        Me.SwRadioButton66.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton66.Location = New System.Drawing.Point(160, 0)
        Me.SwRadioButton66.Name = "SwRadioButton66"
        Me.SwRadioButton66.Size = New System.Drawing.Size(96, 24)
        Me.SwRadioButton66.TabIndex = 1
        Me.SwRadioButton66.Text = "Moderate"
        Me.SwRadioButton66.UseVisualStyleBackColor = False
        Me.SwRadioButton66.ZCheckedColor = 0
        Me.SwRadioButton66.ZColumnName = "lumb_antalgia"
        Me.SwRadioButton66.ZControlId = 0
        Me.SwRadioButton66.ZDatabaseValue = Nothing
        Me.SwRadioButton66.ZFamily = 0
        Me.SwRadioButton66.ZIsKey = False
        Me.SwRadioButton66.ZSaveValue = Nothing
        Me.SwRadioButton66.ZTableName = Nothing
        ' 
        ' SwRadioButton67
        ' 
        Me.SwRadioButton67.BackColor = System.Drawing.Color.Transparent
        Me.SwRadioButton67.Location = New System.Drawing.Point(0, 0)
        Me.SwRadioButton67.Name = "SwRadioButton67"
        Me.SwRadioButton67.Size = New System.Drawing.Size(88, 24)
        Me.SwRadioButton67.TabIndex = 0
        Me.SwRadioButton67.Text = "Mild"
        Me.SwRadioButton67.UseVisualStyleBackColor = False
        Me.SwRadioButton67.ZCheckedColor = 0
        Me.SwRadioButton67.ZColumnName = "lumb_antalgia"
        Me.SwRadioButton67.ZControlId = 0
        Me.SwRadioButton67.ZDatabaseValue = Nothing
        Me.SwRadioButton67.ZFamily = 1
        Me.SwRadioButton67.ZIsKey = False
        Me.SwRadioButton67.ZSaveValue = Nothing
        Me.SwRadioButton67.ZTableName = Nothing
        ' 
        ' SwPanel24
        ' 
        Me.SwPanel24.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel24.Controls.Add(Me.rbLumbCurveKyphosis)
        Me.SwPanel24.Controls.Add(Me.rbLumbCurveLordosis)
        Me.SwPanel24.Controls.Add(Me.rbLumbNormalLordosis)
        Me.SwPanel24.Location = New System.Drawing.Point(144, 264)
        Me.SwPanel24.Name = "SwPanel24"
        Me.SwPanel24.Size = New System.Drawing.Size(424, 24)
        Me.SwPanel24.TabIndex = 220
        Me.SwPanel24.ZPanelType = 1
        ' 
        ' rbLumbCurveKyphosis
        ' 
        Me.rbLumbCurveKyphosis.BackColor = System.Drawing.Color.Transparent
        Me.rbLumbCurveKyphosis.Location = New System.Drawing.Point(296, 0)
        Me.rbLumbCurveKyphosis.Name = "rbLumbCurveKyphosis"
        Me.rbLumbCurveKyphosis.Size = New System.Drawing.Size(88, 24)
        Me.rbLumbCurveKyphosis.TabIndex = 2
        Me.rbLumbCurveKyphosis.Text = "Kyphosis"
        Me.rbLumbCurveKyphosis.UseVisualStyleBackColor = False
        Me.rbLumbCurveKyphosis.ZCheckedColor = 0
        Me.rbLumbCurveKyphosis.ZColumnName = "lumb_curv_state"
        Me.rbLumbCurveKyphosis.ZControlId = 0
        Me.rbLumbCurveKyphosis.ZDatabaseValue = Nothing
        Me.rbLumbCurveKyphosis.ZFamily = 0
        Me.rbLumbCurveKyphosis.ZIsKey = False
        Me.rbLumbCurveKyphosis.ZSaveValue = Nothing
        Me.rbLumbCurveKyphosis.ZTableName = Nothing
        ' 
        ' rbLumbCurveLordosis
        ' 
        Me.rbLumbCurveLordosis.BackColor = System.Drawing.Color.Transparent
        Me.rbLumbCurveLordosis.Location = New System.Drawing.Point(160, 0)
        Me.rbLumbCurveLordosis.Name = "rbLumbCurveLordosis"
        Me.rbLumbCurveLordosis.Size = New System.Drawing.Size(88, 24)
        Me.rbLumbCurveLordosis.TabIndex = 1
        Me.rbLumbCurveLordosis.Text = "Lordosis"
        Me.rbLumbCurveLordosis.UseVisualStyleBackColor = False
        Me.rbLumbCurveLordosis.ZCheckedColor = 0
        Me.rbLumbCurveLordosis.ZColumnName = "lumb_curv_state"
        Me.rbLumbCurveLordosis.ZControlId = 0
        Me.rbLumbCurveLordosis.ZDatabaseValue = Nothing
        Me.rbLumbCurveLordosis.ZFamily = 0
        Me.rbLumbCurveLordosis.ZIsKey = False
        Me.rbLumbCurveLordosis.ZSaveValue = Nothing
        Me.rbLumbCurveLordosis.ZTableName = Nothing
        ' 
        ' rbLumbNormalLordosis
        ' 
        Me.rbLumbNormalLordosis.BackColor = System.Drawing.Color.Transparent
        Me.rbLumbNormalLordosis.Location = New System.Drawing.Point(0, 0)
        Me.rbLumbNormalLordosis.Name = "rbLumbNormalLordosis"
    End Sub

End Class
