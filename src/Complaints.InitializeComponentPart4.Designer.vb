Partial Public Class Complaints
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

    'NOTE: The following procedure is required by the MS Windows Form Designer
    'It can be modified using the MS Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Complaints))
        '
        'cbPro1
        '
        Me.cbPro1.TabIndex = 0
        Me.cbPro1.Text = "SwCheckBox1"
        Me.cbPro1.UseVisualStyleBackColor = False
        Me.cbPro1.ZCheckedColor = 0
        Me.cbPro1.ZColumnName = Nothing
        Me.cbPro1.ZControlId = 0
        Me.cbPro1.ZDatabaseValue = Nothing
        Me.cbPro1.ZIsKey = False
        Me.cbPro1.ZSaveValue = Nothing
        Me.cbPro1.ZTableName = Nothing
        '
        'XpPallative
        '
        Me.XpPallative.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpPallative.AnimationRate = 50
        Me.XpPallative.BackColor = System.Drawing.Color.Transparent
        Me.XpPallative.Caption = "Better When"
        Me.XpPallative.CaptionCornerType = UIComponents.CornerType.XPTopOnly
        Me.XpPallative.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpPallative.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpPallative.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPallative.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpPallative.Controls.Add(Me.ilpPallative)
        Me.XpPallative.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpPallative.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpPallative.HorzAlignment = System.Drawing.StringAlignment.Near
        '
        '
        '
        Me.XpPallative.ImageItems.ImageSet = Nothing
        Me.XpPallative.Location = New System.Drawing.Point(8, 464)
        Me.XpPallative.Name = "XpPallative"
        Me.XpPallative.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpPallative.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpPallative.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpPallative.Size = New System.Drawing.Size(893, 272)
        Me.XpPallative.TabIndex = 2
        Me.XpPallative.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpPallative.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpPallative.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ilpPallative
        '
        Me.ilpPallative.AutoSize = True
        Me.ilpPallative.BackColor = System.Drawing.Color.Transparent
        Me.ilpPallative.BackgroundStyle = UIComponents.BackgroundStyle.Flat
        Me.ilpPallative.Controls.Add(Me.txtPallativeComments)
        Me.ilpPallative.Controls.Add(Me.cbPal20)
        Me.ilpPallative.Controls.Add(Me.cbPal19)
        Me.ilpPallative.Controls.Add(Me.cbPal18)
        Me.ilpPallative.Controls.Add(Me.cbPal17)
        Me.ilpPallative.Controls.Add(Me.cbPal16)
        Me.ilpPallative.Controls.Add(Me.cbPal15)
        Me.ilpPallative.Controls.Add(Me.cbPal14)
        Me.ilpPallative.Controls.Add(Me.cbPal13)
        Me.ilpPallative.Controls.Add(Me.cbPal12)
        Me.ilpPallative.Controls.Add(Me.cbPal11)
        Me.ilpPallative.Controls.Add(Me.cbPal10)
        Me.ilpPallative.Controls.Add(Me.cbPal9)
        Me.ilpPallative.Controls.Add(Me.cbPal8)
        Me.ilpPallative.Controls.Add(Me.cbPal7)
        Me.ilpPallative.Controls.Add(Me.cbPal6)
        Me.ilpPallative.Controls.Add(Me.cbPal5)
        Me.ilpPallative.Controls.Add(Me.cbPal4)
        Me.ilpPallative.Controls.Add(Me.cbPal3)
        Me.ilpPallative.Controls.Add(Me.cbPal2)
        Me.ilpPallative.Controls.Add(Me.cbPal1)
        Me.ilpPallative.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ilpPallative.Location = New System.Drawing.Point(2, 35)
        Me.ilpPallative.Name = "ilpPallative"
        Me.ilpPallative.PanelGradient = CType(resources.GetObject("ilpPallative.PanelGradient"), UIComponents.GradientColor)
        Me.ilpPallative.Size = New System.Drawing.Size(889, 232)
        Me.ilpPallative.TabIndex = 0
        '
        'txtPallativeComments
        '
        Me.txtPallativeComments.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtPallativeComments.EnableSpellChecking = False
        Me.txtPallativeComments.Location = New System.Drawing.Point(16, 168)
        Me.txtPallativeComments.MaxLength = 500
        Me.txtPallativeComments.Multiline = True
        Me.txtPallativeComments.Name = "txtPallativeComments"
        Me.txtPallativeComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPallativeComments.Size = New System.Drawing.Size(856, 56)
        Me.txtPallativeComments.TabIndex = 41
        Me.txtPallativeComments.Z_Val_FieldReference = Nothing
        Me.txtPallativeComments.Z_Val_MaskEdit = ""
        Me.txtPallativeComments.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtPallativeComments.Z_Val_Required = False
        Me.txtPallativeComments.Z_Val_ShowErrorIcon = False
        Me.txtPallativeComments.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtPallativeComments.Z_Val_ValidText = Nothing
        Me.txtPallativeComments.ZColumnName = Nothing
        Me.txtPallativeComments.ZControlId = 0
        Me.txtPallativeComments.ZDataType = Nothing
        Me.txtPallativeComments.ZIsKey = False
        Me.txtPallativeComments.ZNotesMiscKey = False
        Me.txtPallativeComments.ZScreenPartId = 33
        Me.txtPallativeComments.ZTableName = Nothing
        '
        'cbPal20
        '
        Me.cbPal20.BackColor = System.Drawing.Color.Transparent
        Me.cbPal20.Location = New System.Drawing.Point(720, 136)
        Me.cbPal20.Name = "cbPal20"
        Me.cbPal20.Size = New System.Drawing.Size(168, 24)
        Me.cbPal20.TabIndex = 19
        Me.cbPal20.Text = "SwCheckBox16"
        Me.cbPal20.UseVisualStyleBackColor = False
        Me.cbPal20.Visible = False
        Me.cbPal20.ZCheckedColor = 0
        Me.cbPal20.ZColumnName = Nothing
        Me.cbPal20.ZControlId = 0
        Me.cbPal20.ZDatabaseValue = Nothing
        Me.cbPal20.ZIsKey = False
        Me.cbPal20.ZSaveValue = Nothing
        Me.cbPal20.ZTableName = Nothing
        '
        'cbPal19
        '
        Me.cbPal19.BackColor = System.Drawing.Color.Transparent
        Me.cbPal19.Location = New System.Drawing.Point(544, 136)
        Me.cbPal19.Name = "cbPal19"
        Me.cbPal19.Size = New System.Drawing.Size(168, 24)
        Me.cbPal19.TabIndex = 18
        Me.cbPal19.Text = "SwCheckBox17"
        Me.cbPal19.UseVisualStyleBackColor = False
        Me.cbPal19.Visible = False
        Me.cbPal19.ZCheckedColor = 0
        Me.cbPal19.ZColumnName = Nothing
        Me.cbPal19.ZControlId = 0
        Me.cbPal19.ZDatabaseValue = Nothing
        Me.cbPal19.ZIsKey = False
        Me.cbPal19.ZSaveValue = Nothing
        Me.cbPal19.ZTableName = Nothing
        '
        'cbPal18
        '
        Me.cbPal18.BackColor = System.Drawing.Color.Transparent
        Me.cbPal18.Location = New System.Drawing.Point(368, 136)
        Me.cbPal18.Name = "cbPal18"
        Me.cbPal18.Size = New System.Drawing.Size(168, 24)
        Me.cbPal18.TabIndex = 17
        Me.cbPal18.Text = "SwCheckBox18"
        Me.cbPal18.UseVisualStyleBackColor = False
        Me.cbPal18.Visible = False
        Me.cbPal18.ZCheckedColor = 0
        Me.cbPal18.ZColumnName = Nothing
        Me.cbPal18.ZControlId = 0
        Me.cbPal18.ZDatabaseValue = Nothing
        Me.cbPal18.ZIsKey = False
        Me.cbPal18.ZSaveValue = Nothing
        Me.cbPal18.ZTableName = Nothing
        '
        'cbPal17
        '
        Me.cbPal17.BackColor = System.Drawing.Color.Transparent
        Me.cbPal17.Location = New System.Drawing.Point(192, 136)
        Me.cbPal17.Name = "cbPal17"
        Me.cbPal17.Size = New System.Drawing.Size(168, 24)
        Me.cbPal17.TabIndex = 16
        Me.cbPal17.Text = "SwCheckBox19"
        Me.cbPal17.UseVisualStyleBackColor = False
        Me.cbPal17.Visible = False
        Me.cbPal17.ZCheckedColor = 0
        Me.cbPal17.ZColumnName = Nothing
        Me.cbPal17.ZControlId = 0
        Me.cbPal17.ZDatabaseValue = Nothing
        Me.cbPal17.ZIsKey = False
        Me.cbPal17.ZSaveValue = Nothing
        Me.cbPal17.ZTableName = Nothing
        '
        'cbPal16
        '
        Me.cbPal16.BackColor = System.Drawing.Color.Transparent
        Me.cbPal16.Location = New System.Drawing.Point(16, 136)
        Me.cbPal16.Name = "cbPal16"
        Me.cbPal16.Size = New System.Drawing.Size(168, 24)
        Me.cbPal16.TabIndex = 15
        Me.cbPal16.Text = "SwCheckBox20"
        Me.cbPal16.UseVisualStyleBackColor = False
        Me.cbPal16.Visible = False
        Me.cbPal16.ZCheckedColor = 0
        Me.cbPal16.ZColumnName = Nothing
        Me.cbPal16.ZControlId = 0
        Me.cbPal16.ZDatabaseValue = Nothing
        Me.cbPal16.ZIsKey = False
        Me.cbPal16.ZSaveValue = Nothing
        Me.cbPal16.ZTableName = Nothing
        '
        'cbPal15
        '
        Me.cbPal15.BackColor = System.Drawing.Color.Transparent
        Me.cbPal15.Location = New System.Drawing.Point(720, 96)
        Me.cbPal15.Name = "cbPal15"
        Me.cbPal15.Size = New System.Drawing.Size(168, 24)
        Me.cbPal15.TabIndex = 14
        Me.cbPal15.Text = "SwCheckBox11"
        Me.cbPal15.UseVisualStyleBackColor = False
        Me.cbPal15.ZCheckedColor = 0
        Me.cbPal15.ZColumnName = Nothing
        Me.cbPal15.ZControlId = 0
        Me.cbPal15.ZDatabaseValue = Nothing
        Me.cbPal15.ZIsKey = False
        Me.cbPal15.ZSaveValue = Nothing
        Me.cbPal15.ZTableName = Nothing
        '
        'cbPal14
        '
        Me.cbPal14.BackColor = System.Drawing.Color.Transparent
        Me.cbPal14.Location = New System.Drawing.Point(544, 96)
        Me.cbPal14.Name = "cbPal14"
        Me.cbPal14.Size = New System.Drawing.Size(168, 24)
        Me.cbPal14.TabIndex = 13
        Me.cbPal14.Text = "SwCheckBox12"
        Me.cbPal14.UseVisualStyleBackColor = False
        Me.cbPal14.ZCheckedColor = 0
        Me.cbPal14.ZColumnName = Nothing
        Me.cbPal14.ZControlId = 0
        Me.cbPal14.ZDatabaseValue = Nothing
        Me.cbPal14.ZIsKey = False
        Me.cbPal14.ZSaveValue = Nothing
        Me.cbPal14.ZTableName = Nothing
        '
        'cbPal13
        '
        Me.cbPal13.BackColor = System.Drawing.Color.Transparent
        Me.cbPal13.Location = New System.Drawing.Point(368, 96)
        Me.cbPal13.Name = "cbPal13"
        Me.cbPal13.Size = New System.Drawing.Size(168, 24)
        Me.cbPal13.TabIndex = 12
        Me.cbPal13.Text = "SwCheckBox13"
        Me.cbPal13.UseVisualStyleBackColor = False
        Me.cbPal13.ZCheckedColor = 0
        Me.cbPal13.ZColumnName = Nothing
        Me.cbPal13.ZControlId = 0
        Me.cbPal13.ZDatabaseValue = Nothing
        Me.cbPal13.ZIsKey = False
        Me.cbPal13.ZSaveValue = Nothing
        Me.cbPal13.ZTableName = Nothing
        '
        'cbPal12
        '
        Me.cbPal12.BackColor = System.Drawing.Color.Transparent
        Me.cbPal12.Location = New System.Drawing.Point(192, 96)
        Me.cbPal12.Name = "cbPal12"
        Me.cbPal12.Size = New System.Drawing.Size(168, 24)
        Me.cbPal12.TabIndex = 11
        Me.cbPal12.Text = "SwCheckBox14"
        Me.cbPal12.UseVisualStyleBackColor = False
        Me.cbPal12.ZCheckedColor = 0
        Me.cbPal12.ZColumnName = Nothing
        Me.cbPal12.ZControlId = 0
        Me.cbPal12.ZDatabaseValue = Nothing
        Me.cbPal12.ZIsKey = False
        Me.cbPal12.ZSaveValue = Nothing
        Me.cbPal12.ZTableName = Nothing
        '
        'cbPal11
        '
        Me.cbPal11.BackColor = System.Drawing.Color.Transparent
        Me.cbPal11.Location = New System.Drawing.Point(16, 96)
        Me.cbPal11.Name = "cbPal11"
        Me.cbPal11.Size = New System.Drawing.Size(168, 24)
        Me.cbPal11.TabIndex = 10
        Me.cbPal11.Text = "SwCheckBox15"
        Me.cbPal11.UseVisualStyleBackColor = False
        Me.cbPal11.ZCheckedColor = 0
        Me.cbPal11.ZColumnName = Nothing
        Me.cbPal11.ZControlId = 0
        Me.cbPal11.ZDatabaseValue = Nothing
        Me.cbPal11.ZIsKey = False
        Me.cbPal11.ZSaveValue = Nothing
        Me.cbPal11.ZTableName = Nothing
        '
        'cbPal10
        '
        Me.cbPal10.BackColor = System.Drawing.Color.Transparent
        Me.cbPal10.Location = New System.Drawing.Point(720, 56)
        Me.cbPal10.Name = "cbPal10"
        Me.cbPal10.Size = New System.Drawing.Size(168, 24)
        Me.cbPal10.TabIndex = 9
        Me.cbPal10.Text = "SwCheckBox6"
        Me.cbPal10.UseVisualStyleBackColor = False
        Me.cbPal10.ZCheckedColor = 0
        Me.cbPal10.ZColumnName = Nothing
        Me.cbPal10.ZControlId = 0
        Me.cbPal10.ZDatabaseValue = Nothing
        Me.cbPal10.ZIsKey = False
        Me.cbPal10.ZSaveValue = Nothing
        Me.cbPal10.ZTableName = Nothing
        '
        'cbPal9
        '
        Me.cbPal9.BackColor = System.Drawing.Color.Transparent
        Me.cbPal9.Location = New System.Drawing.Point(544, 56)
        Me.cbPal9.Name = "cbPal9"
        Me.cbPal9.Size = New System.Drawing.Size(168, 24)
        Me.cbPal9.TabIndex = 8
        Me.cbPal9.Text = "SwCheckBox7"
        Me.cbPal9.UseVisualStyleBackColor = False
        Me.cbPal9.ZCheckedColor = 0
        Me.cbPal9.ZColumnName = Nothing
        Me.cbPal9.ZControlId = 0
        Me.cbPal9.ZDatabaseValue = Nothing
        Me.cbPal9.ZIsKey = False
        Me.cbPal9.ZSaveValue = Nothing
        Me.cbPal9.ZTableName = Nothing
        '
        'cbPal8
        '
        Me.cbPal8.BackColor = System.Drawing.Color.Transparent
        Me.cbPal8.Location = New System.Drawing.Point(368, 56)
        Me.cbPal8.Name = "cbPal8"
        Me.cbPal8.Size = New System.Drawing.Size(168, 24)
        Me.cbPal8.TabIndex = 7
        Me.cbPal8.Text = "SwCheckBox8"
        Me.cbPal8.UseVisualStyleBackColor = False
        Me.cbPal8.ZCheckedColor = 0
        Me.cbPal8.ZColumnName = Nothing
        Me.cbPal8.ZControlId = 0
        Me.cbPal8.ZDatabaseValue = Nothing
        Me.cbPal8.ZIsKey = False
        Me.cbPal8.ZSaveValue = Nothing
        Me.cbPal8.ZTableName = Nothing
        '
        'cbPal7
        '
        Me.cbPal7.BackColor = System.Drawing.Color.Transparent
        Me.cbPal7.Location = New System.Drawing.Point(192, 56)
        Me.cbPal7.Name = "cbPal7"
        Me.cbPal7.Size = New System.Drawing.Size(168, 24)
        Me.cbPal7.TabIndex = 6
        Me.cbPal7.Text = "SwCheckBox9"
        Me.cbPal7.UseVisualStyleBackColor = False
        Me.cbPal7.ZCheckedColor = 0
        Me.cbPal7.ZColumnName = Nothing
        Me.cbPal7.ZControlId = 0
        Me.cbPal7.ZDatabaseValue = Nothing
        Me.cbPal7.ZIsKey = False
        Me.cbPal7.ZSaveValue = Nothing
        Me.cbPal7.ZTableName = Nothing
        '
        'cbPal6
        '
        Me.cbPal6.BackColor = System.Drawing.Color.Transparent
        Me.cbPal6.Location = New System.Drawing.Point(16, 56)
        Me.cbPal6.Name = "cbPal6"
        Me.cbPal6.Size = New System.Drawing.Size(168, 24)
        Me.cbPal6.TabIndex = 5
        Me.cbPal6.Text = "SwCheckBox10"
        Me.cbPal6.UseVisualStyleBackColor = False
        Me.cbPal6.ZCheckedColor = 0
        Me.cbPal6.ZColumnName = Nothing
        Me.cbPal6.ZControlId = 0
        Me.cbPal6.ZDatabaseValue = Nothing
        Me.cbPal6.ZIsKey = False
        Me.cbPal6.ZSaveValue = Nothing
        Me.cbPal6.ZTableName = Nothing
        '
        'cbPal5
        '
        Me.cbPal5.BackColor = System.Drawing.Color.Transparent
        Me.cbPal5.Location = New System.Drawing.Point(720, 16)
        Me.cbPal5.Name = "cbPal5"
        Me.cbPal5.Size = New System.Drawing.Size(168, 24)
        Me.cbPal5.TabIndex = 4
        Me.cbPal5.Text = "SwCheckBox5"
        Me.cbPal5.UseVisualStyleBackColor = False
        Me.cbPal5.ZCheckedColor = 0
        Me.cbPal5.ZColumnName = Nothing
        Me.cbPal5.ZControlId = 0
        Me.cbPal5.ZDatabaseValue = Nothing
        Me.cbPal5.ZIsKey = False
        Me.cbPal5.ZSaveValue = Nothing
        Me.cbPal5.ZTableName = Nothing
        '
        'cbPal4
        '
        Me.cbPal4.BackColor = System.Drawing.Color.Transparent
        Me.cbPal4.Location = New System.Drawing.Point(544, 16)
        Me.cbPal4.Name = "cbPal4"
        Me.cbPal4.Size = New System.Drawing.Size(168, 24)
        Me.cbPal4.TabIndex = 3
        Me.cbPal4.Text = "SwCheckBox4"
        Me.cbPal4.UseVisualStyleBackColor = False
        Me.cbPal4.ZCheckedColor = 0
        Me.cbPal4.ZColumnName = Nothing
        Me.cbPal4.ZControlId = 0
        Me.cbPal4.ZDatabaseValue = Nothing
        Me.cbPal4.ZIsKey = False
        Me.cbPal4.ZSaveValue = Nothing
        Me.cbPal4.ZTableName = Nothing
        '
        'cbPal3
        '
        Me.cbPal3.BackColor = System.Drawing.Color.Transparent
        Me.cbPal3.Location = New System.Drawing.Point(368, 16)
        Me.cbPal3.Name = "cbPal3"
        Me.cbPal3.Size = New System.Drawing.Size(168, 24)
        Me.cbPal3.TabIndex = 2
        Me.cbPal3.Text = "SwCheckBox3"
        Me.cbPal3.UseVisualStyleBackColor = False
        Me.cbPal3.ZCheckedColor = 0
        Me.cbPal3.ZColumnName = Nothing
        Me.cbPal3.ZControlId = 0
        Me.cbPal3.ZDatabaseValue = Nothing
        Me.cbPal3.ZIsKey = False
        Me.cbPal3.ZSaveValue = Nothing
        Me.cbPal3.ZTableName = Nothing
        '
        'cbPal2
        '
        Me.cbPal2.BackColor = System.Drawing.Color.Transparent
        Me.cbPal2.Location = New System.Drawing.Point(192, 16)
        Me.cbPal2.Name = "cbPal2"
        Me.cbPal2.Size = New System.Drawing.Size(168, 24)
        Me.cbPal2.TabIndex = 1
        Me.cbPal2.Text = "SwCheckBox2"
        Me.cbPal2.UseVisualStyleBackColor = False
        Me.cbPal2.ZCheckedColor = 0
        Me.cbPal2.ZColumnName = Nothing
        Me.cbPal2.ZControlId = 0
        Me.cbPal2.ZDatabaseValue = Nothing
        Me.cbPal2.ZIsKey = False
        Me.cbPal2.ZSaveValue = Nothing
        Me.cbPal2.ZTableName = Nothing
        '
        'cbPal1
        '
        Me.cbPal1.BackColor = System.Drawing.Color.Transparent
        Me.cbPal1.Location = New System.Drawing.Point(16, 16)
        Me.cbPal1.Name = "cbPal1"
        Me.cbPal1.Size = New System.Drawing.Size(168, 24)
        Me.cbPal1.TabIndex = 0
        Me.cbPal1.Text = "SwCheckBox1"
        Me.cbPal1.UseVisualStyleBackColor = False
        Me.cbPal1.ZCheckedColor = 0
        Me.cbPal1.ZColumnName = Nothing
        Me.cbPal1.ZControlId = 0
        Me.cbPal1.ZDatabaseValue = Nothing
        Me.cbPal1.ZIsKey = False
        Me.cbPal1.ZSaveValue = Nothing
        Me.cbPal1.ZTableName = Nothing
        '
        'XpOnset
        '
        Me.XpOnset.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpOnset.AnimationRate = 50
        Me.XpOnset.BackColor = System.Drawing.Color.Transparent
        Me.XpOnset.Caption = "Onset"
        Me.XpOnset.CaptionCornerType = UIComponents.CornerType.XPTopOnly
        Me.XpOnset.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpOnset.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpOnset.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpOnset.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpOnset.Controls.Add(Me.ilpOnset)
        Me.XpOnset.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpOnset.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpOnset.HorzAlignment = System.Drawing.StringAlignment.Near
        '
        '
        '
        Me.XpOnset.ImageItems.ImageSet = Nothing
        Me.XpOnset.Location = New System.Drawing.Point(8, 288)
        Me.XpOnset.Name = "XpOnset"
        Me.XpOnset.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpOnset.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpOnset.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpOnset.Size = New System.Drawing.Size(893, 168)
        Me.XpOnset.TabIndex = 1
        Me.XpOnset.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpOnset.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpOnset.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ilpOnset
        '
        Me.ilpOnset.BackColor = System.Drawing.Color.Transparent
        Me.ilpOnset.BackgroundStyle = UIComponents.BackgroundStyle.Flat
        Me.ilpOnset.Controls.Add(Me.cbAfterAccident)
        Me.ilpOnset.Controls.Add(Me.cbTimeOfAccident)
        Me.ilpOnset.Controls.Add(Me.txtOnsetComments)
        Me.ilpOnset.Controls.Add(Me.dtpOnset)
        Me.ilpOnset.Controls.Add(Me.Label1)
        Me.ilpOnset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ilpOnset.Location = New System.Drawing.Point(2, 35)
        Me.ilpOnset.Name = "ilpOnset"
        Me.ilpOnset.PanelGradient = CType(resources.GetObject("ilpOnset.PanelGradient"), UIComponents.GradientColor)
        Me.ilpOnset.Size = New System.Drawing.Size(889, 130)
        Me.ilpOnset.TabIndex = 0
        '
        'cbAfterAccident
        '
        Me.cbAfterAccident.BackColor = System.Drawing.Color.Transparent
        Me.cbAfterAccident.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbAfterAccident.Location = New System.Drawing.Point(720, 16)
        Me.cbAfterAccident.Name = "cbAfterAccident"
        Me.cbAfterAccident.Size = New System.Drawing.Size(160, 24)
        Me.cbAfterAccident.TabIndex = 172
        Me.cbAfterAccident.Text = "After the accident"
        Me.cbAfterAccident.UseVisualStyleBackColor = False
        Me.cbAfterAccident.ZCheckedColor = 0
        Me.cbAfterAccident.ZColumnName = Nothing
        Me.cbAfterAccident.ZControlId = 0
        Me.cbAfterAccident.ZDatabaseValue = Nothing
        Me.cbAfterAccident.ZIsKey = False
        Me.cbAfterAccident.ZSaveValue = Nothing
        Me.cbAfterAccident.ZTableName = Nothing
        '
        'cbTimeOfAccident
        '
        Me.cbTimeOfAccident.BackColor = System.Drawing.Color.Transparent
        Me.cbTimeOfAccident.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbTimeOfAccident.Location = New System.Drawing.Point(496, 16)
        Me.cbTimeOfAccident.Name = "cbTimeOfAccident"
        Me.cbTimeOfAccident.Size = New System.Drawing.Size(192, 24)
        Me.cbTimeOfAccident.TabIndex = 171
        Me.cbTimeOfAccident.Text = "At the time of accident"
        Me.cbTimeOfAccident.UseVisualStyleBackColor = False
        Me.cbTimeOfAccident.ZCheckedColor = 0
        Me.cbTimeOfAccident.ZColumnName = Nothing
        Me.cbTimeOfAccident.ZControlId = 0
        Me.cbTimeOfAccident.ZDatabaseValue = Nothing
        Me.cbTimeOfAccident.ZIsKey = False
        Me.cbTimeOfAccident.ZSaveValue = Nothing
        Me.cbTimeOfAccident.ZTableName = Nothing
        '
        'txtOnsetComments
        '
        Me.txtOnsetComments.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtOnsetComments.EnableSpellChecking = False
        Me.txtOnsetComments.Location = New System.Drawing.Point(16, 56)
        Me.txtOnsetComments.MaxLength = 500
        Me.txtOnsetComments.Multiline = True
        Me.txtOnsetComments.Name = "txtOnsetComments"
        Me.txtOnsetComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtOnsetComments.Size = New System.Drawing.Size(856, 56)
        Me.txtOnsetComments.TabIndex = 40
        Me.txtOnsetComments.Z_Val_FieldReference = Nothing
        Me.txtOnsetComments.Z_Val_MaskEdit = ""
        Me.txtOnsetComments.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtOnsetComments.Z_Val_Required = False
        Me.txtOnsetComments.Z_Val_ShowErrorIcon = False
        Me.txtOnsetComments.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtOnsetComments.Z_Val_ValidText = Nothing
        Me.txtOnsetComments.ZColumnName = Nothing
        Me.txtOnsetComments.ZControlId = 0
        Me.txtOnsetComments.ZDataType = Nothing
        Me.txtOnsetComments.ZIsKey = False
        Me.txtOnsetComments.ZNotesMiscKey = False
        Me.txtOnsetComments.ZScreenPartId = 32
        Me.txtOnsetComments.ZTableName = Nothing
        '
        'dtpOnset
        '
        Me.dtpOnset.Checked = False
        Me.dtpOnset.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpOnset.Location = New System.Drawing.Point(88, 16)
        Me.dtpOnset.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.dtpOnset.Name = "dtpOnset"
        Me.dtpOnset.ShowCheckBox = True
        Me.dtpOnset.Size = New System.Drawing.Size(304, 26)
        Me.dtpOnset.TabIndex = 170
        Me.dtpOnset.ZColumnName = "onset"
        Me.dtpOnset.ZControlId = 0
        Me.dtpOnset.ZIsKey = False
        Me.dtpOnset.ZTableName = Nothing
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 23)
        Me.Label1.TabIndex = 169
        Me.Label1.Text = "Onset:"
        '
        'xpSpecifics
        '
        Me.xpSpecifics.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.xpSpecifics.AnimationRate = 50
        Me.xpSpecifics.BackColor = System.Drawing.Color.Transparent
        Me.xpSpecifics.Caption = "Specifics"
        Me.xpSpecifics.CaptionCornerType = UIComponents.CornerType.XPTopOnly
        Me.xpSpecifics.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.xpSpecifics.CaptionGradient.Start = System.Drawing.Color.White
        Me.xpSpecifics.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.xpSpecifics.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.xpSpecifics.Controls.Add(Me.ilpSpecifics)
        Me.xpSpecifics.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xpSpecifics.ForeColor = System.Drawing.SystemColors.WindowText
        Me.xpSpecifics.HorzAlignment = System.Drawing.StringAlignment.Near
        '
        '
        '
        Me.xpSpecifics.ImageItems.ImageSet = Nothing
        Me.xpSpecifics.Location = New System.Drawing.Point(8, 8)
        Me.xpSpecifics.Name = "xpSpecifics"
        Me.xpSpecifics.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.xpSpecifics.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.xpSpecifics.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.xpSpecifics.Size = New System.Drawing.Size(893, 272)
        Me.xpSpecifics.TabIndex = 0
        Me.xpSpecifics.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.xpSpecifics.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.xpSpecifics.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ilpSpecifics
        '
        Me.ilpSpecifics.AutoSize = True
        Me.ilpSpecifics.BackColor = System.Drawing.Color.Transparent
        Me.ilpSpecifics.BackgroundStyle = UIComponents.BackgroundStyle.Flat
        Me.ilpSpecifics.Controls.Add(Me.txtSpecificsComments)
        Me.ilpSpecifics.Controls.Add(Me.cbSpe20)
        Me.ilpSpecifics.Controls.Add(Me.cbSpe19)
        Me.ilpSpecifics.Controls.Add(Me.cbSpe18)
        Me.ilpSpecifics.Controls.Add(Me.cbSpe17)
        Me.ilpSpecifics.Controls.Add(Me.cbSpe16)
        Me.ilpSpecifics.Controls.Add(Me.cbSpe15)
        Me.ilpSpecifics.Controls.Add(Me.cbSpe14)
        Me.ilpSpecifics.Controls.Add(Me.cbSpe13)
        Me.ilpSpecifics.Controls.Add(Me.cbSpe12)
        Me.ilpSpecifics.Controls.Add(Me.cbSpe11)
        Me.ilpSpecifics.Controls.Add(Me.cbSpe10)
        Me.ilpSpecifics.Controls.Add(Me.cbSpe9)
        Me.ilpSpecifics.Controls.Add(Me.cbSpe8)
        Me.ilpSpecifics.Controls.Add(Me.cbSpe7)
        Me.ilpSpecifics.Controls.Add(Me.cbSpe6)
        Me.ilpSpecifics.Controls.Add(Me.cbSpe5)
        Me.ilpSpecifics.Controls.Add(Me.cbSpe4)
        Me.ilpSpecifics.Controls.Add(Me.cbSpe3)
        Me.ilpSpecifics.Controls.Add(Me.cbSpe2)
        Me.ilpSpecifics.Controls.Add(Me.cbSpe1)
        Me.ilpSpecifics.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ilpSpecifics.Location = New System.Drawing.Point(2, 35)
        Me.ilpSpecifics.Name = "ilpSpecifics"
        Me.ilpSpecifics.PanelGradient = CType(resources.GetObject("ilpSpecifics.PanelGradient"), UIComponents.GradientColor)
        Me.ilpSpecifics.Size = New System.Drawing.Size(889, 232)
        Me.ilpSpecifics.TabIndex = 0
        '
        'txtSpecificsComments
        '
        Me.txtSpecificsComments.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtSpecificsComments.EnableSpellChecking = False
        Me.txtSpecificsComments.Location = New System.Drawing.Point(16, 168)
        Me.txtSpecificsComments.MaxLength = 500
        Me.txtSpecificsComments.Multiline = True
        Me.txtSpecificsComments.Name = "txtSpecificsComments"
        Me.txtSpecificsComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSpecificsComments.Size = New System.Drawing.Size(856, 56)
        Me.txtSpecificsComments.TabIndex = 40
        Me.txtSpecificsComments.Z_Val_FieldReference = Nothing
        Me.txtSpecificsComments.Z_Val_MaskEdit = ""
        Me.txtSpecificsComments.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtSpecificsComments.Z_Val_Required = False
        Me.txtSpecificsComments.Z_Val_ShowErrorIcon = False
        Me.txtSpecificsComments.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtSpecificsComments.Z_Val_ValidText = Nothing
        Me.txtSpecificsComments.ZColumnName = Nothing
        Me.txtSpecificsComments.ZControlId = 0
        Me.txtSpecificsComments.ZDataType = Nothing
        Me.txtSpecificsComments.ZIsKey = False
        Me.txtSpecificsComments.ZNotesMiscKey = False
        Me.txtSpecificsComments.ZScreenPartId = 31
        Me.txtSpecificsComments.ZTableName = Nothing
        '
        'cbSpe20
        '
        Me.cbSpe20.BackColor = System.Drawing.Color.Transparent
        Me.cbSpe20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpe20.Location = New System.Drawing.Point(720, 136)
        Me.cbSpe20.Name = "cbSpe20"
        Me.cbSpe20.Size = New System.Drawing.Size(168, 24)
        Me.cbSpe20.TabIndex = 39
        Me.cbSpe20.Text = "SwCheckBox16"
        Me.cbSpe20.UseVisualStyleBackColor = False
        Me.cbSpe20.ZCheckedColor = 0
        Me.cbSpe20.ZColumnName = Nothing
        Me.cbSpe20.ZControlId = 0
        Me.cbSpe20.ZDatabaseValue = Nothing
        Me.cbSpe20.ZIsKey = False
        Me.cbSpe20.ZSaveValue = Nothing
        Me.cbSpe20.ZTableName = Nothing
        '
        'cbSpe19
        '
        Me.cbSpe19.BackColor = System.Drawing.Color.Transparent
        Me.cbSpe19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpe19.Location = New System.Drawing.Point(544, 136)
        Me.cbSpe19.Name = "cbSpe19"
        Me.cbSpe19.Size = New System.Drawing.Size(168, 24)
        Me.cbSpe19.TabIndex = 38
        Me.cbSpe19.Text = "SwCheckBox17"
        Me.cbSpe19.UseVisualStyleBackColor = False
        Me.cbSpe19.ZCheckedColor = 0
        Me.cbSpe19.ZColumnName = Nothing
        Me.cbSpe19.ZControlId = 0
        Me.cbSpe19.ZDatabaseValue = Nothing
        Me.cbSpe19.ZIsKey = False
        Me.cbSpe19.ZSaveValue = Nothing
        Me.cbSpe19.ZTableName = Nothing
        '
        'cbSpe18
        '
        Me.cbSpe18.BackColor = System.Drawing.Color.Transparent
        Me.cbSpe18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpe18.Location = New System.Drawing.Point(368, 136)
        Me.cbSpe18.Name = "cbSpe18"
        Me.cbSpe18.Size = New System.Drawing.Size(168, 24)
        Me.cbSpe18.TabIndex = 37
        Me.cbSpe18.Text = "SwCheckBox18"
        Me.cbSpe18.UseVisualStyleBackColor = False
        Me.cbSpe18.ZCheckedColor = 0
        Me.cbSpe18.ZColumnName = Nothing
        Me.cbSpe18.ZControlId = 0
        Me.cbSpe18.ZDatabaseValue = Nothing
        Me.cbSpe18.ZIsKey = False
        Me.cbSpe18.ZSaveValue = Nothing
        Me.cbSpe18.ZTableName = Nothing
        '
        'cbSpe17
        '
        Me.cbSpe17.BackColor = System.Drawing.Color.Transparent
        Me.cbSpe17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpe17.Location = New System.Drawing.Point(192, 136)
        Me.cbSpe17.Name = "cbSpe17"
        Me.cbSpe17.Size = New System.Drawing.Size(168, 24)
        Me.cbSpe17.TabIndex = 36
        Me.cbSpe17.Text = "SwCheckBox19"
        Me.cbSpe17.UseVisualStyleBackColor = False
        Me.cbSpe17.ZCheckedColor = 0
        Me.cbSpe17.ZColumnName = Nothing
        Me.cbSpe17.ZControlId = 0
        Me.cbSpe17.ZDatabaseValue = Nothing
        Me.cbSpe17.ZIsKey = False
        Me.cbSpe17.ZSaveValue = Nothing
        Me.cbSpe17.ZTableName = Nothing
        '
        'cbSpe16
        '
        Me.cbSpe16.BackColor = System.Drawing.Color.Transparent
        Me.cbSpe16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpe16.Location = New System.Drawing.Point(16, 136)
        Me.cbSpe16.Name = "cbSpe16"
        Me.cbSpe16.Size = New System.Drawing.Size(168, 24)
        Me.cbSpe16.TabIndex = 35
        Me.cbSpe16.Text = "SwCheckBox20"
        Me.cbSpe16.UseVisualStyleBackColor = False
        Me.cbSpe16.ZCheckedColor = 0
        Me.cbSpe16.ZColumnName = Nothing
        Me.cbSpe16.ZControlId = 0
        Me.cbSpe16.ZDatabaseValue = Nothing
        Me.cbSpe16.ZIsKey = False
        Me.cbSpe16.ZSaveValue = Nothing
        Me.cbSpe16.ZTableName = Nothing
        '
        'cbSpe15
        '
        Me.cbSpe15.BackColor = System.Drawing.Color.Transparent
        Me.cbSpe15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpe15.Location = New System.Drawing.Point(720, 96)
        Me.cbSpe15.Name = "cbSpe15"
        Me.cbSpe15.Size = New System.Drawing.Size(168, 24)
        Me.cbSpe15.TabIndex = 34
        Me.cbSpe15.Text = "SwCheckBox11"
        Me.cbSpe15.UseVisualStyleBackColor = False
        Me.cbSpe15.ZCheckedColor = 0
        Me.cbSpe15.ZColumnName = Nothing
        Me.cbSpe15.ZControlId = 0
        Me.cbSpe15.ZDatabaseValue = Nothing
        Me.cbSpe15.ZIsKey = False
        Me.cbSpe15.ZSaveValue = Nothing
        Me.cbSpe15.ZTableName = Nothing
        '
        'cbSpe14
        '
        Me.cbSpe14.BackColor = System.Drawing.Color.Transparent
        Me.cbSpe14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpe14.Location = New System.Drawing.Point(544, 96)
        Me.cbSpe14.Name = "cbSpe14"
        Me.cbSpe14.Size = New System.Drawing.Size(168, 24)
        Me.cbSpe14.TabIndex = 33
        Me.cbSpe14.Text = "SwCheckBox12"
        Me.cbSpe14.UseVisualStyleBackColor = False
        Me.cbSpe14.ZCheckedColor = 0
        Me.cbSpe14.ZColumnName = Nothing
        Me.cbSpe14.ZControlId = 0
        Me.cbSpe14.ZDatabaseValue = Nothing
        Me.cbSpe14.ZIsKey = False
        Me.cbSpe14.ZSaveValue = Nothing
        Me.cbSpe14.ZTableName = Nothing
        '
        'cbSpe13
        '
        Me.cbSpe13.BackColor = System.Drawing.Color.Transparent
        Me.cbSpe13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpe13.Location = New System.Drawing.Point(368, 96)
        Me.cbSpe13.Name = "cbSpe13"
        Me.cbSpe13.Size = New System.Drawing.Size(168, 24)
        Me.cbSpe13.TabIndex = 32
        Me.cbSpe13.Text = "SwCheckBox13"
        Me.cbSpe13.UseVisualStyleBackColor = False
        Me.cbSpe13.ZCheckedColor = 0
        Me.cbSpe13.ZColumnName = Nothing
        Me.cbSpe13.ZControlId = 0
        Me.cbSpe13.ZDatabaseValue = Nothing
        Me.cbSpe13.ZIsKey = False
        Me.cbSpe13.ZSaveValue = Nothing
        Me.cbSpe13.ZTableName = Nothing
        '
        'cbSpe12
        '
        Me.cbSpe12.BackColor = System.Drawing.Color.Transparent
        Me.cbSpe12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpe12.Location = New System.Drawing.Point(192, 96)
        Me.cbSpe12.Name = "cbSpe12"
        Me.cbSpe12.Size = New System.Drawing.Size(168, 24)
        Me.cbSpe12.TabIndex = 31
        Me.cbSpe12.Text = "SwCheckBox14"
        Me.cbSpe12.UseVisualStyleBackColor = False
        Me.cbSpe12.ZCheckedColor = 0
        Me.cbSpe12.ZColumnName = Nothing
        Me.cbSpe12.ZControlId = 0
        Me.cbSpe12.ZDatabaseValue = Nothing
        Me.cbSpe12.ZIsKey = False
        Me.cbSpe12.ZSaveValue = Nothing
        Me.cbSpe12.ZTableName = Nothing
        '
        'cbSpe11
        '
        Me.cbSpe11.BackColor = System.Drawing.Color.Transparent
        Me.cbSpe11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpe11.Location = New System.Drawing.Point(16, 96)
        Me.cbSpe11.Name = "cbSpe11"
        Me.cbSpe11.Size = New System.Drawing.Size(168, 24)
        Me.cbSpe11.TabIndex = 30
        Me.cbSpe11.Text = "SwCheckBox15"
        Me.cbSpe11.UseVisualStyleBackColor = False
        Me.cbSpe11.ZCheckedColor = 0
        Me.cbSpe11.ZColumnName = Nothing
        Me.cbSpe11.ZControlId = 0
        Me.cbSpe11.ZDatabaseValue = Nothing
        Me.cbSpe11.ZIsKey = False
        Me.cbSpe11.ZSaveValue = Nothing
        Me.cbSpe11.ZTableName = Nothing
        '
        'cbSpe10
        '
        Me.cbSpe10.BackColor = System.Drawing.Color.Transparent
        Me.cbSpe10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbSpe10.Location = New System.Drawing.Point(720, 56)
        Me.cbSpe10.Name = "cbSpe10"
        Me.cbSpe10.Size = New System.Drawing.Size(168, 24)
        Me.cbSpe10.TabIndex = 29
        Me.cbSpe10.Text = "SwCheckBox6"
        Me.cbSpe10.UseVisualStyleBackColor = False
    End Sub


End Class
