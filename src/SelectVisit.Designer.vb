<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectVisit

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If

        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    Friend WithEvents lvVisits As melralin.solutions.swWindowControls.swListView
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pbSelect As melralin.solutions.swWindowControls.swButtonGeneric
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.lvVisits = New melralin.solutions.swWindowControls.swListView
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.pbSelect = New melralin.solutions.swWindowControls.swButtonGeneric
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.pbSelect)
        Me.pnlStandard.Size = New System.Drawing.Size(80, 411)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbSelect, 0)
        '
        'lvVisits
        '
        Me.lvVisits.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader10, Me.ColumnHeader11})
        Me.lvVisits.FullRowSelect = True
        Me.lvVisits.GridLines = True
        Me.lvVisits.HideSelection = False
        Me.lvVisits.Location = New System.Drawing.Point(86, 8)
        Me.lvVisits.MultiSelect = False
        Me.lvVisits.Name = "lvVisits"
        Me.lvVisits.Size = New System.Drawing.Size(567, 398)
        Me.lvVisits.TabIndex = 6
        Me.lvVisits.UseCompatibleStateImageBehavior = False
        Me.lvVisits.View = System.Windows.Forms.View.Details
        Me.lvVisits.ZAllowDelete = True
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "VisitId"
        Me.ColumnHeader8.Width = 0
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Date"
        Me.ColumnHeader10.Width = 103
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Reason"
        Me.ColumnHeader11.Width = 435
        '
        'pbSelect
        '
        Me.pbSelect.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.pbSelect.Location = New System.Drawing.Point(8, 173)
        Me.pbSelect.Name = "pbSelect"
        Me.pbSelect.Size = New System.Drawing.Size(64, 64)
        Me.pbSelect.TabIndex = 9
        Me.pbSelect.Text = "Select"
        Me.pbSelect.ZControlId = 0
        '
        'SelectVisit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 411)
        Me.Controls.Add(Me.lvVisits)
        Me.Name = "SelectVisit"
        Me.Text = "SelectVisit"
        Me.Controls.SetChildIndex(Me.pnlStandard, 0)
        Me.Controls.SetChildIndex(Me.lvVisits, 0)
        Me.pnlStandard.ResumeLayout(False)
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
