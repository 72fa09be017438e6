Partial Public Class Complaints
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

    '''<summary>
    '''This method is required for Windows Forms designer support.
    '''Do not change the method contents inside the source code editor. The Forms designer might
    '''not be able to load this method if it was changed manually.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Complaints))
        
        Me.cbRad3.BackColor = System.Drawing.Color.Transparent
        Me.cbRad3.Location = New System.Drawing.Point(368, 16)
        Me.cbRad3.Name = "cbRad3"
        Me.cbRad3.Size = New System.Drawing.Size(168, 24)
        Me.cbRad3.TabIndex = 2
        Me.cbRad3.Text = "SwCheckBox3"
        Me.cbRad3.UseVisualStyleBackColor = false
        Me.cbRad3.ZCheckedColor = 0
        Me.cbRad3.ZColumnName = Nothing
        Me.cbRad3.ZControlId = 0
        Me.cbRad3.ZDatabaseValue = Nothing
        Me.cbRad3.ZIsKey = false
        Me.cbRad3.ZSaveValue = Nothing
        Me.cbRad3.ZTableName = Nothing
        
        Me.cbRad2.BackColor = System.Drawing.Color.Transparent
        Me.cbRad2.Location = New System.Drawing.Point(192, 16)
        Me.cbRad2.Name = "cbRad2"
        Me.cbRad2.Size = New System.Drawing.Size(168, 24)
        Me.cbRad2.TabIndex = 1
        Me.cbRad2.Text = "SwCheckBox2"
        Me.cbRad2.UseVisualStyleBackColor = false
        Me.cbRad2.ZCheckedColor = 0
        Me.cbRad2.ZColumnName = Nothing
        Me.cbRad2.ZControlId = 0
        Me.cbRad2.ZDatabaseValue = Nothing
        Me.cbRad2.ZIsKey = false
        Me.cbRad2.ZSaveValue = Nothing
        Me.cbRad2.ZTableName = Nothing
        
        Me.cbRad1.BackColor = System.Drawing.Color.Transparent
        Me.cbRad1.Location = New System.Drawing.Point(16, 16)
        Me.cbRad1.Name = "cbRad1"
        Me.cbRad1.Size = New System.Drawing.Size(168, 24)
        Me.cbRad1.TabIndex = 0
        Me.cbRad1.Text = "SwCheckBox1"
        Me.cbRad1.UseVisualStyleBackColor = false
        Me.cbRad1.ZCheckedColor = 0
        Me.cbRad1.ZColumnName = Nothing
        Me.cbRad1.ZControlId = 0
        Me.cbRad1.ZDatabaseValue = Nothing
        Me.cbRad1.ZIsKey = false
        Me.cbRad1.ZSaveValue = Nothing
        Me.cbRad1.ZTableName = Nothing
        
        Me.XpQuality.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
                    Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.XpQuality.AnimationRate = 50
        Me.XpQuality.BackColor = System.Drawing.Color.Transparent
        Me.XpQuality.Caption = "Quality"
        Me.XpQuality.CaptionCornerType = UIComponents.CornerType.TopLeftAndTopRight
        Me.XpQuality.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(247,Byte),Integer))
        Me.XpQuality.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpQuality.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpQuality.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.XpQuality.Controls.Add(Me.ilpQuality)
        Me.XpQuality.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.XpQuality.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpQuality.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpQuality.ImageItems.ImageSet = Nothing
        Me.XpQuality.Location = New System.Drawing.Point(8, 1024)
        Me.XpQuality.Name = "XpQuality"
        Me.XpQuality.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(223,Byte),Integer), CType(CType(247,Byte),Integer))
        Me.XpQuality.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(223,Byte),Integer), CType(CType(247,Byte),Integer))
        Me.XpQuality.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpQuality.Size = New System.Drawing.Size(893, 272)
        Me.XpQuality.TabIndex = 4
        Me.XpQuality.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33,Byte),Integer), CType(CType(93,Byte),Integer), CType(CType(198,Byte),Integer))
        Me.XpQuality.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66,Byte),Integer), CType(CType(142,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.XpQuality.VertAlignment = System.Drawing.StringAlignment.Center
        
        Me.ilpQuality.AutoSize = true
        Me.ilpQuality.BackColor = System.Drawing.Color.Transparent
        Me.ilpQuality.BackgroundStyle = UIComponents.BackgroundStyle.Glass
        Me.ilpQuality.Controls.Add(Me.txtQualityComments)
        Me.ilpQuality.Controls.Add(Me.cbQua20)
        Me.ilpQuality.Controls.Add(Me.cbQua19)
        Me.ilpQuality.Controls.Add(Me.cbQua18)
        Me.ilpQuality.Controls.Add(Me.cbQua17)
        Me.ilpQuality.Controls.Add(Me.cbQua16)
        Me.ilpQuality.Controls.Add(Me.cbQua15)
        Me.ilpQuality.Controls.Add(Me.cbQua14)
        Me.ilpQuality.Controls.Add(Me.cbQua13)
        Me.ilpQuality.Controls.Add(Me.cbQua12)
        Me.ilpQuality.Controls.Add(Me.cbQua11)
        Me.ilpQuality.Controls.Add(Me.cbQua10)
        Me.ilpQuality.Controls.Add(Me.cbQua9)
        Me.ilpQuality.Controls.Add(Me.cbQua8)
        Me.ilpQuality.Controls.Add(Me.cbQua7)
        Me.ilpQuality.Controls.Add(Me.cbQua6)
        Me.ilpQuality.Controls.Add(Me.cbQua5)
        Me.ilpQuality.Controls.Add(Me.cbQua4)
        Me.ilpQuality.Controls.Add(Me.cbQua3)
        Me.ilpQuality.Controls.Add(Me.cbQua2)
        Me.ilpQuality.Controls.Add(Me.cbQua1)
        Me.ilpQuality.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ilpQuality.Location = New System.Drawing.Point(2, 35)
        Me.ilpQuality.Name = "ilpQuality"
        Me.ilpQuality.PanelGradient = CType(resources.GetObject("ilpQuality.PanelGradient"),UIComponents.GradientColor)
        Me.ilpQuality.Size = New System.Drawing.Size(889, 232)
        Me.ilpQuality.TabIndex = 1
        
        Me.txtQualityComments.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtQualityComments.EnableSpellChecking = false
        Me.txtQualityComments.Location = New System.Drawing.Point(16, 168)
        Me.txtQualityComments.MaxLength = 500
        Me.txtQualityComments.Multiline = true
        Me.txtQualityComments.Name = "txtQualityComments"
        Me.txtQualityComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtQualityComments.Size = New System.Drawing.Size(856, 56)
        Me.txtQualityComments.TabIndex = 41
        Me.txtQualityComments.Z_Val_FieldReference = Nothing
        Me.txtQualityComments.Z_Val_MaskEdit = ""
        Me.txtQualityComments.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtQualityComments.Z_Val_Required = false
        Me.txtQualityComments.Z_Val_ShowErrorIcon = false
        Me.txtQualityComments.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtQualityComments.Z_Val_ValidText = Nothing
        Me.txtQualityComments.ZColumnName = Nothing
        Me.txtQualityComments.ZControlId = 0
        Me.txtQualityComments.ZDataType = Nothing
        Me.txtQualityComments.ZIsKey = false
        Me.txtQualityComments.ZNotesMiscKey = false
        Me.txtQualityComments.ZScreenPartId = 35
        Me.txtQualityComments.ZTableName = Nothing
        
        Me.cbQua20.BackColor = System.Drawing.Color.Transparent
        Me.cbQua20.Location = New System.Drawing.Point(720, 136)
        Me.cbQua20.Name = "cbQua20"
        Me.cbQua20.Size = New System.Drawing.Size(168, 24)
        Me.cbQua20.TabIndex = 19
        Me.cbQua20.Text = "SwCheckBox16"
        Me.cbQua20.UseVisualStyleBackColor = false
        Me.cbQua20.Visible = false
        Me.cbQua20.ZCheckedColor = 0
        Me.cbQua20.ZColumnName = Nothing
        Me.cbQua20.ZControlId = 0
        Me.cbQua20.ZDatabaseValue = Nothing
        Me.cbQua20.ZIsKey = false
        Me.cbQua20.ZSaveValue = Nothing
        Me.cbQua20.ZTableName = Nothing
        
        Me.cbQua19.BackColor = System.Drawing.Color.Transparent
        Me.cbQua19.Location = New System.Drawing.Point(544, 136)
        Me.cbQua19.Name = "cbQua19"
        Me.cbQua19.Size = New System.Drawing.Size(168, 24)
        Me.cbQua19.TabIndex = 18
        Me.cbQua19.Text = "SwCheckBox17"
        Me.cbQua19.UseVisualStyleBackColor = false
        Me.cbQua19.Visible = false
        Me.cbQua19.ZCheckedColor = 0
        Me.cbQua19.ZColumnName = Nothing
        Me.cbQua19.ZControlId = 0
        Me.cbQua19.ZDatabaseValue = Nothing
        Me.cbQua19.ZIsKey = false
        Me.cbQua19.ZSaveValue = Nothing
        Me.cbQua19.ZTableName = Nothing
        
        Me.cbQua18.BackColor = System.Drawing.Color.Transparent
        Me.cbQua18.Location = New System.Drawing.Point(368, 136)
        Me.cbQua18.Name = "cbQua18"
        Me.cbQua18.Size = New System.Drawing.Size(168, 24)
        Me.cbQua18.TabIndex = 17
        Me.cbQua18.Text = "SwCheckBox18"
        Me.cbQua18.UseVisualStyleBackColor = false
        Me.cbQua18.Visible = false
        Me.cbQua18.ZCheckedColor = 0
        Me.cbQua18.ZColumnName = Nothing
        Me.cbQua18.ZControlId = 0
        Me.cbQua18.ZDatabaseValue = Nothing
        Me.cbQua18.ZIsKey = false
        Me.cbQua18.ZSaveValue = Nothing
        Me.cbQua18.ZTableName = Nothing
        
        Me.cbQua17.BackColor = System.Drawing.Color.Transparent
        Me.cbQua17.Location = New System.Drawing.Point(192, 136)
        Me.cbQua17.Name = "cbQua17"
        Me.cbQua17.Size = New System.Drawing.Size(168, 24)
        Me.cbQua17.TabIndex = 16
        Me.cbQua17.Text = "SwCheckBox19"
        Me.cbQua17.UseVisualStyleBackColor = false
        Me.cbQua17.Visible = false
        Me.cbQua17.ZCheckedColor = 0
        Me.cbQua17.ZColumnName = Nothing
        Me.cbQua17.ZControlId = 0
        Me.cbQua17.ZDatabaseValue = Nothing
        Me.cbQua17.ZIsKey = false
        Me.cbQua17.ZSaveValue = Nothing
        Me.cbQua17.ZTableName = Nothing
        
        Me.cbQua16.BackColor = System.Drawing.Color.Transparent
        Me.cbQua16.Location = New System.Drawing.Point(16, 136)
        Me.cbQua16.Name = "cbQua16"
        Me.cbQua16.Size = New System.Drawing.Size(168, 24)
        Me.cbQua16.TabIndex = 15
        Me.cbQua16.Text = "SwCheckBox20"
        Me.cbQua16.UseVisualStyleBackColor = false
        Me.cbQua16.Visible = false
        Me.cbQua16.ZCheckedColor = 0
        Me.cbQua16.ZColumnName = Nothing
        Me.cbQua16.ZControlId = 0
        Me.cbQua16.ZDatabaseValue = Nothing
        Me.cbQua16.ZIsKey = false
        Me.cbQua16.ZSaveValue = Nothing
        Me.cbQua16.ZTableName = Nothing
        
        Me.cbQua15.BackColor = System.Drawing.Color.Transparent
        Me.cbQua15.Location = New System.Drawing.Point(720, 96)
        Me.cbQua15.Name = "cbQua15"
        Me.cbQua15.Size = New System.Drawing.Size(168, 24)
        Me.cbQua15.TabIndex = 14
        Me.cbQua15.Text = "SwCheckBox11"
        Me.cbQua15.UseVisualStyleBackColor = false
        Me.cbQua15.ZCheckedColor = 0
        Me.cbQua15.ZColumnName = Nothing
        Me.cbQua15.ZControlId = 0
        Me.cbQua15.ZDatabaseValue = Nothing
        Me.cbQua15.ZIsKey = false
        Me.cbQua15.ZSaveValue = Nothing
        Me.cbQua15.ZTableName = Nothing
        
        Me.cbQua14.BackColor = System.Drawing.Color.Transparent
        Me.cbQua14.Location = New System.Drawing.Point(544, 96)
        Me.cbQua14.Name = "cbQua14"
        Me.cbQua14.Size = New System.Drawing.Size(168, 24)
        Me.cbQua14.TabIndex = 13
        Me.cbQua14.Text = "SwCheckBox12"
        Me.cbQua14.UseVisualStyleBackColor = false
        Me.cbQua14.ZCheckedColor = 0
        Me.cbQua14.ZColumnName = Nothing
        Me.cbQua14.ZControlId = 0
        Me.cbQua14.ZDatabaseValue = Nothing
        Me.cbQua14.ZIsKey = false
        Me.cbQua14.ZSaveValue = Nothing
        Me.cbQua14.ZTableName = Nothing
        
        Me.cbQua13.BackColor = System.Drawing.Color.Transparent
        Me.cbQua13.Location = New System.Drawing.Point(368, 96)
        Me.cbQua13.Name = "cbQua13"
        Me.cbQua13.Size = New System.Drawing.Size(168, 24)
        Me.cbQua13.TabIndex = 12
        Me.cbQua13.Text = "SwCheckBox13"
        Me.cbQua13.UseVisualStyleBackColor = false
        Me.cbQua13.ZCheckedColor = 0
        Me.cbQua13.ZColumnName = Nothing
        Me.cbQua13.ZControlId = 0
        Me.cbQua13.ZDatabaseValue = Nothing
        Me.cbQua13.ZIsKey = false
        Me.cbQua13.ZSaveValue = Nothing
        Me.cbQua13.ZTableName = Nothing
        
        Me.cbQua12.BackColor = System.Drawing.Color.Transparent
        Me.cbQua12.Location = New System.Drawing.Point(192, 96)
        Me.cbQua12.Name = "cbQua12"
        Me.cbQua12.Size = New System.Drawing.Size(168, 24)
        Me.cbQua12.TabIndex = 11
        Me.cbQua12.Text = "SwCheckBox14"
        Me.cbQua12.UseVisualStyleBackColor = false
        Me.cbQua12.ZCheckedColor = 0
        Me.cbQua12.ZColumnName = Nothing
        Me.cbQua12.ZControlId = 0
        Me.cbQua12.ZDatabaseValue = Nothing
        Me.cbQua12.ZIsKey = false
        Me.cbQua12.ZSaveValue = Nothing
        Me.cbQua12.ZTableName = Nothing
        
        Me.cbQua11.BackColor = System.Drawing.Color.Transparent
        Me.cbQua11.Location = New System.Drawing.Point(16, 96)
        Me.cbQua11.Name = "cbQua11"
        Me.cbQua11.Size = New System.Drawing.Size(168, 24)
        Me.cbQua11.TabIndex = 10
        Me.cbQua11.Text = "SwCheckBox15"
        Me.cbQua11.UseVisualStyleBackColor = false
        Me.cbQua11.ZCheckedColor = 0
        Me.cbQua11.ZColumnName = Nothing
        Me.cbQua11.ZControlId = 0
        Me.cbQua11.ZDatabaseValue = Nothing
        Me.cbQua11.ZIsKey = false
        Me.cbQua11.ZSaveValue = Nothing
        Me.cbQua11.ZTableName = Nothing
        
        Me.cbQua10.BackColor = System.Drawing.Color.Transparent
        Me.cbQua10.Location = New System.Drawing.Point(720, 56)
        Me.cbQua10.Name = "cbQua10"
        Me.cbQua10.Size = New System.Drawing.Size(168, 24)
        Me.cbQua10.TabIndex = 9
        Me.cbQua10.Text = "SwCheckBox6"
        Me.cbQua10.UseVisualStyleBackColor = false
        Me.cbQua10.ZCheckedColor = 0
        Me.cbQua10.ZColumnName = Nothing
        Me.cbQua10.ZControlId = 0
        Me.cbQua10.ZDatabaseValue = Nothing
        Me.cbQua10.ZIsKey = false
        Me.cbQua10.ZSaveValue = Nothing
        Me.cbQua10.ZTableName = Nothing
        
        Me.cbQua9.BackColor = System.Drawing.Color.Transparent
        Me.cbQua9.Location = New System.Drawing.Point(544, 56)
        Me.cbQua9.Name = "cbQua9"
        Me.cbQua9.Size = New System.Drawing.Size(168, 24)
        Me.cbQua9.TabIndex = 8
        Me.cbQua9.Text = "SwCheckBox7"
        Me.cbQua9.UseVisualStyleBackColor = false
        Me.cbQua9.ZCheckedColor = 0
        Me.cbQua9.ZColumnName = Nothing
        Me.cbQua9.ZControlId = 0
        Me.cbQua9.ZDatabaseValue = Nothing
        Me.cbQua9.ZIsKey = false
        Me.cbQua9.ZSaveValue = Nothing
        Me.cbQua9.ZTableName = Nothing
        
        Me.cbQua8.BackColor = System.Drawing.Color.Transparent
        Me.cbQua8.Location = New System.Drawing.Point(368, 56)
        Me.cbQua8.Name = "cbQua8"
        Me.cbQua8.Size = New System.Drawing.Size(168, 24)
        Me.cbQua8.TabIndex = 7
        Me.cbQua8.Text = "SwCheckBox8"
        Me.cbQua8.UseVisualStyleBackColor = false
        Me.cbQua8.ZCheckedColor = 0
        Me.cbQua8.ZColumnName = Nothing
        Me.cbQua8.ZControlId = 0
        Me.cbQua8.ZDatabaseValue = Nothing
        Me.cbQua8.ZIsKey = false
        Me.cbQua8.ZSaveValue = Nothing
        Me.cbQua8.ZTableName = Nothing
        
        Me.cbQua7.BackColor = System.Drawing.Color.Transparent
        Me.cbQua7.Location = New System.Drawing.Point(192, 56)
        Me.cbQua7.Name = "cbQua7"
        Me.cbQua7.Size = New System.Drawing.Size(168, 24)
        Me.cbQua7.TabIndex = 6
        Me.cbQua7.Text = "SwCheckBox9"
        Me.cbQua7.UseVisualStyleBackColor = false
        Me.cbQua7.ZCheckedColor = 0
        Me.cbQua7.ZColumnName = Nothing
        Me.cbQua7.ZControlId = 0
        Me.cbQua7.ZDatabaseValue = Nothing
        Me.cbQua7.ZIsKey = false
        Me.cbQua7.ZSaveValue = Nothing
        Me.cbQua7.ZTableName = Nothing
        
        Me.cbQua6.BackColor = System.Drawing.Color.Transparent
        Me.cbQua6.Location = New System.Drawing.Point(16, 56)
        Me.cbQua6.Name = "cbQua6"
        Me.cbQua6.Size = New System.Drawing.Size(168, 24)
        Me.cbQua6.TabIndex = 5
        Me.cbQua6.Text = "SwCheckBox10"
        Me.cbQua6.UseVisualStyleBackColor = false
        Me.cbQua6.ZCheckedColor = 0
        Me.cbQua6.ZColumnName = Nothing
        Me.cbQua6.ZControlId = 0
        Me.cbQua6.ZDatabaseValue = Nothing
        Me.cbQua6.ZIsKey = false
        Me.cbQua6.ZSaveValue = Nothing
        Me.cbQua6.ZTableName = Nothing
        
        Me.cbQua5.BackColor = System.Drawing.Color.Transparent
        Me.cbQua5.Location = New System.Drawing.Point(720, 16)
        Me.cbQua5.Name = "cbQua5"
        Me.cbQua5.Size = New System.Drawing.Size(168, 24)
        Me.cbQua5.TabIndex = 4
        Me.cbQua5.Text = "SwCheckBox5"
        Me.cbQua5.UseVisualStyleBackColor = false
        Me.cbQua5.ZCheckedColor = 0
        Me.cbQua5.ZColumnName = Nothing
        Me.cbQua5.ZControlId = 0
        Me.cbQua5.ZDatabaseValue = Nothing
        Me.cbQua5.ZIsKey = false
        Me.cbQua5.ZSaveValue = Nothing
        Me.cbQua5.ZTableName = Nothing
        
        Me.cbQua4.BackColor = System.Drawing.Color.Transparent
        Me.cbQua4.Location = New System.Drawing.Point(544, 16)
        Me.cbQua4.Name = "cbQua4"
        Me.cbQua4.Size = New System.Drawing.Size(168, 24)
        Me.cbQua4.TabIndex = 3
        Me.cbQua4.Text = "SwCheckBox4"
        Me.cbQua4.UseVisualStyleBackColor = false
        Me.cbQua4.ZCheckedColor = 0
        Me.cbQua4.ZColumnName = Nothing
        Me.cbQua4.ZControlId = 0
        Me.cbQua4.ZDatabaseValue = Nothing
        Me.cbQua4.ZIsKey = false
        Me.cbQua4.ZSaveValue = Nothing
        Me.cbQua4.ZTableName = Nothing
        
        Me.cbQua3.BackColor = System.Drawing.Color.Transparent
        Me.cbQua3.Location = New System.Drawing.Point(368, 16)
        Me.cbQua3.Name = "cbQua3"
        Me.cbQua3.Size = New System.Drawing.Size(168, 24)
        Me.cbQua3.TabIndex = 2
        Me.cbQua3.Text = "SwCheckBox3"
        Me.cbQua3.UseVisualStyleBackColor = false
        Me.cbQua3.ZCheckedColor = 0
        Me.cbQua3.ZColumnName = Nothing
        Me.cbQua3.ZControlId = 0
        Me.cbQua3.ZDatabaseValue = Nothing
        Me.cbQua3.ZIsKey = false
        Me.cbQua3.ZSaveValue = Nothing
        Me.cbQua3.ZTableName = Nothing
        
        Me.cbQua2.BackColor = System.Drawing.Color.Transparent
        Me.cbQua2.Location = New System.Drawing.Point(192, 16)
        Me.cbQua2.Name = "cbQua2"
        Me.cbQua2.Size = New System.Drawing.Size(168, 24)
        Me.cbQua2.TabIndex = 1
        Me.cbQua2.Text = "SwCheckBox2"
        Me.cbQua2.UseVisualStyleBackColor = false
        Me.cbQua2.ZCheckedColor = 0
        Me.cbQua2.ZColumnName = Nothing
        Me.cbQua2.ZControlId = 0
        Me.cbQua2.ZDatabaseValue = Nothing
        Me.cbQua2.ZIsKey = false
        Me.cbQua2.ZSaveValue = Nothing
        Me.cbQua2.ZTableName = Nothing
        
        Me.cbQua1.BackColor = System.Drawing.Color.Transparent
        Me.cbQua1.Location = New System.Drawing.Point(16, 16)
        Me.cbQua1.Name = "cbQua1"
        Me.cbQua1.Size = New System.Drawing.Size(168, 24)
        Me.cbQua1.TabIndex = 0
        Me.cbQua1.Text = "SwCheckBox1"
        Me.cbQua1.UseVisualStyleBackColor = false
        Me.cbQua1.ZCheckedColor = 0
        Me.cbQua1.ZColumnName = Nothing
        Me.cbQua1.ZControlId = 0
        Me.cbQua1.ZDatabaseValue = Nothing
        Me.cbQua1.ZIsKey = false
        Me.cbQua1.ZSaveValue = Nothing
        Me.cbQua1.ZTableName = Nothing
        
        Me.XpProvocative.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
                    Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.XpProvocative.AnimationRate = 50
        Me.XpProvocative.BackColor = System.Drawing.Color.Transparent
        Me.XpProvocative.Caption = "Worse When"
        Me.XpProvocative.CaptionCornerType = UIComponents.CornerType.TopLeftAndTopRight
        Me.XpProvocative.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200,Byte),Integer), CType(CType(213,Byte),Integer), CType(CType(247,Byte),Integer))
        Me.XpProvocative.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpProvocative.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpProvocative.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.XpProvocative.Controls.Add(Me.ilpProvocative)
        Me.XpProvocative.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.XpProvocative.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpProvocative.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpProvocative.ImageItems.ImageSet = Nothing
        Me.XpProvocative.Location = New System.Drawing.Point(8, 744)
        Me.XpProvocative.Name = "XpProvocative"
        Me.XpProvocative.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(223,Byte),Integer), CType(CType(247,Byte),Integer))
        Me.XpProvocative.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214,Byte),Integer), CType(CType(223,Byte),Integer), CType(CType(247,Byte),Integer))
        Me.XpProvocative.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpProvocative.Size = New System.Drawing.Size(893, 272)
        Me.XpProvocative.TabIndex = 3
        Me.XpProvocative.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33,Byte),Integer), CType(CType(93,Byte),Integer), CType(CType(198,Byte),Integer))
        Me.XpProvocative.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66,Byte),Integer), CType(CType(142,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.XpProvocative.VertAlignment = System.Drawing.StringAlignment.Center
        
        Me.ilpProvocative.AutoSize = true
        Me.ilpProvocative.BackColor = System.Drawing.Color.Transparent
        Me.ilpProvocative.BackgroundStyle = UIComponents.BackgroundStyle.Glass
        Me.ilpProvocative.Controls.Add(Me.txtProvocativeComments)
        Me.ilpProvocative.Controls.Add(Me.cbPro20)
        Me.ilpProvocative.Controls.Add(Me.cbPro19)
        Me.ilpProvocative.Controls.Add(Me.cbPro18)
        Me.ilpProvocative.Controls.Add(Me.cbPro17)
        Me.ilpProvocative.Controls.Add(Me.cbPro16)
        Me.ilpProvocative.Controls.Add(Me.cbPro15)
        Me.ilpProvocative.Controls.Add(Me.cbPro14)
        Me.ilpProvocative.Controls.Add(Me.cbPro13)
        Me.ilpProvocative.Controls.Add(Me.cbPro12)
        Me.ilpProvocative.Controls.Add(Me.cbPro11)
        Me.ilpProvocative.Controls.Add(Me.cbPro10)
        Me.ilpProvocative.Controls.Add(Me.cbPro9)
        Me.ilpProvocative.Controls.Add(Me.cbPro8)
        Me.ilpProvocative.Controls.Add(Me.cbPro7)
        Me.ilpProvocative.Controls.Add(Me.cbPro6)
        Me.ilpProvocative.Controls.Add(Me.cbPro5)
        Me.ilpProvocative.Controls.Add(Me.cbPro4)
        Me.ilpProvocative.Controls.Add(Me.cbPro3)
        Me.ilpProvocative.Controls.Add(Me.cbPro2)
        Me.ilpProvocative.Controls.Add(Me.cbPro1)
        Me.ilpProvocative.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ilpProvocative.Location = New System.Drawing.Point(2, 35)
        Me.ilpProvocative.Name = "ilpProvocative"
        Me.ilpProvocative.PanelGradient = CType(resources.GetObject("ilpProvocative.PanelGradient"),UIComponents.GradientColor)
        Me.ilpProvocative.Size = New System.Drawing.Size(889, 232)
        Me.ilpProvocative.TabIndex = 1
        
        Me.txtProvocativeComments.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtProvocativeComments.EnableSpellChecking = false
        Me.txtProvocativeComments.Location = New System.Drawing.Point(16, 168)
        Me.txtProvocativeComments.MaxLength = 500
        Me.txtProvocativeComments.Multiline = true
        Me.txtProvocativeComments.Name = "txtProvocativeComments"
        Me.txtProvocativeComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtProvocativeComments.Size = New System.Drawing.Size(856, 56)
        Me.txtProvocativeComments.TabIndex = 41
        Me.txtProvocativeComments.Z_Val_FieldReference = Nothing
        Me.txtProvocativeComments.Z_Val_MaskEdit = ""
        Me.txtProvocativeComments.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtProvocativeComments.Z_Val_Required = false
        Me.txtProvocativeComments.Z_Val_ShowErrorIcon = false
        Me.txtProvocativeComments.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtProvocativeComments.Z_Val_ValidText = Nothing
        Me.txtProvocativeComments.ZColumnName = Nothing
        Me.txtProvocativeComments.ZControlId = 0
        Me.txtProvocativeComments.ZDataType = Nothing
        Me.txtProvocativeComments.ZIsKey = false
        Me.txtProvocativeComments.ZNotesMiscKey = false
        Me.txtProvocativeComments.ZScreenPartId = 34
        Me.txtProvocativeComments.ZTableName = Nothing
        
        Me.cbPro20.BackColor = System.Drawing.Color.Transparent
        Me.cbPro20.Location = New System.Drawing.Point(720, 136)
        Me.cbPro20.Name = "cbPro20"
        Me.cbPro20.Size = New System.Drawing.Size(168, 24)
        Me.cbPro20.TabIndex = 19
        Me.cbPro20.Text = "SwCheckBox16"
        Me.cbPro20.UseVisualStyleBackColor = false
        Me.cbPro20.Visible = false
        Me.cbPro20.ZCheckedColor = 0
        Me.cbPro20.ZColumnName = Nothing
        Me.cbPro20.ZControlId = 0
        Me.cbPro20.ZDatabaseValue = Nothing
        Me.cbPro20.ZIsKey = false
        Me.cbPro20.ZSaveValue = Nothing
        Me.cbPro20.ZTableName = Nothing
        
        Me.cbPro19.BackColor = System.Drawing.Color.Transparent
        Me.cbPro19.Location = New System.Drawing.Point(544, 136)
        Me.cbPro19.Name = "cbPro19"
        Me.cbPro19.Size = New System.Drawing.Size(168, 24)
        Me.cbPro19.TabIndex = 18
        Me.cbPro19.Text = "SwCheckBox17"
        Me.cbPro19.UseVisualStyleBackColor = false
        Me.cbPro19.Visible = false
        Me.cbPro19.ZCheckedColor = 0
        Me.cbPro19.ZColumnName = Nothing
        Me.cbPro19.ZControlId = 0
        Me.cbPro19.ZDatabaseValue = Nothing
        Me.cbPro19.ZIsKey = false
        Me.cbPro19.ZSaveValue = Nothing
        Me.cbPro19.ZTableName = Nothing
        
        Me.cbPro18.BackColor = System.Drawing.Color.Transparent
        Me.cbPro18.Location = New System.Drawing.Point(368, 136)
        Me.cbPro18.Name = "cbPro18"
        Me.cbPro18.Size = New System.Drawing.Size(168, 24)
        Me.cbPro18.TabIndex = 17
        Me.cbPro18.Text = "SwCheckBox18"
        Me.cbPro18.UseVisualStyleBackColor = false
        Me.cbPro18.Visible = false
        Me.cbPro18.ZCheckedColor = 0
        Me.cbPro18.ZColumnName = Nothing
        Me.cbPro18.ZControlId = 0
        Me.cbPro18.ZDatabaseValue = Nothing
        Me.cbPro18.ZIsKey = false
        Me.cbPro18.ZSaveValue = Nothing
        Me.cbPro18.ZTableName = Nothing
        
        Me.cbPro17.BackColor = System.Drawing.Color.Transparent
        Me.cbPro17.Location = New System.Drawing.Point(192, 136)
        Me.cbPro17.Name = "cbPro17"
        Me.cbPro17.Size = New System.Drawing.Size(168, 24)
        Me.cbPro17.TabIndex = 16
        Me.cbPro17.Text = "SwCheckBox19"
        Me.cbPro17.UseVisualStyleBackColor = false
        Me.cbPro17.Visible = false
        Me.cbPro17.ZCheckedColor = 0
        Me.cbPro17.ZColumnName = Nothing
        Me.cbPro17.ZControlId = 0
        Me.cbPro17.ZDatabaseValue = Nothing
        Me.cbPro17.ZIsKey = false
        Me.cbPro17.ZSaveValue = Nothing
        Me.cbPro17.ZTableName = Nothing
        
        Me.cbPro16.BackColor = System.Drawing.Color.Transparent
        Me.cbPro16.Location = New System.Drawing.Point(16, 136)
        Me.cbPro16.Name = "cbPro16"
        Me.cbPro16.Size = New System.Drawing.Size(168, 24)
        Me.cbPro16.TabIndex = 15
        Me.cbPro16.Text = "SwCheckBox20"
        Me.cbPro16.UseVisualStyleBackColor = false
        Me.cbPro16.Visible = false
        Me.cbPro16.ZCheckedColor = 0
        Me.cbPro16.ZColumnName = Nothing
        Me.cbPro16.ZControlId = 0
        Me.cbPro16.ZDatabaseValue = Nothing
        Me.cbPro16.ZIsKey = false
        Me.cbPro16.ZSaveValue = Nothing
        Me.cbPro16.ZTableName = Nothing
        
        Me.cbPro15.BackColor = System.Drawing.Color.Transparent
        Me.cbPro15.Location = New System.Drawing.Point(720, 96)
        Me.cbPro15.Name = "cbPro15"
        Me.cbPro15.Size = New System.Drawing.Size(168, 24)
        Me.cbPro15.TabIndex = 14
        Me.cbPro15.Text = "SwCheckBox11"
        Me.cbPro15.UseVisualStyleBackColor = false
        Me.cbPro15.ZCheckedColor = 0
        Me.cbPro15.ZColumnName = Nothing
        Me.cbPro15.ZControlId = 0
        Me.cbPro15.ZDatabaseValue = Nothing
        Me.cbPro15.ZIsKey = false
        Me.cbPro15.ZSaveValue = Nothing
        Me.cbPro15.ZTableName = Nothing
        
        Me.cbPro14.BackColor = System.Drawing.Color.Transparent
        Me.cbPro14.Location = New System.Drawing.Point(544, 96)
        Me.cbPro14.Name = "cbPro14"
        Me.cbPro14.Size = New System.Drawing.Size(168, 24)
        Me.cbPro14.TabIndex = 13
        Me.cbPro14.Text = "SwCheckBox12"
        Me.cbPro14.UseVisualStyleBackColor = false
        Me.cbPro14.ZCheckedColor = 0
        Me.cbPro14.ZColumnName = Nothing
        Me.cbPro14.ZControlId = 0
        Me.cbPro14.ZDatabaseValue = Nothing
        Me.cbPro14.ZIsKey = false
        Me.cbPro14.ZSaveValue = Nothing
        Me.cbPro14.ZTableName = Nothing
        
        Me.cbPro13.BackColor = System.Drawing.Color.Transparent
        Me.cbPro13.Location = New System.Drawing.Point(368, 96)
        Me.cbPro13.Name = "cbPro13"
        Me.cbPro13.Size = New System.Drawing.Size(168, 24)
        Me.cbPro13.TabIndex = 12
        Me.cbPro13.Text = "SwCheckBox13"
        Me.cbPro13.UseVisualStyleBackColor = false
        Me.cbPro13.ZCheckedColor = 0
        Me.cbPro13.ZColumnName = Nothing
        Me.cbPro13.ZControlId = 0
        Me.cbPro13.ZDatabaseValue = Nothing
        Me.cbPro13.ZIsKey = false
        Me.cbPro13.ZSaveValue = Nothing
        Me.cbPro13.ZTableName = Nothing
        
        Me.cbPro12.BackColor = System.Drawing.Color.Transparent
        Me.cbPro12.Location = New System.Drawing.Point(192, 96)
        Me.cbPro12.Name = "cbPro12"
        Me.cbPro12.Size = New System.Drawing.Size(168, 24)
        Me.cbPro12.TabIndex = 11
        Me.cbPro12.Text = "SwCheckBox14"
        Me.cbPro12.UseVisualStyleBackColor = false
        Me.cbPro12.ZCheckedColor = 0
        Me.cbPro12.ZColumnName = Nothing
        Me.cbPro12.ZControlId = 0
        Me.cbPro12.ZDatabaseValue = Nothing
        Me.cbPro12.ZIsKey = false
        Me.cbPro12.ZSaveValue = Nothing
        Me.cbPro12.ZTableName = Nothing
        
        Me.cbPro11.BackColor = System.Drawing.Color.Transparent
        Me.cbPro11.Location = New System.Drawing.Point(16, 96)
        Me.cbPro11.Name = "cbPro11"
        Me.cbPro11.Size = New System.Drawing.Size(168, 24)
        Me.cbPro11.TabIndex = 10
        Me.cbPro11.Text = "SwCheckBox15"
        Me.cbPro11.UseVisualStyleBackColor = false
        Me.cbPro11.ZCheckedColor = 0
        Me.cbPro11.ZColumnName = Nothing
        Me.cbPro11.ZControlId = 0
        Me.cbPro11.ZDatabaseValue = Nothing
        Me.cbPro11.ZIsKey = false
        Me.cbPro11.ZSaveValue = Nothing
        Me.cbPro11.ZTableName = Nothing
        
        Me.cbPro10.BackColor = System.Drawing.Color.Transparent
        Me.cbPro10.Location = New System.Drawing.Point(720, 56)
        Me.cbPro10.Name = "cbPro10"
        Me.cbPro10.Size = New System.Drawing.Size(168, 24)
        Me.cbPro10.TabIndex = 9
        Me.cbPro10.Text = "SwCheckBox6"
        Me.cbPro10.UseVisualStyleBackColor = false
        Me.cbPro10.ZCheckedColor = 0
        Me.cbPro10.ZColumnName = Nothing
        Me.cbPro10.ZControlId = 0
        Me.cbPro10.ZDatabaseValue = Nothing
        Me.cbPro10.ZIsKey = false
        Me.cbPro10.ZSaveValue = Nothing
        Me.cbPro10.ZTableName = Nothing
        
        Me.cbPro9.BackColor = System.Drawing.Color.Transparent
        Me.cbPro9.Location = New System.Drawing.Point(544, 56)
        Me.cbPro9.Name = "cbPro9"
        Me.cbPro9.Size = New System.Drawing.Size(168, 24)
        Me.cbPro9.TabIndex = 8
        Me.cbPro9.Text = "SwCheckBox7"
        Me.cbPro9.UseVisualStyleBackColor = false
        Me.cbPro9.ZCheckedColor = 0
        Me.cbPro9.ZColumnName = Nothing
        Me.cbPro9.ZControlId = 0
        Me.cbPro9.ZDatabaseValue = Nothing
        Me.cbPro9.ZIsKey = false
        Me.cbPro9.ZSaveValue = Nothing
        Me.cbPro9.ZTableName = Nothing
        
        Me.cbPro8.BackColor = System.Drawing.Color.Transparent
        Me.cbPro8.Location = New System.Drawing.Point(368, 56)
        Me.cbPro8.Name = "cbPro8"
        Me.cbPro8.Size = New System.Drawing.Size(168, 24)
        Me.cbPro8.TabIndex = 7
        Me.cbPro8.Text = "SwCheckBox8"
        Me.cbPro8.UseVisualStyleBackColor = false
        Me.cbPro8.ZCheckedColor = 0
        Me.cbPro8.ZColumnName = Nothing
        Me.cbPro8.ZControlId = 0
        Me.cbPro8.ZDatabaseValue = Nothing
        Me.cbPro8.ZIsKey = false
        Me.cbPro8.ZSaveValue = Nothing
        Me.cbPro8.ZTableName = Nothing
        
        Me.cbPro7.BackColor = System.Drawing.Color.Transparent
        Me.cbPro7.Location = New System.Drawing.Point(192, 56)
        Me.cbPro7.Name = "cbPro7"
        Me.cbPro7.Size = New System.Drawing.Size(168, 24)
        Me.cbPro7.TabIndex = 6
        Me.cbPro7.Text = "SwCheckBox9"
        Me.cbPro7.UseVisualStyleBackColor = false
        Me.cbPro7.ZCheckedColor = 0
        Me.cbPro7.ZColumnName = Nothing
        Me.cbPro7.ZControlId = 0
        Me.cbPro7.ZDatabaseValue = Nothing
        Me.cbPro7.ZIsKey = false
        Me.cbPro7.ZSaveValue = Nothing
        Me.cbPro7.ZTableName = Nothing
        
        Me.cbPro6.BackColor = System.Drawing.Color.Transparent
        Me.cbPro6.Location = New System.Drawing.Point(16, 56)
        Me.cbPro6.Name = "cbPro6"
        Me.cbPro6.Size = New System.Drawing.Size(168, 24)
        Me.cbPro6.TabIndex = 5
        Me.cbPro6.Text = "SwCheckBox10"
        Me.cbPro6.UseVisualStyleBackColor = false
        Me.cbPro6.ZCheckedColor = 0
        Me.cbPro6.ZColumnName = Nothing
        Me.cbPro6.ZControlId = 0
        Me.cbPro6.ZDatabaseValue = Nothing
        Me.cbPro6.ZIsKey = false
        Me.cbPro6.ZSaveValue = Nothing
        Me.cbPro6.ZTableName = Nothing
        
        Me.cbPro5.BackColor = System.Drawing.Color.Transparent
        Me.cbPro5.Location = New System.Drawing.Point(720, 16)
        Me.cbPro5.Name = "cbPro5"
        Me.cbPro5.Size = New System.Drawing.Size(168, 24)
        Me.cbPro5.TabIndex = 4
        Me.cbPro5.Text = "SwCheckBox5"
        Me.cbPro5.UseVisualStyleBackColor = false
        Me.cbPro5.ZCheckedColor = 0
        Me.cbPro5.ZColumnName = Nothing
        Me.cbPro5.ZControlId = 0
        Me.cbPro5.ZDatabaseValue = Nothing
        Me.cbPro5.ZIsKey = false
        Me.cbPro5.ZSaveValue = Nothing
        Me.cbPro5.ZTableName = Nothing
        
        Me.cbPro4.BackColor = System.Drawing.Color.Transparent
        Me.cbPro4.Location = New System.Drawing.Point(544, 16)
        Me.cbPro4.Name = "cbPro4"
        Me.cbPro4.Size = New System.Drawing.Size(168, 24)
        Me.cbPro4.TabIndex = 3
        Me.cbPro4.Text = "SwCheckBox4"
        Me.cbPro4.UseVisualStyleBackColor = false
        Me.cbPro4.ZCheckedColor = 0
        Me.cbPro4.ZColumnName = Nothing
        Me.cbPro4.ZControlId = 0
        Me.cbPro4.ZDatabaseValue = Nothing
        Me.cbPro4.ZIsKey = false
        Me.cbPro4.ZSaveValue = Nothing
        Me.cbPro4.ZTableName = Nothing
        
        Me.cbPro3.BackColor = System.Drawing.Color.Transparent
        Me.cbPro3.Location = New System.Drawing.Point(368, 16)
        Me.cbPro3.Name = "cbPro3"
        Me.cbPro3.Size = New System.Drawing.Size(168, 24)
        Me.cbPro3.TabIndex = 2
        Me.cbPro3.Text = "SwCheckBox3"
        Me.cbPro3.UseVisualStyleBackColor = false
        Me.cbPro3.ZCheckedColor = 0
        Me.cbPro3.ZColumnName = Nothing
        Me.cbPro3.ZControlId = 0
        Me.cbPro3.ZDatabaseValue = Nothing
        Me.cbPro3.ZIsKey = false
        Me.cbPro3.ZSaveValue = Nothing
        Me.cbPro3.ZTableName = Nothing
        
        Me.cbPro2.BackColor = System.Drawing.Color.Transparent
        Me.cbPro2.Location = New System.Drawing.Point(192, 16)
        Me.cbPro2.Name = "cbPro2"
        Me.cbPro2.Size = New System.Drawing.Size(168, 24)
        Me.cbPro2.TabIndex = 1
        Me.cbPro2.Text = "SwCheckBox2"
        Me.cbPro2.UseVisualStyleBackColor = false
        Me.cbPro2.ZCheckedColor = 0
        Me.cbPro2.ZColumnName = Nothing
        Me.cbPro2.ZControlId = 0
        Me.cbPro2.ZDatabaseValue = Nothing
        Me.cbPro2.ZIsKey = false
        Me.cbPro2.ZSaveValue = Nothing
        Me.cbPro2.ZTableName = Nothing
        
        Me.cbPro1.BackColor = System.Drawing.Color.Transparent
        Me.cbPro1.Location = New System.Drawing.Point(16, 16)
        Me.cbPro1.Name = "cbPro1"
        Me.cbPro1.Size = New System.Drawing.Size(168, 24)
    End Sub
End Class
