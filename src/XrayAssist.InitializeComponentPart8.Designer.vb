Imports Melralin.Solutions

Partial Public Class XrayAssist
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XrayAssist))
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage11.Controls.Add(Me.SwTextBox54)
        Me.TabPage11.Controls.Add(Me.SwLabel90)
        Me.TabPage11.Controls.Add(Me.SwTextBox58)
        Me.TabPage11.Controls.Add(Me.SwLabel99)
        Me.TabPage11.Location = New System.Drawing.Point(4, 27)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(698, 665)
        Me.TabPage11.TabIndex = 4
        Me.TabPage11.Text = "Opening/Closing"
        '
        'SwTextBox54
        '
        Me.SwTextBox54.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox54.Location = New System.Drawing.Point(146, 308)
        Me.SwTextBox54.MaxLength = 1000
        Me.SwTextBox54.Multiline = True
        Me.SwTextBox54.Name = "SwTextBox54"
        Me.SwTextBox54.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox54.Size = New System.Drawing.Size(544, 349)
        Me.SwTextBox54.TabIndex = 33
        Me.SwTextBox54.Z_Val_FieldReference = Nothing
        Me.SwTextBox54.Z_Val_MaskEdit = ""
        Me.SwTextBox54.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.[Default]
        Me.SwTextBox54.Z_Val_Required = False
        Me.SwTextBox54.Z_Val_ShowErrorIcon = False
        Me.SwTextBox54.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.[Default]
        Me.SwTextBox54.Z_Val_ValidText = Nothing
        Me.SwTextBox54.ZColumnName = "closing_comments"
        Me.SwTextBox54.ZControlId = 0
        Me.SwTextBox54.ZDataType = Nothing
        Me.SwTextBox54.ZIsKey = False
        Me.SwTextBox54.ZNotesMiscKey = False
        Me.SwTextBox54.ZScreenPartId = 58
        Me.SwTextBox54.ZTableName = Nothing
        '
        'SwLabel90
        '
        Me.SwLabel90.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel90.Location = New System.Drawing.Point(2, 308)
        Me.SwLabel90.Name = "SwLabel90"
        Me.SwLabel90.Size = New System.Drawing.Size(104, 57)
        Me.SwLabel90.TabIndex = 32
        Me.SwLabel90.Text = "Closing Comments:"
        Me.SwLabel90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel90.ZControlId = 0
        '
        'SwTextBox58
        '
        Me.SwTextBox58.BackColor = System.Drawing.Color.PapayaWhip
        Me.SwTextBox58.Location = New System.Drawing.Point(146, 7)
        Me.SwTextBox58.MaxLength = 500
        Me.SwTextBox58.Multiline = True
        Me.SwTextBox58.Name = "SwTextBox58"
        Me.SwTextBox58.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SwTextBox58.Size = New System.Drawing.Size(544, 295)
        Me.SwTextBox58.TabIndex = 31
        Me.SwTextBox58.Z_Val_FieldReference = Nothing
        Me.SwTextBox58.Z_Val_MaskEdit = ""
        Me.SwTextBox58.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.[Default]
        Me.SwTextBox58.Z_Val_Required = False
        Me.SwTextBox58.Z_Val_ShowErrorIcon = False
        Me.SwTextBox58.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.[Default]
        Me.SwTextBox58.Z_Val_ValidText = Nothing
        Me.SwTextBox58.ZColumnName = "opening_comments"
        Me.SwTextBox58.ZControlId = 0
        Me.SwTextBox58.ZDataType = Nothing
        Me.SwTextBox58.ZIsKey = False
        Me.SwTextBox58.ZNotesMiscKey = False
        Me.SwTextBox58.ZScreenPartId = 45
        Me.SwTextBox58.ZTableName = Nothing
        '
        'SwLabel99
        '
        Me.SwLabel99.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel99.Location = New System.Drawing.Point(2, 7)
        Me.SwLabel99.Name = "SwLabel99"
        Me.SwLabel99.Size = New System.Drawing.Size(104, 53)
        Me.SwLabel99.TabIndex = 30
        Me.SwLabel99.Text = "Opening Comments:"
        Me.SwLabel99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel99.ZControlId = 0
        '
        'SwDateTimePicker1
        '
        Me.SwDateTimePicker1.Checked = False
        Me.SwDateTimePicker1.Location = New System.Drawing.Point(496, 4)
        Me.SwDateTimePicker1.MinDate = New Date(1800, 1, 1, 0, 0, 0, 0)
        Me.SwDateTimePicker1.Name = "SwDateTimePicker1"
        Me.SwDateTimePicker1.Size = New System.Drawing.Size(296, 24)
        Me.SwDateTimePicker1.TabIndex = 1
        Me.SwDateTimePicker1.Visible = False
        Me.SwDateTimePicker1.ZColumnName = Nothing
        Me.SwDateTimePicker1.ZControlId = 0
        Me.SwDateTimePicker1.ZIsKey = False
        Me.SwDateTimePicker1.ZTableName = Nothing
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.Transparent
        Me.SwLabel1.Location = New System.Drawing.Point(344, 4)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(112, 23)
        Me.SwLabel1.TabIndex = 0
        Me.SwLabel1.Text = "Date of XRays:"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.Visible = False
        Me.SwLabel1.ZControlId = 0
        '
        'txtVisitId
        '
        Me.txtVisitId.Location = New System.Drawing.Point(652, 4)
        Me.txtVisitId.Name = "txtVisitId"
        Me.txtVisitId.Size = New System.Drawing.Size(100, 24)
        Me.txtVisitId.TabIndex = 3
        Me.txtVisitId.Visible = False
        Me.txtVisitId.Z_Val_FieldReference = Nothing
        Me.txtVisitId.Z_Val_MaskEdit = ""
        Me.txtVisitId.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.[Default]
        Me.txtVisitId.Z_Val_Required = False
        Me.txtVisitId.Z_Val_ShowErrorIcon = False
        Me.txtVisitId.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.[Default]
        Me.txtVisitId.Z_Val_ValidText = Nothing
        Me.txtVisitId.ZColumnName = "visit_id"
        Me.txtVisitId.ZControlId = 0
        Me.txtVisitId.ZDataType = Nothing
        Me.txtVisitId.ZIsKey = True
        Me.txtVisitId.ZNotesMiscKey = False
        Me.txtVisitId.ZScreenPartId = 0
        Me.txtVisitId.ZTableName = Nothing
        '
        'pbEraseScreen
        '
        Me.pbEraseScreen.Image = CType(resources.GetObject("pbEraseScreen.Image"), System.Drawing.Image)
        Me.pbEraseScreen.Location = New System.Drawing.Point(720, -1)
        Me.pbEraseScreen.Name = "pbEraseScreen"
        Me.pbEraseScreen.Size = New System.Drawing.Size(32, 29)
        Me.pbEraseScreen.TabIndex = 88
        Me.pbEraseScreen.ZControlId = 0
        '
        'XrayAssist
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(786, 696)
        Me.Controls.Add(Me.pbEraseScreen)
        Me.Controls.Add(Me.txtVisitId)
        Me.Controls.Add(Me.SwTabControl1)
        Me.Controls.Add(Me.SwDateTimePicker1)
        Me.Controls.Add(Me.SwLabel1)
        Me.Name = "XrayAssist"
        Me.Text = "Xray Assist"
        Me.ZScreenId = 538
        Me.ZTableName = "phys_exam_xray"
        Me.Controls.SetChildIndex(Me.SwLabel1, 0)
        Me.Controls.SetChildIndex(Me.SwDateTimePicker1, 0)
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.SwTabControl1, 0)
        Me.Controls.SetChildIndex(Me.txtVisitId, 0)
        Me.Controls.SetChildIndex(Me.pbEraseScreen, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SwTabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.SwTabControl2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.SwPanel1.ResumeLayout(False)
        Me.SwPanel19.ResumeLayout(False)
        Me.SwPanel9.ResumeLayout(False)
        Me.SwPanel8.ResumeLayout(False)
        Me.SwPanel7.ResumeLayout(False)
        Me.SwPanel4.ResumeLayout(False)
        Me.SwPanel3.ResumeLayout(False)
        Me.SwPanel2.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.SwTabControl3.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.SwPanel20.ResumeLayout(False)
        Me.SwPanel23.ResumeLayout(False)
        Me.SwPanel12.ResumeLayout(False)
        Me.SwPanel10.ResumeLayout(False)
        Me.SwPanel11.ResumeLayout(False)
        Me.SwPanel6.ResumeLayout(False)
        Me.SwPanel5.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.SwTabControl4.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.SwPanel25.ResumeLayout(False)
        Me.SwPanel24.ResumeLayout(False)
        Me.SwPanel18.ResumeLayout(False)
        Me.SwPanel17.ResumeLayout(False)
        Me.SwPanel15.ResumeLayout(False)
        Me.SwPanel16.ResumeLayout(False)
        Me.SwPanel14.ResumeLayout(False)
        Me.SwPanel13.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.SwPanel21.ResumeLayout(False)
        Me.SwPanel26.ResumeLayout(False)
        Me.SwPanel22.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
