Imports Melralin.Solutions.swfrmStandard
Imports Melralin.Solutions.swWindowControls

Partial Public Class Complaints
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Complaints))
        ' 
        ' rb1
        ' 
        Me.rb1.Name = "rb1"
        Me.rb1.Size = New System.Drawing.Size(32, 32)
        Me.rb1.TabIndex = 57
        Me.rb1.Text = "1"
        Me.rb1.UseVisualStyleBackColor = False
        Me.rb1.ZCheckedColor = -1
        Me.rb1.ZColumnName = "overall_pain"
        Me.rb1.ZControlId = 0
        Me.rb1.ZDatabaseValue = ""
        Me.rb1.ZFamily = 0
        Me.rb1.ZIsKey = False
        Me.rb1.ZSaveValue = ""
        Me.rb1.ZTableName = Nothing
        ' 
        ' rb2
        ' 
        Me.rb2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rb2.Location = New System.Drawing.Point(72, 0)
        Me.rb2.Name = "rb2"
        Me.rb2.Size = New System.Drawing.Size(32, 32)
        Me.rb2.TabIndex = 58
        Me.rb2.Text = "2"
        Me.rb2.UseVisualStyleBackColor = False
        Me.rb2.ZCheckedColor = -1
        Me.rb2.ZColumnName = "overall_pain"
        Me.rb2.ZControlId = 0
        Me.rb2.ZDatabaseValue = ""
        Me.rb2.ZFamily = 0
        Me.rb2.ZIsKey = False
        Me.rb2.ZSaveValue = ""
        Me.rb2.ZTableName = Nothing
        ' 
        ' rb0
        ' 
        Me.rb0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rb0.Location = New System.Drawing.Point(8, 0)
        Me.rb0.Name = "rb0"
        Me.rb0.Size = New System.Drawing.Size(32, 32)
        Me.rb0.TabIndex = 60
        Me.rb0.Text = "0"
        Me.rb0.UseVisualStyleBackColor = False
        Me.rb0.ZCheckedColor = -1
        Me.rb0.ZColumnName = "overall_pain"
        Me.rb0.ZControlId = 0
        Me.rb0.ZDatabaseValue = ""
        Me.rb0.ZFamily = 1
        Me.rb0.ZIsKey = False
        Me.rb0.ZSaveValue = ""
        Me.rb0.ZTableName = Nothing
        ' 
        ' rb3
        ' 
        Me.rb3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rb3.Location = New System.Drawing.Point(104, 0)
        Me.rb3.Name = "rb3"
        Me.rb3.Size = New System.Drawing.Size(40, 32)
        Me.rb3.TabIndex = 59
        Me.rb3.Text = "3"
        Me.rb3.UseVisualStyleBackColor = False
        Me.rb3.ZCheckedColor = -1
        Me.rb3.ZColumnName = "overall_pain"
        Me.rb3.ZControlId = 0
        Me.rb3.ZDatabaseValue = ""
        Me.rb3.ZFamily = 0
        Me.rb3.ZIsKey = False
        Me.rb3.ZSaveValue = ""
        Me.rb3.ZTableName = Nothing
        ' 
        ' ImageSet1
        ' 
        Me.ImageSet1.Size = New System.Drawing.Size(0, 0)
        Me.ImageSet1.TransparentColor = System.Drawing.Color.Empty
        ' 
        ' pbSave
        ' 
        Me.pbSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.pbSave.Image = CType(resources.GetObject("pbSave.Image"), System.Drawing.Image)
        Me.pbSave.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.pbSave.Location = New System.Drawing.Point(8, 88)
        Me.pbSave.Name = "pbSave"
        Me.pbSave.Size = New System.Drawing.Size(64, 72)
        Me.pbSave.TabIndex = 1
        Me.pbSave.Text = "&Save"
        Me.pbSave.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        ' 
        ' ToolTip1
        ' 
        Me.ToolTip1.AutomaticDelay = 100
        Me.ToolTip1.AutoPopDelay = 30000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 20
        ' 
        ' btnDown
        ' 
        Me.btnDown.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDown.Image = CType(resources.GetObject("btnDown.Image"), System.Drawing.Image)
        Me.btnDown.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDown.Location = New System.Drawing.Point(8, 656)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(64, 48)
        Me.btnDown.TabIndex = 5
        Me.btnDown.Text = "Down"
        Me.btnDown.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnDown, "Move Complaint down in the list")
        Me.btnDown.ZControlId = 0
        ' 
        ' btnUp
        ' 
        Me.btnUp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUp.Image = CType(resources.GetObject("btnUp.Image"), System.Drawing.Image)
        Me.btnUp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnUp.Location = New System.Drawing.Point(8, 608)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(64, 48)
        Me.btnUp.TabIndex = 4
        Me.btnUp.Text = "Up"
        Me.btnUp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnUp, "Move Complaint up in the list")
        Me.btnUp.ZControlId = 0
        ' 
        ' btnScrollDown
        ' 
        Me.btnScrollDown.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnScrollDown.Image = CType(resources.GetObject("btnScrollDown.Image"), System.Drawing.Image)
        Me.btnScrollDown.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnScrollDown.Location = New System.Drawing.Point(8, 376)
        Me.btnScrollDown.Name = "btnScrollDown"
        Me.btnScrollDown.Size = New System.Drawing.Size(64, 64)
        Me.btnScrollDown.TabIndex = 7
        Me.btnScrollDown.Text = "Scroll Down"
        Me.btnScrollDown.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnScrollDown, "Scroll down in the list")
        Me.btnScrollDown.ZControlId = 0
        ' 
        ' btnScrollUp
        ' 
        Me.btnScrollUp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnScrollUp.Image = CType(resources.GetObject("btnScrollUp.Image"), System.Drawing.Image)
        Me.btnScrollUp.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnScrollUp.Location = New System.Drawing.Point(8, 296)
        Me.btnScrollUp.Name = "btnScrollUp"
        Me.btnScrollUp.Size = New System.Drawing.Size(64, 64)
        Me.btnScrollUp.TabIndex = 6
        Me.btnScrollUp.Text = "Scroll Up"
        Me.btnScrollUp.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.btnScrollUp, "Scroll up in the list")
        Me.btnScrollUp.ZControlId = 0
        ' 
        ' btnCopyDetails
        ' 
        Me.btnCopyDetails.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnCopyDetails.Location = New System.Drawing.Point(8, 200)
        Me.btnCopyDetails.Name = "btnCopyDetails"
        Me.btnCopyDetails.Size = New System.Drawing.Size(64, 64)
        Me.btnCopyDetails.TabIndex = 8
        Me.btnCopyDetails.Text = "Copy Details"
        Me.btnCopyDetails.ZControlId = 0
        ' 
        ' Complaints
        ' 
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 17)
        Me.ClientSize = New System.Drawing.Size(1014, 728)
        Me.Controls.Add(Me.SwTabControl1)
        Me.Name = "Complaints"
        Me.Text = "Complaints"
        Me.ZScreenId = 537
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.SwTabControl1, 0)
        Me.pnlStandard.ResumeLayout(False)
        DirectCast(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.fgComplaints, System.ComponentModel.ISupportInitialize).EndInit()
        SwTabControl1.ResumeLayout(False)
        TabPage1.ResumeLayout(False)
        TabPage1.PerformLayout()
        DirectCast(Me.fgLegend, System.ComponentModel.ISupportInitialize).EndInit()
        DirectCast(Me.fgOtherComplaints, System.ComponentModel.ISupportInitialize).EndInit()
        TabPage2.ResumeLayout(False)
        DirectCast(Me.XpPanelGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        XpPanelGroup1.ResumeLayout(False)
        XpSideEffects.ResumeLayout(False)
        DirectCast(Me.ilpSideEffects, System.ComponentModel.ISupportInitialize).EndInit()
        ilpSideEffects.ResumeLayout(False)
        ilpSideEffects.PerformLayout()
        XpTiming.ResumeLayout(False)
        DirectCast(Me.ilpTiming, System.ComponentModel.ISupportInitialize).EndInit()
        ilpTiming.ResumeLayout(False)
        ilpTiming.PerformLayout()
        XpRadiating.ResumeLayout(False)
        DirectCast(Me.ilpRadiating, System.ComponentModel.ISupportInitialize).EndInit()
        ilpRadiating.ResumeLayout(False)
        ilpRadiating.PerformLayout()
        XpQuality.ResumeLayout(False)
        DirectCast(Me.ilpQuality, System.ComponentModel.ISupportInitialize).EndInit()
        ilpQuality.ResumeLayout(False)
        ilpQuality.PerformLayout()
        XpProvocative.ResumeLayout(False)
        DirectCast(Me.ilpProvocative, System.ComponentModel.ISupportInitialize).EndInit()
        ilpProvocative.ResumeLayout(False)
        ilpProvocative.PerformLayout()
        XpPallative.ResumeLayout(False)
        DirectCast(Me.ilpPallative, System.ComponentModel.ISupportInitialize).EndInit()
        ilpPallative.ResumeLayout(False)
        ilpPallative.PerformLayout()
        XpOnset.ResumeLayout(False)
        DirectCast(Me.ilpOnset, System.ComponentModel.ISupportInitialize).EndInit()
        ilpOnset.ResumeLayout(False)
        ilpOnset.PerformLayout()
        xpSpecifics.ResumeLayout(False)
        DirectCast(Me.ilpSpecifics, System.ComponentModel.ISupportInitialize).EndInit()
        ilpSpecifics.ResumeLayout(False)
        ilpSpecifics.PerformLayout()
        SwPanel1.ResumeLayout(False)
        SwPanel1.PerformLayout()
        SwPanel4.ResumeLayout(False)
        SwPanel2.ResumeLayout(False)
        SwPanel9.ResumeLayout(False)
        pnlOverallPain.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
