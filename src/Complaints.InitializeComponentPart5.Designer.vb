Partial Class Complaints
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'cbSpe10
        '
        Me.cbSpe10.ZCheckedColor = 0
        Me.cbSpe10.ZColumnName = Nothing
        Me.cbSpe10.ZControlId = 0
        Me.cbSpe10.ZDatabaseValue = Nothing
        Me.cbSpe10.ZIsKey = False
        Me.cbSpe10.ZSaveValue = Nothing
        Me.cbSpe10.ZTableName = Nothing
        '
        'cbSpe9
        '
        Me.cbSpe9.BackColor = System.Drawing.Color.Transparent
        Me.cbSpe9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpe9.Location = New System.Drawing.Point(544, 56)
        Me.cbSpe9.Name = "cbSpe9"
        Me.cbSpe9.Size = New System.Drawing.Size(168, 24)
        Me.cbSpe9.TabIndex = 28
        Me.cbSpe9.Text = "SwCheckBox7"
        Me.cbSpe9.UseVisualStyleBackColor = False
        Me.cbSpe9.ZCheckedColor = 0
        Me.cbSpe9.ZColumnName = Nothing
        Me.cbSpe9.ZControlId = 0
        Me.cbSpe9.ZDatabaseValue = Nothing
        Me.cbSpe9.ZIsKey = False
        Me.cbSpe9.ZSaveValue = Nothing
        Me.cbSpe9.ZTableName = Nothing
        '
        'cbSpe8
        '
        Me.cbSpe8.BackColor = System.Drawing.Color.Transparent
        Me.cbSpe8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpe8.Location = New System.Drawing.Point(368, 56)
        Me.cbSpe8.Name = "cbSpe8"
        Me.cbSpe8.Size = New System.Drawing.Size(168, 24)
        Me.cbSpe8.TabIndex = 27
        Me.cbSpe8.Text = "SwCheckBox8"
        Me.cbSpe8.UseVisualStyleBackColor = False
        Me.cbSpe8.ZCheckedColor = 0
        Me.cbSpe8.ZColumnName = Nothing
        Me.cbSpe8.ZControlId = 0
        Me.cbSpe8.ZDatabaseValue = Nothing
        Me.cbSpe8.ZIsKey = False
        Me.cbSpe8.ZSaveValue = Nothing
        Me.cbSpe8.ZTableName = Nothing
        '
        'cbSpe7
        '
        Me.cbSpe7.BackColor = System.Drawing.Color.Transparent
        Me.cbSpe7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpe7.Location = New System.Drawing.Point(192, 56)
        Me.cbSpe7.Name = "cbSpe7"
        Me.cbSpe7.Size = New System.Drawing.Size(168, 24)
        Me.cbSpe7.TabIndex = 26
        Me.cbSpe7.Text = "SwCheckBox9"
        Me.cbSpe7.UseVisualStyleBackColor = False
        Me.cbSpe7.ZCheckedColor = 0
        Me.cbSpe7.ZColumnName = Nothing
        Me.cbSpe7.ZControlId = 0
        Me.cbSpe7.ZDatabaseValue = Nothing
        Me.cbSpe7.ZIsKey = False
        Me.cbSpe7.ZSaveValue = Nothing
        Me.cbSpe7.ZTableName = Nothing
        '
        'cbSpe6
        '
        Me.cbSpe6.BackColor = System.Drawing.Color.Transparent
        Me.cbSpe6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpe6.Location = New System.Drawing.Point(16, 56)
        Me.cbSpe6.Name = "cbSpe6"
        Me.cbSpe6.Size = New System.Drawing.Size(168, 24)
        Me.cbSpe6.TabIndex = 25
        Me.cbSpe6.Text = "SwCheckBox10"
        Me.cbSpe6.UseVisualStyleBackColor = False
        Me.cbSpe6.ZCheckedColor = 0
        Me.cbSpe6.ZColumnName = Nothing
        Me.cbSpe6.ZControlId = 0
        Me.cbSpe6.ZDatabaseValue = Nothing
        Me.cbSpe6.ZIsKey = False
        Me.cbSpe6.ZSaveValue = Nothing
        Me.cbSpe6.ZTableName = Nothing
        '
        'cbSpe5
        '
        Me.cbSpe5.BackColor = System.Drawing.Color.Transparent
        Me.cbSpe5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpe5.Location = New System.Drawing.Point(720, 16)
        Me.cbSpe5.Name = "cbSpe5"
        Me.cbSpe5.Size = New System.Drawing.Size(168, 24)
        Me.cbSpe5.TabIndex = 24
        Me.cbSpe5.Text = "SwCheckBox5"
        Me.cbSpe5.UseVisualStyleBackColor = False
        Me.cbSpe5.ZCheckedColor = 0
        Me.cbSpe5.ZColumnName = Nothing
        Me.cbSpe5.ZControlId = 0
        Me.cbSpe5.ZDatabaseValue = Nothing
        Me.cbSpe5.ZIsKey = False
        Me.cbSpe5.ZSaveValue = Nothing
        Me.cbSpe5.ZTableName = Nothing
        '
        'cbSpe4
        '
        Me.cbSpe4.BackColor = System.Drawing.Color.Transparent
        Me.cbSpe4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpe4.Location = New System.Drawing.Point(544, 16)
        Me.cbSpe4.Name = "cbSpe4"
        Me.cbSpe4.Size = New System.Drawing.Size(168, 24)
        Me.cbSpe4.TabIndex = 23
        Me.cbSpe4.Text = "SwCheckBox4"
        Me.cbSpe4.UseVisualStyleBackColor = False
        Me.cbSpe4.ZCheckedColor = 0
        Me.cbSpe4.ZColumnName = Nothing
        Me.cbSpe4.ZControlId = 0
        Me.cbSpe4.ZDatabaseValue = Nothing
        Me.cbSpe4.ZIsKey = False
        Me.cbSpe4.ZSaveValue = Nothing
        Me.cbSpe4.ZTableName = Nothing
        '
        'cbSpe3
        '
        Me.cbSpe3.BackColor = System.Drawing.Color.Transparent
        Me.cbSpe3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpe3.Location = New System.Drawing.Point(368, 16)
        Me.cbSpe3.Name = "cbSpe3"
        Me.cbSpe3.Size = New System.Drawing.Size(168, 24)
        Me.cbSpe3.TabIndex = 22
        Me.cbSpe3.Text = "SwCheckBox3"
        Me.cbSpe3.UseVisualStyleBackColor = False
        Me.cbSpe3.ZCheckedColor = 0
        Me.cbSpe3.ZColumnName = Nothing
        Me.cbSpe3.ZControlId = 0
        Me.cbSpe3.ZDatabaseValue = Nothing
        Me.cbSpe3.ZIsKey = False
        Me.cbSpe3.ZSaveValue = Nothing
        Me.cbSpe3.ZTableName = Nothing
        '
        'cbSpe2
        '
        Me.cbSpe2.BackColor = System.Drawing.Color.Transparent
        Me.cbSpe2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpe2.Location = New System.Drawing.Point(192, 16)
        Me.cbSpe2.Name = "cbSpe2"
        Me.cbSpe2.Size = New System.Drawing.Size(168, 24)
        Me.cbSpe2.TabIndex = 21
        Me.cbSpe2.Text = "SwCheckBox2"
        Me.cbSpe2.UseVisualStyleBackColor = False
        Me.cbSpe2.ZCheckedColor = 0
        Me.cbSpe2.ZColumnName = Nothing
        Me.cbSpe2.ZControlId = 0
        Me.cbSpe2.ZDatabaseValue = Nothing
        Me.cbSpe2.ZIsKey = False
        Me.cbSpe2.ZSaveValue = Nothing
        Me.cbSpe2.ZTableName = Nothing
        '
        'cbSpe1
        '
        Me.cbSpe1.BackColor = System.Drawing.Color.Transparent
        Me.cbSpe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpe1.Location = New System.Drawing.Point(16, 16)
        Me.cbSpe1.Name = "cbSpe1"
        Me.cbSpe1.Size = New System.Drawing.Size(168, 24)
        Me.cbSpe1.TabIndex = 20
        Me.cbSpe1.Text = "SwCheckBox1"
        Me.cbSpe1.UseVisualStyleBackColor = False
        Me.cbSpe1.ZCheckedColor = 0
        Me.cbSpe1.ZColumnName = Nothing
        Me.cbSpe1.ZControlId = 0
        Me.cbSpe1.ZDatabaseValue = Nothing
        Me.cbSpe1.ZIsKey = False
        Me.cbSpe1.ZSaveValue = Nothing
        Me.cbSpe1.ZTableName = Nothing
        '
        'SwPanel1
        '
        Me.SwPanel1.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel1.Controls.Add(Me.txtOverallComments)
        Me.SwPanel1.Controls.Add(Me.cmbBodySide)
        Me.SwPanel1.Controls.Add(Me.cbNewCondition)
        Me.SwPanel1.Controls.Add(Me.SwPanel4)
        Me.SwPanel1.Controls.Add(Me.SwLabel6)
        Me.SwPanel1.Controls.Add(Me.cmbPainType)
        Me.SwPanel1.Controls.Add(Me.lblAreaClicked)
        Me.SwPanel1.Controls.Add(Me.SwLabel5)
        Me.SwPanel1.Controls.Add(Me.SwPanel2)
        Me.SwPanel1.Controls.Add(Me.SwLabel4)
        Me.SwPanel1.Controls.Add(Me.SwPanel9)
        Me.SwPanel1.Controls.Add(Me.SwLabel3)
        Me.SwPanel1.Controls.Add(Me.lblHeadache)
        Me.SwPanel1.Controls.Add(Me.SwLabel2)
        Me.SwPanel1.Controls.Add(Me.pnlOverallPain)
        Me.SwPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.SwPanel1.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel1.Name = "SwPanel1"
        Me.SwPanel1.Size = New System.Drawing.Size(926, 192)
        Me.SwPanel1.TabIndex = 0
        Me.SwPanel1.ZColumnName = ""
        Me.SwPanel1.ZPanelType = 1
        '
        'txtOverallComments
        '
        Me.txtOverallComments.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtOverallComments.EnableSpellChecking = False
        Me.txtOverallComments.Location = New System.Drawing.Point(288, 152)
        Me.txtOverallComments.MaxLength = 500
        Me.txtOverallComments.Multiline = True
        Me.txtOverallComments.Name = "txtOverallComments"
        Me.txtOverallComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOverallComments.Size = New System.Drawing.Size(600, 40)
        Me.txtOverallComments.TabIndex = 173
        Me.txtOverallComments.Z_Val_FieldReference = Nothing
        Me.txtOverallComments.Z_Val_MaskEdit = ""
        Me.txtOverallComments.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.NoCheck
        Me.txtOverallComments.Z_Val_Required = False
        Me.txtOverallComments.Z_Val_ShowErrorIcon = False
        Me.txtOverallComments.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.ForSave
        Me.txtOverallComments.Z_Val_ValidText = Nothing
        Me.txtOverallComments.ZColumnName = Nothing
        Me.txtOverallComments.ZControlId = 0
        Me.txtOverallComments.ZDataType = Nothing
        Me.txtOverallComments.ZIsKey = False
        Me.txtOverallComments.ZNotesMiscKey = False
        Me.txtOverallComments.ZScreenPartId = 30
        Me.txtOverallComments.ZTableName = Nothing
        '
        'cmbBodySide
        '
        Me.cmbBodySide.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBodySide.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBodySide.Location = New System.Drawing.Point(0, 48)
        Me.cmbBodySide.Name = "cmbBodySide"
        Me.cmbBodySide.Size = New System.Drawing.Size(180, 32)
        Me.cmbBodySide.TabIndex = 180
        Me.cmbBodySide.ZColumnName = Nothing
        Me.cmbBodySide.ZComboBoxId = -28
        Me.cmbBodySide.ZControlId = 0
        Me.cmbBodySide.ZDataType = Nothing
        Me.cmbBodySide.ZIsKey = False
        Me.cmbBodySide.ZTableName = Nothing
        '
        'cbNewCondition
        '
        Me.cbNewCondition.BackColor = System.Drawing.Color.Transparent
        Me.cbNewCondition.Location = New System.Drawing.Point(768, 8)
        Me.cbNewCondition.Name = "cbNewCondition"
        Me.cbNewCondition.Size = New System.Drawing.Size(144, 24)
        Me.cbNewCondition.TabIndex = 179
        Me.cbNewCondition.Text = "New Condition"
        Me.cbNewCondition.UseVisualStyleBackColor = False
        Me.cbNewCondition.ZCheckedColor = 0
        Me.cbNewCondition.ZColumnName = Nothing
        Me.cbNewCondition.ZControlId = 0
        Me.cbNewCondition.ZDatabaseValue = Nothing
        Me.cbNewCondition.ZIsKey = False
        Me.cbNewCondition.ZSaveValue = Nothing
        Me.cbNewCondition.ZTableName = Nothing
        '
        'SwPanel4
        '
        Me.SwPanel4.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel4.Controls.Add(Me.rbConstant)
        Me.SwPanel4.Controls.Add(Me.rbFrequent)
        Me.SwPanel4.Controls.Add(Me.rbIntermittent)
        Me.SwPanel4.Controls.Add(Me.rbOccasional)
        Me.SwPanel4.Location = New System.Drawing.Point(288, 104)
        Me.SwPanel4.Name = "SwPanel4"
        Me.SwPanel4.Size = New System.Drawing.Size(632, 48)
        Me.SwPanel4.TabIndex = 178
        Me.SwPanel4.ZColumnName = ""
        Me.SwPanel4.ZPanelType = 1
        '
        'rbConstant
        '
        Me.rbConstant.BackColor = System.Drawing.Color.Transparent
        Me.rbConstant.Location = New System.Drawing.Point(504, 8)
        Me.rbConstant.Name = "rbConstant"
        Me.rbConstant.Size = New System.Drawing.Size(136, 32)
        Me.rbConstant.TabIndex = 36
        Me.rbConstant.Text = "Constant > 75%"
        Me.rbConstant.UseVisualStyleBackColor = False
        Me.rbConstant.ZCheckedColor = 0
        Me.rbConstant.ZColumnName = "frequency"
        Me.rbConstant.ZControlId = 0
        Me.rbConstant.ZDatabaseValue = ""
        Me.rbConstant.ZFamily = 0
        Me.rbConstant.ZIsKey = False
        Me.rbConstant.ZSaveValue = "Constant"
        Me.rbConstant.ZTableName = Nothing
        '
        'rbFrequent
        '
        Me.rbFrequent.BackColor = System.Drawing.Color.Transparent
        Me.rbFrequent.Location = New System.Drawing.Point(336, 8)
        Me.rbFrequent.Name = "rbFrequent"
        Me.rbFrequent.Size = New System.Drawing.Size(168, 32)
        Me.rbFrequent.TabIndex = 35
        Me.rbFrequent.Text = "Frequent 50% - 75%"
        Me.rbFrequent.UseVisualStyleBackColor = False
        Me.rbFrequent.ZCheckedColor = 0
        Me.rbFrequent.ZColumnName = "frequency"
        Me.rbFrequent.ZControlId = 0
        Me.rbFrequent.ZDatabaseValue = ""
        Me.rbFrequent.ZFamily = 0
        Me.rbFrequent.ZIsKey = False
        Me.rbFrequent.ZSaveValue = "Frequent"
        Me.rbFrequent.ZTableName = Nothing
        '
        'rbIntermittent
        '
        Me.rbIntermittent.BackColor = System.Drawing.Color.Transparent
        Me.rbIntermittent.Location = New System.Drawing.Point(0, 8)
        Me.rbIntermittent.Name = "rbIntermittent"
        Me.rbIntermittent.Size = New System.Drawing.Size(152, 32)
        Me.rbIntermittent.TabIndex = 33
        Me.rbIntermittent.Text = "Intermittent <25%"
        Me.rbIntermittent.UseVisualStyleBackColor = False
        Me.rbIntermittent.ZCheckedColor = 0
        Me.rbIntermittent.ZColumnName = "frequency"
        Me.rbIntermittent.ZControlId = 0
        Me.rbIntermittent.ZDatabaseValue = ""
        Me.rbIntermittent.ZFamily = 1
        Me.rbIntermittent.ZIsKey = False
        Me.rbIntermittent.ZSaveValue = "Intermittent"
        Me.rbIntermittent.ZTableName = Nothing
        '
        'rbOccasional
        '
        Me.rbOccasional.BackColor = System.Drawing.Color.Transparent
        Me.rbOccasional.Location = New System.Drawing.Point(152, 8)
        Me.rbOccasional.Name = "rbOccasional"
        Me.rbOccasional.Size = New System.Drawing.Size(184, 32)
        Me.rbOccasional.TabIndex = 34
        Me.rbOccasional.Text = "Occasional 25% - 50%"
        Me.rbOccasional.UseVisualStyleBackColor = False
        Me.rbOccasional.ZCheckedColor = 0
        Me.rbOccasional.ZColumnName = "frequency"
        Me.rbOccasional.ZControlId = 0
        Me.rbOccasional.ZDatabaseValue = ""
        Me.rbOccasional.ZFamily = 0
        Me.rbOccasional.ZIsKey = False
        Me.rbOccasional.ZSaveValue = "Occasional"
        Me.rbOccasional.ZTableName = Nothing
        '
        'SwLabel6
        '
        Me.SwLabel6.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel6.Location = New System.Drawing.Point(184, 112)
        Me.SwLabel6.Name = "SwLabel6"
        Me.SwLabel6.Size = New System.Drawing.Size(88, 23)
        Me.SwLabel6.TabIndex = 177
        Me.SwLabel6.Text = "Frequency:"
        Me.SwLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel6.ZControlId = 0
        '
        'cmbPainType
        '
        Me.cmbPainType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPainType.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbPainType.Location = New System.Drawing.Point(0, 88)
        Me.cmbPainType.Name = "cmbPainType"
        Me.cmbPainType.Size = New System.Drawing.Size(180, 32)
        Me.cmbPainType.TabIndex = 176
        Me.cmbPainType.ZColumnName = Nothing
        Me.cmbPainType.ZComboBoxId = -23
        Me.cmbPainType.ZControlId = 0
        Me.cmbPainType.ZDataType = Nothing
        Me.cmbPainType.ZIsKey = False
        Me.cmbPainType.ZTableName = Nothing
        '
        'lblAreaClicked
        '
        Me.lblAreaClicked.BackColor = System.Drawing.Color.Transparent
        Me.lblAreaClicked.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAreaClicked.Location = New System.Drawing.Point(4, 0)
        Me.lblAreaClicked.Name = "lblAreaClicked"
        Me.lblAreaClicked.Size = New System.Drawing.Size(176, 53)
        Me.lblAreaClicked.TabIndex = 175
        Me.lblAreaClicked.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAreaClicked.ZControlId = 0
        '
        'SwLabel5
        '
        Me.SwLabel5.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel5.Location = New System.Drawing.Point(184, 152)
        Me.SwLabel5.Name = "SwLabel5"
        Me.SwLabel5.Size = New System.Drawing.Size(80, 23)
        Me.SwLabel5.TabIndex = 174
        Me.SwLabel5.Text = "Misc:"
        Me.SwLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel5.ZControlId = 0
        '
        'SwPanel2
        '
        Me.SwPanel2.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel2.Controls.Add(Me.rbLocCenter)
        Me.SwPanel2.Controls.Add(Me.rbLocBilateral)
        Me.SwPanel2.Controls.Add(Me.rbLocLeft)
        Me.SwPanel2.Controls.Add(Me.rbLocRight)
        Me.SwPanel2.Location = New System.Drawing.Point(288, 8)
        Me.SwPanel2.Name = "SwPanel2"
        Me.SwPanel2.Size = New System.Drawing.Size(296, 32)
        Me.SwPanel2.TabIndex = 172
        Me.SwPanel2.ZColumnName = ""
        Me.SwPanel2.ZPanelType = 1
        '
        'rbLocCenter
        '
        Me.rbLocCenter.BackColor = System.Drawing.Color.Transparent
        Me.rbLocCenter.Location = New System.Drawing.Point(232, 0)
        Me.rbLocCenter.Name = "rbLocCenter"
        Me.rbLocCenter.Size = New System.Drawing.Size(70, 32)
        Me.rbLocCenter.TabIndex = 36
        Me.rbLocCenter.Text = "Center"
        Me.rbLocCenter.UseVisualStyleBackColor = False
        Me.rbLocCenter.ZCheckedColor = 0
        Me.rbLocCenter.ZColumnName = "location"
        Me.rbLocCenter.ZControlId = 0
        Me.rbLocCenter.ZDatabaseValue = ""
        Me.rbLocCenter.ZFamily = 0
        Me.rbLocCenter.ZIsKey = False
        Me.rbLocCenter.ZSaveValue = ""
        Me.rbLocCenter.ZTableName = Nothing
        '
        'rbLocBilateral
        '
        Me.rbLocBilateral.BackColor = System.Drawing.Color.Transparent
        Me.rbLocBilateral.Location = New System.Drawing.Point(144, 0)
        Me.rbLocBilateral.Name = "rbLocBilateral"
        Me.rbLocBilateral.Size = New System.Drawing.Size(80, 32)
        Me.rbLocBilateral.TabIndex = 35
        Me.rbLocBilateral.Text = "Bilateral"
        Me.rbLocBilateral.UseVisualStyleBackColor = False
        Me.rbLocBilateral.ZCheckedColor = 0
        Me.rbLocBilateral.ZColumnName = "location"
        Me.rbLocBilateral.ZControlId = 0
        Me.rbLocBilateral.ZDatabaseValue = ""
        Me.rbLocBilateral.ZFamily = 0
        Me.rbLocBilateral.ZIsKey = False
        Me.rbLocBilateral.ZSaveValue = ""
        Me.rbLocBilateral.ZTableName = Nothing
        '
        'rbLocLeft
        '
        Me.rbLocLeft.BackColor = System.Drawing.Color.Transparent
        Me.rbLocLeft.Location = New System.Drawing.Point(0, 0)
        Me.rbLocLeft.Name = "rbLocLeft"
        Me.rbLocLeft.Size = New System.Drawing.Size(64, 32)
        Me.rbLocLeft.TabIndex = 33
        Me.rbLocLeft.Text = "Left"
        Me.rbLocLeft.UseVisualStyleBackColor = False
        Me.rbLocLeft.ZCheckedColor = 0
        Me.rbLocLeft.ZColumnName = "location"
        Me.rbLocLeft.ZControlId = 0
        Me.rbLocLeft.ZDatabaseValue = ""
        Me.rbLocLeft.ZFamily = 1
        Me.rbLocLeft.ZIsKey = False
        Me.rbLocLeft.ZSaveValue = ""
        Me.rbLocLeft.ZTableName = Nothing
        '
        'rbLocRight
        '
        Me.rbLocRight.BackColor = System.Drawing.Color.Transparent
        Me.rbLocRight.Location = New System.Drawing.Point(64, 0)
        Me.rbLocRight.Name = "rbLocRight"
        Me.rbLocRight.Size = New System.Drawing.Size(72, 32)
        Me.rbLocRight.TabIndex = 34
        Me.rbLocRight.Text = "Right"
        Me.rbLocRight.UseVisualStyleBackColor = False
        Me.rbLocRight.ZCheckedColor = 0
        Me.rbLocRight.ZColumnName = "location"
        Me.rbLocRight.ZControlId = 0
        Me.rbLocRight.ZDatabaseValue = ""
        Me.rbLocRight.ZFamily = 0
        Me.rbLocRight.ZIsKey = False
        Me.rbLocRight.ZSaveValue = ""
        Me.rbLocRight.ZTableName = Nothing
        '
        'SwLabel4
        '
        Me.SwLabel4.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel4.Location = New System.Drawing.Point(184, 12)
        Me.SwLabel4.Name = "SwLabel4"
        Me.SwLabel4.Size = New System.Drawing.Size(80, 23)
        Me.SwLabel4.TabIndex = 171
        Me.SwLabel4.Text = "Location:"
        Me.SwLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel4.ZControlId = 0
        '
        'SwPanel9
        '
        Me.SwPanel9.BackColor = System.Drawing.Color.Transparent
        Me.SwPanel9.Controls.Add(Me.rbSevSevere)
        Me.SwPanel9.Controls.Add(Me.rbSevModerateSev)
        Me.SwPanel9.Controls.Add(Me.rbSevMildMod)
        Me.SwPanel9.Controls.Add(Me.rbSevMild)
        Me.SwPanel9.Controls.Add(Me.rbSevModerate)
        Me.SwPanel9.Location = New System.Drawing.Point(288, 40)
        Me.SwPanel9.Name = "SwPanel9"
        Me.SwPanel9.Size = New System.Drawing.Size(628, 29)
        Me.SwPanel9.TabIndex = 168
        Me.SwPanel9.ZColumnName = ""
        Me.SwPanel9.ZPanelType = 1
        '
        'rbSevSevere
        '
        Me.rbSevSevere.BackColor = System.Drawing.Color.Transparent
        Me.rbSevSevere.Location = New System.Drawing.Point(504, 0)
        Me.rbSevSevere.Name = "rbSevSevere"
        Me.rbSevSevere.Size = New System.Drawing.Size(88, 32)
        Me.rbSevSevere.TabIndex = 35
        Me.rbSevSevere.Text = "Severe"
        Me.rbSevSevere.UseVisualStyleBackColor = False
        Me.rbSevSevere.ZCheckedColor = 0
        Me.rbSevSevere.ZColumnName = "severity"
        Me.rbSevSevere.ZControlId = 0
        Me.rbSevSevere.ZDatabaseValue = ""
        Me.rbSevSevere.ZFamily = 0
        Me.rbSevSevere.ZIsKey = False
        Me.rbSevSevere.ZSaveValue = ""
        Me.rbSevSevere.ZTableName = Nothing
        '
        'rbSevModerateSev
        '
        Me.rbSevModerateSev.BackColor = System.Drawing.Color.Transparent
        Me.rbSevModerateSev.Location = New System.Drawing.Point(344, 0)
        Me.rbSevModerateSev.Name = "rbSevModerateSev"
        Me.rbSevModerateSev.Size = New System.Drawing.Size(160, 32)
        Me.rbSevModerateSev.TabIndex = 37
        Me.rbSevModerateSev.Text = "Moderate to Severe"
        Me.rbSevModerateSev.UseVisualStyleBackColor = False
        Me.rbSevModerateSev.ZCheckedColor = 0
        Me.rbSevModerateSev.ZColumnName = "severity"
        Me.rbSevModerateSev.ZControlId = 0
        Me.rbSevModerateSev.ZDatabaseValue = ""
        Me.rbSevModerateSev.ZFamily = 0
        Me.rbSevModerateSev.ZIsKey = False
        Me.rbSevModerateSev.ZSaveValue = ""
        Me.rbSevModerateSev.ZTableName = Nothing
        '
        'rbSevMildMod
        '
        Me.rbSevMildMod.BackColor = System.Drawing.Color.Transparent
        Me.rbSevMildMod.Location = New System.Drawing.Point(64, 0)
        Me.rbSevMildMod.Name = "rbSevMildMod"
        Me.rbSevMildMod.Size = New System.Drawing.Size(144, 32)
        Me.rbSevMildMod.TabIndex = 36
        Me.rbSevMildMod.Text = "Mild to Moderate"
        Me.rbSevMildMod.UseVisualStyleBackColor = False
        Me.rbSevMildMod.ZCheckedColor = 0
        Me.rbSevMildMod.ZColumnName = "severity"
        Me.rbSevMildMod.ZControlId = 0
        Me.rbSevMildMod.ZDatabaseValue = ""
        Me.rbSevMildMod.ZFamily = 1
        Me.rbSevMildMod.ZIsKey = False
        Me.rbSevMildMod.ZSaveValue = ""
        Me.rbSevMildMod.ZTableName = Nothing
        '
        'rbSevMild
        '
        Me.rbSevMild.BackColor = System.Drawing.Color.Transparent
        Me.rbSevMild.Location = New System.Drawing.Point(0, 0)
        Me.rbSevMild.Name = "rbSevMild"
        Me.rbSevMild.Size = New System.Drawing.Size(56, 32)
        Me.rbSevMild.TabIndex = 33
        Me.rbSevMild.Text = "Mild"
        Me.rbSevMild.UseVisualStyleBackColor = False
        Me.rbSevMild.ZCheckedColor = 0
        Me.rbSevMild.ZColumnName = "severity"
        Me.rbSevMild.ZControlId = 0
        Me.rbSevMild.ZDatabaseValue = ""
        Me.rbSevMild.ZFamily = 1
        Me.rbSevMild.ZIsKey = False
        Me.rbSevMild.ZSaveValue = ""
        Me.rbSevMild.ZTableName = Nothing
        '
        'rbSevModerate
        '
        Me.rbSevModerate.BackColor = System.Drawing.Color.Transparent
        Me.rbSevModerate.Location = New System.Drawing.Point(232, 0)
        Me.rbSevModerate.Name = "rbSevModerate"
        Me.rbSevModerate.Size = New System.Drawing.Size(96, 32)
        Me.rbSevModerate.TabIndex = 34
        Me.rbSevModerate.Text = "Moderate"
        Me.rbSevModerate.UseVisualStyleBackColor = False
        Me.rbSevModerate.ZCheckedColor = 0
        Me.rbSevModerate.ZColumnName = "severity"
        Me.rbSevModerate.ZControlId = 0
        Me.rbSevModerate.ZDatabaseValue = ""
        Me.rbSevModerate.ZFamily = 0
        Me.rbSevModerate.ZIsKey = False
        Me.rbSevModerate.ZSaveValue = ""
        Me.rbSevModerate.ZTableName = Nothing
        '
        'SwLabel3
        '
        Me.SwLabel3.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel3.Location = New System.Drawing.Point(184, 44)
        Me.SwLabel3.Name = "SwLabel3"
        Me.SwLabel3.Size = New System.Drawing.Size(80, 23)
        Me.SwLabel3.TabIndex = 167
        Me.SwLabel3.Text = "Severity:"
        Me.SwLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel3.ZControlId = 0
        '
        'lblHeadache
        '
        Me.lblHeadache.BackColor = System.Drawing.Color.Transparent
        Me.lblHeadache.Location = New System.Drawing.Point(184, 76)
        Me.lblHeadache.Name = "lblHeadache"
        Me.lblHeadache.Size = New System.Drawing.Size(80, 23)
        Me.lblHeadache.TabIndex = 166
        Me.lblHeadache.Text = "Pain:"
        Me.lblHeadache.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHeadache.ZControlId = 0
        '
        'SwLabel2
        '
        Me.SwLabel2.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel2.Location = New System.Drawing.Point(696, 72)
        Me.SwLabel2.Name = "SwLabel2"
        Me.SwLabel2.Size = New System.Drawing.Size(104, 32)
        Me.SwLabel2.TabIndex = 165
        Me.SwLabel2.Text = "(Excruciating)"
        Me.SwLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel2.ZControlId = 0
        '
        'pnlOverallPain
        '
        Me.pnlOverallPain.BackColor = System.Drawing.Color.Transparent
        Me.pnlOverallPain.Controls.Add(Me.SwPanel3)
        Me.pnlOverallPain.Controls.Add(Me.SwPanel5)
        Me.pnlOverallPain.Controls.Add(Me.SwPanel11)
        Me.pnlOverallPain.Controls.Add(Me.rb8)
        Me.pnlOverallPain.Controls.Add(Me.rb10)
        Me.pnlOverallPain.Controls.Add(Me.rb9)
        Me.pnlOverallPain.Controls.Add(Me.rb4)
        Me.pnlOverallPain.Controls.Add(Me.rb7)
        Me.pnlOverallPain.Controls.Add(Me.rb6)
        Me.pnlOverallPain.Controls.Add(Me.rb5)
        Me.pnlOverallPain.Controls.Add(Me.rb1)
        Me.pnlOverallPain.Controls.Add(Me.rb2)
        Me.pnlOverallPain.Controls.Add(Me.rb0)
        Me.pnlOverallPain.Controls.Add(Me.rb3)
        Me.pnlOverallPain.Location = New System.Drawing.Point(280, 72)
        Me.pnlOverallPain.Name = "pnlOverallPain"
        Me.pnlOverallPain.Size = New System.Drawing.Size(416, 32)
        Me.pnlOverallPain.TabIndex = 164
        Me.pnlOverallPain.ZColumnName = ""
        Me.pnlOverallPain.ZPanelType = 1
        '
        'SwPanel3
        '
        Me.SwPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel3.Location = New System.Drawing.Point(0, 0)
        Me.SwPanel3.Name = "SwPanel3"
        Me.SwPanel3.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel3.TabIndex = 67
        Me.SwPanel3.ZColumnName = ""
        Me.SwPanel3.ZPanelType = 1
        '
        'SwPanel5
        '
        Me.SwPanel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SwPanel5.Location = New System.Drawing.Point(144, 0)
        Me.SwPanel5.Name = "SwPanel5"
        Me.SwPanel5.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel5.TabIndex = 169
        Me.SwPanel5.ZColumnName = ""
        Me.SwPanel5.ZPanelType = 1
        '
        'SwPanel11
        '
        Me.SwPanel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SwPanel11.Location = New System.Drawing.Point(288, 0)
        Me.SwPanel11.Name = "SwPanel11"
        Me.SwPanel11.Size = New System.Drawing.Size(8, 32)
        Me.SwPanel11.TabIndex = 169
        Me.SwPanel11.ZColumnName = ""
        Me.SwPanel11.ZPanelType = 1
        '
        'rb8
        '
        Me.rb8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rb8.Location = New System.Drawing.Point(296, 0)
        Me.rb8.Name = "rb8"
        Me.rb8.Size = New System.Drawing.Size(32, 32)
        Me.rb8.TabIndex = 64
        Me.rb8.Text = "8"
        Me.rb8.UseVisualStyleBackColor = False
        Me.rb8.ZCheckedColor = -1
        Me.rb8.ZColumnName = "overall_pain"
        Me.rb8.ZControlId = 0
        Me.rb8.ZDatabaseValue = ""
        Me.rb8.ZFamily = 0
        Me.rb8.ZIsKey = False
        Me.rb8.ZSaveValue = ""
        Me.rb8.ZTableName = Nothing
        '
        'rb10
        '
        Me.rb10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rb10.Location = New System.Drawing.Point(360, 0)
        Me.rb10.Name = "rb10"
        Me.rb10.Size = New System.Drawing.Size(48, 32)
        Me.rb10.TabIndex = 66
        Me.rb10.Text = "10"
        Me.rb10.UseVisualStyleBackColor = False
        Me.rb10.ZCheckedColor = -1
        Me.rb10.ZColumnName = "overall_pain"
        Me.rb10.ZControlId = 0
        Me.rb10.ZDatabaseValue = ""
        Me.rb10.ZFamily = 0
        Me.rb10.ZIsKey = False
        Me.rb10.ZSaveValue = ""
        Me.rb10.ZTableName = Nothing
        '
        'rb9
        '
        Me.rb9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rb9.Location = New System.Drawing.Point(328, 0)
        Me.rb9.Name = "rb9"
        Me.rb9.Size = New System.Drawing.Size(32, 32)
        Me.rb9.TabIndex = 65
        Me.rb9.Text = "9"
        Me.rb9.UseVisualStyleBackColor = False
        Me.rb9.ZCheckedColor = -1
        Me.rb9.ZColumnName = "overall_pain"
        Me.rb9.ZControlId = 0
        Me.rb9.ZDatabaseValue = ""
        Me.rb9.ZFamily = 0
        Me.rb9.ZIsKey = False
        Me.rb9.ZSaveValue = ""
        Me.rb9.ZTableName = Nothing
        '
        'rb4
        '
        Me.rb4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rb4.Location = New System.Drawing.Point(152, 0)
        Me.rb4.Name = "rb4"
        Me.rb4.Size = New System.Drawing.Size(32, 32)
        Me.rb4.TabIndex = 60
        Me.rb4.Text = "4"
        Me.rb4.UseVisualStyleBackColor = False
        Me.rb4.ZCheckedColor = -1
        Me.rb4.ZColumnName = "overall_pain"
        Me.rb4.ZControlId = 0
        Me.rb4.ZDatabaseValue = ""
        Me.rb4.ZFamily = 0
        Me.rb4.ZIsKey = False
        Me.rb4.ZSaveValue = ""
        Me.rb4.ZTableName = Nothing
        '
        'rb7
        '
        Me.rb7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rb7.Location = New System.Drawing.Point(248, 0)
        Me.rb7.Name = "rb7"
        Me.rb7.Size = New System.Drawing.Size(40, 32)
        Me.rb7.TabIndex = 63
        Me.rb7.Text = "7"
        Me.rb7.UseVisualStyleBackColor = False
        Me.rb7.ZCheckedColor = -1
        Me.rb7.ZColumnName = "overall_pain"
        Me.rb7.ZControlId = 0
        Me.rb7.ZDatabaseValue = ""
        Me.rb7.ZFamily = 0
        Me.rb7.ZIsKey = False
        Me.rb7.ZSaveValue = ""
        Me.rb7.ZTableName = Nothing
        '
        'rb6
        '
        Me.rb6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rb6.Location = New System.Drawing.Point(216, 0)
        Me.rb6.Name = "rb6"
        Me.rb6.Size = New System.Drawing.Size(32, 32)
        Me.rb6.TabIndex = 62
        Me.rb6.Text = "6"
        Me.rb6.UseVisualStyleBackColor = False
        Me.rb6.ZCheckedColor = -1
        Me.rb6.ZColumnName = "overall_pain"
        Me.rb6.ZControlId = 0
        Me.rb6.ZDatabaseValue = ""
        Me.rb6.ZFamily = 0
        Me.rb6.ZIsKey = False
        Me.rb6.ZSaveValue = ""
        Me.rb6.ZTableName = Nothing
        '
        'rb5
        '
        Me.rb5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.rb5.Location = New System.Drawing.Point(184, 0)
        Me.rb5.Name = "rb5"
        Me.rb5.Size = New System.Drawing.Size(32, 32)
        Me.rb5.TabIndex = 61
        Me.rb5.Text = "5"
        Me.rb5.UseVisualStyleBackColor = False
        Me.rb5.ZCheckedColor = -1
        Me.rb5.ZColumnName = "overall_pain"
        Me.rb5.ZControlId = 0
        Me.rb5.ZDatabaseValue = ""
        Me.rb5.ZFamily = 0
        Me.rb5.ZIsKey = False
        Me.rb5.ZSaveValue = ""
        Me.rb5.ZTableName = Nothing
        '
        'rb1
        '
        Me.rb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rb1.Location = New System.Drawing.Point(40, 0)
    End Sub
End Class
