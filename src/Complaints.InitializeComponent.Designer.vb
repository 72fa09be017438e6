Imports Melralin.Solutions.swWindowControls
Imports C1.Win.C1FlexGrid
Imports System.Data.SqlClient


Partial Public Class Complaints
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Complaints))
        Me.ImageMap1 = New melralin.solutions.ImageMap.Controls.ImageMap
        Me.fgComplaints = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.pbEdit = New Melralin.Solutions.swWindowControls.swButton
        Me.pbRemove = New Melralin.Solutions.swWindowControls.swButton
        Me.SwLabel1 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwTabControl1 = New Melralin.Solutions.swWindowControls.swTabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.pbExpandContract = New Melralin.Solutions.swWindowControls.swButton
        Me.fgLegend = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.fgOtherComplaints = New C1.Win.C1FlexGrid.C1FlexGrid
        Me.pbAddOtherConditions = New Melralin.Solutions.swWindowControls.swButton
        Me.txtOtherConditions = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.XpPanelGroup1 = New UIComponents.XPPanelGroup
        Me.XpSideEffects = New UIComponents.XPPanel(272)
        Me.ilpSideEffects = New UIComponents.ItemLayoutPanel
        Me.txtSideEffectsComments2 = New Melralin.Solutions.swWindowControls.swTextBox
        Me.cbSid20 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSid19 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSid18 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSid17 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSid16 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSid15 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSid14 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSid13 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSid12 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSid11 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSid10 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSid9 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSid8 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSid7 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSid6 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSid5 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSid4 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSid3 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSid2 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSid1 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.XpTiming = New UIComponents.XPPanel(272)
        Me.ilpTiming = New UIComponents.ItemLayoutPanel
        Me.txtTimingComments = New Melralin.Solutions.swWindowControls.swTextBox
        Me.cbTim20 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTim19 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTim18 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTim17 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTim16 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTim15 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTim14 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTim13 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTim12 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTim11 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTim10 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTim9 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTim8 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTim7 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTim6 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTim5 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTim4 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTim3 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTim2 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTim1 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.XpRadiating = New UIComponents.XPPanel(272)
        Me.ilpRadiating = New UIComponents.ItemLayoutPanel
        Me.txtRadiatingComments = New Melralin.Solutions.swWindowControls.swTextBox
        Me.cbRad20 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbRad19 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbRad18 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbRad17 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbRad16 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbRad15 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbRad14 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbRad13 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbRad12 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbRad11 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbRad10 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbRad9 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbRad8 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbRad7 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbRad6 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbRad5 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbRad4 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbRad3 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbRad2 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbRad1 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.XpQuality = New UIComponents.XPPanel(272)
        Me.ilpQuality = New UIComponents.ItemLayoutPanel
        Me.txtQualityComments = New Melralin.Solutions.swWindowControls.swTextBox
        Me.cbQua20 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbQua19 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbQua18 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbQua17 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbQua16 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbQua15 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbQua14 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbQua13 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbQua12 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbQua11 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbQua10 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbQua9 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbQua8 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbQua7 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbQua6 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbQua5 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbQua4 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbQua3 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbQua2 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbQua1 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.XpProvocative = New UIComponents.XPPanel(272)
        Me.ilpProvocative = New UIComponents.ItemLayoutPanel
        Me.txtProvocativeComments = New Melralin.Solutions.swWindowControls.swTextBox
        Me.cbPro20 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPro19 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPro18 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPro17 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPro16 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPro15 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPro14 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPro13 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPro12 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPro11 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPro10 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPro9 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPro8 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPro7 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPro6 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPro5 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPro4 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPro3 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPro2 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPro1 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.XpPallative = New UIComponents.XPPanel(272)
        Me.ilpPallative = New UIComponents.ItemLayoutPanel
        Me.txtPallativeComments = New Melralin.Solutions.swWindowControls.swTextBox
        Me.cbPal20 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPal19 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPal18 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPal17 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPal16 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPal15 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPal14 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPal13 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPal12 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPal11 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPal10 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPal9 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPal8 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPal7 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPal6 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPal5 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPal4 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPal3 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPal2 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbPal1 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.XpOnset = New UIComponents.XPPanel(168)
        Me.ilpOnset = New UIComponents.ItemLayoutPanel
        Me.cbAfterAccident = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbTimeOfAccident = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.txtOnsetComments = New Melralin.Solutions.swWindowControls.swTextBox
        Me.dtpOnset = New Melralin.Solutions.swWindowControls.swDateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.xpSpecifics = New UIComponents.XPPanel(272)
        Me.ilpSpecifics = New UIComponents.ItemLayoutPanel
        Me.txtSpecificsComments = New Melralin.Solutions.swWindowControls.swTextBox
        Me.cbSpe20 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSpe19 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSpe18 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSpe17 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSpe16 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSpe15 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSpe14 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSpe13 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSpe12 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSpe11 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSpe10 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSpe9 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSpe8 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSpe7 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSpe6 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSpe5 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSpe4 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSpe3 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSpe2 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.cbSpe1 = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwPanel1 = New Melralin.Solutions.swWindowControls.swPanel
        Me.txtOverallComments = New Melralin.Solutions.swWindowControls.swTextBox
        Me.cmbBodySide = New Melralin.Solutions.swWindowControls.swComboBox
        Me.cbNewCondition = New Melralin.Solutions.swWindowControls.swCheckBox
        Me.SwPanel4 = New Melralin.Solutions.swWindowControls.swPanel
        Me.rbConstant = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbFrequent = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbIntermittent = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbOccasional = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwLabel6 = New Melralin.Solutions.swWindowControls.swLabel
        Me.cmbPainType = New Melralin.Solutions.swWindowControls.swComboBox
        Me.lblAreaClicked = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel5 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwPanel2 = New Melralin.Solutions.swWindowControls.swPanel
        Me.rbLocCenter = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbLocBilateral = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbLocLeft = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbLocRight = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwLabel4 = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwPanel9 = New Melralin.Solutions.swWindowControls.swPanel
        Me.rbSevSevere = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbSevModerateSev = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbSevMildMod = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbSevMild = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rbSevModerate = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.SwLabel3 = New Melralin.Solutions.swWindowControls.swLabel
        Me.lblHeadache = New Melralin.Solutions.swWindowControls.swLabel
        Me.SwLabel2 = New Melralin.Solutions.swWindowControls.swLabel
        Me.pnlOverallPain = New Melralin.Solutions.swWindowControls.swPanel
        Me.SwPanel3 = New Melralin.Solutions.swWindowControls.swPanel
        Me.SwPanel5 = New Melralin.Solutions.swWindowControls.swPanel
        Me.SwPanel11 = New Melralin.Solutions.swWindowControls.swPanel
        Me.rb8 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rb10 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rb9 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rb4 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rb7 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rb6 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rb5 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rb1 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rb2 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rb0 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.rb3 = New Melralin.Solutions.swWindowControls.swRadioButton
        Me.ImageSet1 = New UIComponents.ImageSet
        Me.pbSave = New Melralin.Solutions.swWindowControls.swButtonSave
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnDown = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.btnUp = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.btnScrollDown = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.btnScrollUp = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.btnCopyDetails = New Melralin.Solutions.swWindowControls.swButtonGeneric
        Me.pnlStandard.SuspendLayout()
        CType(Me.myDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgComplaints, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SwTabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.fgLegend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fgOtherComplaints, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.XpPanelGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XpPanelGroup1.SuspendLayout()
        Me.XpSideEffects.SuspendLayout()
        CType(Me.ilpSideEffects, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ilpSideEffects.SuspendLayout()
        Me.XpTiming.SuspendLayout()
        CType(Me.ilpTiming, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ilpTiming.SuspendLayout()
        Me.XpRadiating.SuspendLayout()
        CType(Me.ilpRadiating, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ilpRadiating.SuspendLayout()
        Me.XpQuality.SuspendLayout()
        CType(Me.ilpQuality, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ilpQuality.SuspendLayout()
        Me.XpProvocative.SuspendLayout()
        CType(Me.ilpProvocative, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ilpProvocative.SuspendLayout()
        Me.XpPallative.SuspendLayout()
        CType(Me.ilpPallative, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ilpPallative.SuspendLayout()
        Me.XpOnset.SuspendLayout()
        CType(Me.ilpOnset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ilpOnset.SuspendLayout()
        Me.xpSpecifics.SuspendLayout()
        CType(Me.ilpSpecifics, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ilpSpecifics.SuspendLayout()
        Me.SwPanel1.SuspendLayout()
        Me.SwPanel4.SuspendLayout()
        Me.SwPanel2.SuspendLayout()
        Me.SwPanel9.SuspendLayout()
        Me.pnlOverallPain.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlStandard
        '
        Me.pnlStandard.Controls.Add(Me.btnCopyDetails)
        Me.pnlStandard.Controls.Add(Me.btnScrollDown)
        Me.pnlStandard.Controls.Add(Me.btnScrollUp)
        Me.pnlStandard.Controls.Add(Me.btnDown)
        Me.pnlStandard.Controls.Add(Me.btnUp)
        Me.pnlStandard.Controls.Add(Me.pbSave)
        Me.pnlStandard.Size = New System.Drawing.Size(80, 728)
        Me.pnlStandard.Controls.SetChildIndex(Me.pbSave, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.swButtonClose, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnUp, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnDown, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnScrollUp, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnScrollDown, 0)
        Me.pnlStandard.Controls.SetChildIndex(Me.btnCopyDetails, 0)
        '
        'swButtonClose
        '
        Me.swButtonClose.DialogResult = System.Windows.Forms.DialogResult.None
        '
        'ImageMap1
        '
        Me.ImageMap1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ImageMap1.Image = CType(resources.GetObject("ImageMap1.Image"), System.Drawing.Image)
        Me.ImageMap1.Location = New System.Drawing.Point(0, 0)
        Me.ImageMap1.Name = "ImageMap1"
        Me.ImageMap1.Size = New System.Drawing.Size(928, 576)
        Me.ImageMap1.TabIndex = 2
        '
        'fgComplaints
        '
        Me.fgComplaints.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.fgComplaints.AllowEditing = False
        Me.fgComplaints.AllowSorting = C1.Win.C1FlexGrid.AllowSortingEnum.None
        Me.fgComplaints.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.fgComplaints.ColumnInfo = resources.GetString("fgComplaints.ColumnInfo")
        Me.fgComplaints.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
        Me.fgComplaints.Location = New System.Drawing.Point(0, 584)
        Me.fgComplaints.Name = "fgComplaints"
        Me.fgComplaints.Rows.Count = 2
        Me.fgComplaints.Rows.DefaultSize = 23
        Me.fgComplaints.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Cell
        Me.fgComplaints.Size = New System.Drawing.Size(784, 112)
        Me.fgComplaints.StyleInfo = resources.GetString("fgComplaints.StyleInfo")
        Me.fgComplaints.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.fgComplaints, "Text")
        '
        'pbEdit
        '
        Me.pbEdit.Location = New System.Drawing.Point(792, 584)
        Me.pbEdit.Name = "pbEdit"
        Me.pbEdit.Size = New System.Drawing.Size(128, 48)
        Me.pbEdit.TabIndex = 4
        Me.pbEdit.Text = "Edit"
        Me.pbEdit.ZControlId = 0
        '
        'pbRemove
        '
        Me.pbRemove.Location = New System.Drawing.Point(792, 640)
        Me.pbRemove.Name = "pbRemove"
        Me.pbRemove.Size = New System.Drawing.Size(128, 48)
        Me.pbRemove.TabIndex = 5
        Me.pbRemove.Text = "Remove"
        Me.pbRemove.ZControlId = 0
        '
        'SwLabel1
        '
        Me.SwLabel1.BackColor = System.Drawing.Color.White
        Me.SwLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SwLabel1.Location = New System.Drawing.Point(0, 552)
        Me.SwLabel1.Name = "SwLabel1"
        Me.SwLabel1.Size = New System.Drawing.Size(184, 23)
        Me.SwLabel1.TabIndex = 6
        Me.SwLabel1.Text = "Complaints"
        Me.SwLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SwLabel1.ZControlId = 0
        '
        'SwTabControl1
        '
        Me.SwTabControl1.Controls.Add(Me.TabPage1)
        Me.SwTabControl1.Controls.Add(Me.TabPage2)
        Me.SwTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SwTabControl1.DrawMode = System.Windows.Forms.TabDrawMode.OwnerDrawFixed
        Me.SwTabControl1.Location = New System.Drawing.Point(80, 0)
        Me.SwTabControl1.Name = "SwTabControl1"
        Me.SwTabControl1.SelectedIndex = 0
        Me.SwTabControl1.Size = New System.Drawing.Size(934, 728)
        Me.SwTabControl1.TabIndex = 7
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.pbExpandContract)
        Me.TabPage1.Controls.Add(Me.fgLegend)
        Me.TabPage1.Controls.Add(Me.fgOtherComplaints)
        Me.TabPage1.Controls.Add(Me.pbAddOtherConditions)
        Me.TabPage1.Controls.Add(Me.txtOtherConditions)
        Me.TabPage1.Controls.Add(Me.SwLabel1)
        Me.TabPage1.Controls.Add(Me.pbRemove)
        Me.TabPage1.Controls.Add(Me.pbEdit)
        Me.TabPage1.Controls.Add(Me.fgComplaints)
        Me.TabPage1.Controls.Add(Me.ImageMap1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(926, 697)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Complaints"
        '
        'pbExpandContract
        '
        Me.pbExpandContract.Location = New System.Drawing.Point(400, 528)
        Me.pbExpandContract.Name = "pbExpandContract"
        Me.pbExpandContract.Size = New System.Drawing.Size(152, 33)
        Me.pbExpandContract.TabIndex = 21
        Me.pbExpandContract.Text = "Expand"
        Me.pbExpandContract.ZControlId = 0
        '
        'fgLegend
        '
        Me.fgLegend.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.fgLegend.AllowEditing = False
        Me.fgLegend.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me.fgLegend.ColumnInfo = "2,1,0,0,0,130,Columns:0{Width:30;Style:""DataType:System.Int32;TextAlign:RightCen" & _
            "ter;ImageAlign:CenterCenter;"";}" & Global.Microsoft.VisualBasic.ChrW(9) & "1{Width:104;AllowEditing:False;Style:""DataType:System.S" & _
            "tring;TextAlign:LeftCenter;"";}" & Global.Microsoft.VisualBasic.ChrW(9) & ""
        Me.fgLegend.Enabled = False
        Me.fgLegend.ExtendLastCol = True
        Me.fgLegend.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgLegend.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.fgLegend.Location = New System.Drawing.Point(0, 16)
        Me.fgLegend.Name = "fgLegend"
        Me.fgLegend.Rows.Count = 0
        Me.fgLegend.Rows.DefaultSize = 28
        Me.fgLegend.Rows.Fixed = 0
        Me.fgLegend.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.fgLegend.Size = New System.Drawing.Size(136, 128)
        Me.fgLegend.StyleInfo = resources.GetString("fgLegend.StyleInfo")
        Me.fgLegend.TabIndex = 20
        '
        'fgOtherComplaints
        '
        Me.fgOtherComplaints.AllowDragging = C1.Win.C1FlexGrid.AllowDraggingEnum.None
        Me.fgOtherComplaints.AllowEditing = False
        Me.fgOtherComplaints.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.Flat
        Me.fgOtherComplaints.ColumnInfo = resources.GetString("fgOtherComplaints.ColumnInfo")
        Me.fgOtherComplaints.ExtendLastCol = True
        Me.fgOtherComplaints.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fgOtherComplaints.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Never
        Me.fgOtherComplaints.Location = New System.Drawing.Point(400, 146)
        Me.fgOtherComplaints.Name = "fgOtherComplaints"
        Me.fgOtherComplaints.Rows.Count = 0
        Me.fgOtherComplaints.Rows.DefaultSize = 28
        Me.fgOtherComplaints.Rows.Fixed = 0
        Me.fgOtherComplaints.SelectionMode = C1.Win.C1FlexGrid.SelectionModeEnum.Row
        Me.fgOtherComplaints.Size = New System.Drawing.Size(152, 376)
        Me.fgOtherComplaints.StyleInfo = resources.GetString("fgOtherComplaints.StyleInfo")
        Me.fgOtherComplaints.TabIndex = 19
        '
        'pbAddOtherConditions
        '
        Me.pbAddOtherConditions.Location = New System.Drawing.Point(568, 114)
        Me.pbAddOtherConditions.Name = "pbAddOtherConditions"
        Me.pbAddOtherConditions.Size = New System.Drawing.Size(48, 24)
        Me.pbAddOtherConditions.TabIndex = 10
        Me.pbAddOtherConditions.Text = "Add"
        Me.pbAddOtherConditions.ZControlId = 0
        '
        'txtOtherConditions
        '
        Me.txtOtherConditions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOtherConditions.Location = New System.Drawing.Point(344, 114)
        Me.txtOtherConditions.MaxLength = 100
        Me.txtOtherConditions.Name = "txtOtherConditions"
        Me.txtOtherConditions.Size = New System.Drawing.Size(224, 24)
        Me.txtOtherConditions.TabIndex = 9
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.XpPanelGroup1)
        Me.TabPage2.Controls.Add(Me.SwPanel1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(926, 697)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Details"
        '
        'XpPanelGroup1
        '
        Me.XpPanelGroup1.AutoScroll = True
        Me.XpPanelGroup1.BackColor = System.Drawing.Color.Transparent
        Me.XpPanelGroup1.Controls.Add(Me.XpSideEffects)
        Me.XpPanelGroup1.Controls.Add(Me.XpTiming)
        Me.XpPanelGroup1.Controls.Add(Me.XpRadiating)
        Me.XpPanelGroup1.Controls.Add(Me.XpQuality)
        Me.XpPanelGroup1.Controls.Add(Me.XpProvocative)
        Me.XpPanelGroup1.Controls.Add(Me.XpPallative)
        Me.XpPanelGroup1.Controls.Add(Me.XpOnset)
        Me.XpPanelGroup1.Controls.Add(Me.xpSpecifics)
        Me.XpPanelGroup1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpPanelGroup1.Location = New System.Drawing.Point(0, 192)
        Me.XpPanelGroup1.Name = "XpPanelGroup1"
        Me.XpPanelGroup1.PanelGradient = CType(resources.GetObject("XpPanelGroup1.PanelGradient"), UIComponents.GradientColor)
        Me.XpPanelGroup1.Size = New System.Drawing.Size(926, 505)
        Me.XpPanelGroup1.TabIndex = 1
        '
        'XpSideEffects
        '
        Me.XpSideEffects.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XpSideEffects.AnimationRate = 50
        Me.XpSideEffects.BackColor = System.Drawing.Color.Transparent
        Me.XpSideEffects.Caption = "Side Effects"
        Me.XpSideEffects.CaptionCornerType = UIComponents.CornerType.Bottom
        Me.XpSideEffects.CaptionGradient.End = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpSideEffects.CaptionGradient.Start = System.Drawing.Color.White
        Me.XpSideEffects.CaptionGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpSideEffects.CaptionUnderline = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpSideEffects.Controls.Add(Me.ilpSideEffects)
        Me.XpSideEffects.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XpSideEffects.ForeColor = System.Drawing.SystemColors.WindowText
        Me.XpSideEffects.HorzAlignment = System.Drawing.StringAlignment.Near
        Me.XpSideEffects.ImageItems.ImageSet = Nothing
        Me.XpSideEffects.Location = New System.Drawing.Point(8, 1864)
        Me.XpSideEffects.Name = "XpSideEffects"
        Me.XpSideEffects.PanelGradient.End = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpSideEffects.PanelGradient.Start = System.Drawing.Color.FromArgb(CType(CType(214, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.XpSideEffects.PanelGradientMode = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.XpSideEffects.Size = New System.Drawing.Size(893, 272)
        Me.XpSideEffects.TabIndex = 7
        Me.XpSideEffects.TextColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(93, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.XpSideEffects.TextHighlightColors.Foreground = System.Drawing.Color.FromArgb(CType(CType(66, Byte), Integer), CType(CType(142, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.XpSideEffects.VertAlignment = System.Drawing.StringAlignment.Center
        '
        'ilpSideEffects
        '
        Me.ilpSideEffects.AutoSize = True
        Me.ilpSideEffects.BackColor = System.Drawing.Color.Transparent
        Me.ilpSideEffects.BackgroundStyle = UIComponents.BackgroundStyle.Gradient
        Me.ilpSideEffects.Controls.Add(Me.txtSideEffectsComments2)
        Me.ilpSideEffects.Controls.Add(Me.cbSid20)
        Me.ilpSideEffects.Controls.Add(Me.cbSid19)
        Me.ilpSideEffects.Controls.Add(Me.cbSid18)
        Me.ilpSideEffects.Controls.Add(Me.cbSid17)
        Me.ilpSideEffects.Controls.Add(Me.cbSid16)
        Me.ilpSideEffects.Controls.Add(Me.cbSid15)
        Me.ilpSideEffects.Controls.Add(Me.cbSid14)
        Me.ilpSideEffects.Controls.Add(Me.cbSid13)
        Me.ilpSideEffects.Controls.Add(Me.cbSid12)
        Me.ilpSideEffects.Controls.Add(Me.cbSid11)
        Me.ilpSideEffects.Controls.Add(Me.cbSid10)
        Me.ilpSideEffects.Controls.Add(Me.cbSid9)
        Me.ilpSideEffects.Controls.Add(Me.cbSid8)
        Me.ilpSideEffects.Controls.Add(Me.cbSid7)
        Me.ilpSideEffects.Controls.Add(Me.cbSid6)
        Me.ilpSideEffects.Controls.Add(Me.cbSid5)
        Me.ilpSideEffects.Controls.Add(Me.cbSid4)
        Me.ilpSideEffects.Controls.Add(Me.cbSid3)
        Me.ilpSideEffects.Controls.Add(Me.cbSid2)
        Me.ilpSideEffects.Controls.Add(Me.cbSid1)
        Me.ilpSideEffects.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ilpSideEffects.Location = New System.Drawing.Point(2, 35)
        Me.ilpSideEffects.Name = "ilpSideEffects"
        Me.ilpSideEffects.PanelGradient = CType(resources.GetObject("ilpSideEffects.PanelGradient"), UIComponents.GradientColor)
        Me.ilpSideEffects.Size = New System.Drawing.Size(889, 232)
        Me.ilpSideEffects.TabIndex = 1
        '
        'txtSideEffectsComments2
        '
        Me.txtSideEffectsComments2.BackColor = System.Drawing.Color.PapayaWhip
        Me.txtSideEffectsComments2.EnableSpellChecking = False
        Me.txtSideEffectsComments2.Location = New System.Drawing.Point(16, 168)
        Me.txtSideEffectsComments2.MaxLength = 500
        Me.txtSideEffectsComments2.Multiline = True
        Me.txtSideEffectsComments2.Name = "txtSideEffectsComments2"
        Me.txtSideEffectsComments2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSideEffectsComments2.Size = New System.Drawing.Size(856, 56)
        Me.txtSideEffectsComments2.TabIndex = 41
        Me.txtSideEffectsComments2.Z_Val_FieldReference = Nothing
        Me.txtSideEffectsComments2.Z_Val_MaskEdit = ""
        Me.txtSideEffectsComments2.Z_Val_RegExPattern = Melralin.Solutions.swWindowControls.swTextBox.RegularExpressionModes.None
        Me.txtSideEffectsComments2.Z_Val_Required = False
        Me.txtSideEffectsComments2.Z_Val_ShowErrorIcon = False
        Me.txtSideEffectsComments2.Z_Val_ValidationMode = Melralin.Solutions.swWindowControls.swTextBox.ValidationModes.None
        Me.txtSideEffectsComments2.Z_Val_ValidText = Nothing
        Me.txtSideEffectsComments2.ZColumnName = Nothing
        Me.txtSideEffectsComments2.ZControlId = 0
        Me.txtSideEffectsComments2.ZDataType = Nothing
        Me.txtSideEffectsComments2.ZIsKey = False
        Me.txtSideEffectsComments2.ZNotesMiscKey = False
        Me.txtSideEffectsComments2.ZScreenPartId = 38
        Me.txtSideEffectsComments2.ZTableName = Nothing
        '
        'cbSid20
        '
        Me.cbSid20.BackColor = System.Drawing.Color.Transparent
        Me.cbSid20.Location = New System.Drawing.Point(720, 136)
        Me.cbSid20.Name = "cbSid20"
        Me.cbSid20.Size = New System.Drawing.Size(168, 24)
        Me.cbSid20.TabIndex = 19
        Me.cbSid20.Text = "SwCheckBox16"
        Me.cbSid20.UseVisualStyleBackColor = False
        Me.cbSid20.Visible = False
        Me.cbSid20.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
        Me.cbSid20.ZColumnName = Nothing
        Me.cbSid20.ZControlId = 0
        Me.cbSid20.ZDatabaseValue = Nothing
        Me.cbSid20.ZIsKey = False
        Me.cbSid20.ZSaveValue = Nothing
        Me.cbSid20.ZTableName = Nothing
        '
        'cbSid19
        '
        Me.cbSid19.BackColor = System.Drawing.Color.Transparent
        Me.cbSid19.Location = New System.Drawing.Point(544, 136)
        Me.cbSid19.Name = "cbSid19"
        Me.cbSid19.Size = New System.Drawing.Size(168, 24)
        Me.cbSid19.TabIndex = 18
        Me.cbSid19.Text = "SwCheckBox17"
        Me.cbSid19.UseVisualStyleBackColor = False
        Me.cbSid19.Visible = False
        Me.cbSid19.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
        Me.cbSid19.ZColumnName = Nothing
        Me.cbSid19.ZControlId = 0
        Me.cbSid19.ZDatabaseValue = Nothing
        Me.cbSid19.ZIsKey = False
        Me.cbSid19.ZSaveValue = Nothing
        Me.cbSid19.ZTableName = Nothing
        '
        'cbSid18
        '
        Me.cbSid18.BackColor = System.Drawing.Color.Transparent
        Me.cbSid18.Location = New System.Drawing.Point(368, 136)
        Me.cbSid18.Name = "cbSid18"
        Me.cbSid18.Size = New System.Drawing.Size(168, 24)
        Me.cbSid18.TabIndex = 17
        Me.cbSid18.Text = "SwCheckBox18"
        Me.cbSid18.UseVisualStyleBackColor = False
        Me.cbSid18.Visible = False
        Me.cbSid18.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
        Me.cbSid18.ZColumnName = Nothing
        Me.cbSid18.ZControlId = 0
        Me.cbSid18.ZDatabaseValue = Nothing
        Me.cbSid18.ZIsKey = False
        Me.cbSid18.ZSaveValue = Nothing
        Me.cbSid18.ZTableName = Nothing
        '
        'cbSid17
        '
        Me.cbSid17.BackColor = System.Drawing.Color.Transparent
        Me.cbSid17.Location = New System.Drawing.Point(192, 136)
        Me.cbSid17.Name = "cbSid17"
        Me.cbSid17.Size = New System.Drawing.Size(168, 24)
        Me.cbSid17.TabIndex = 16
        Me.cbSid17.Text = "SwCheckBox19"
        Me.cbSid17.UseVisualStyleBackColor = False
        Me.cbSid17.Visible = False
        Me.cbSid17.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
        Me.cbSid17.ZColumnName = Nothing
        Me.cbSid17.ZControlId = 0
        Me.cbSid17.ZDatabaseValue = Nothing
        Me.cbSid17.ZIsKey = False
        Me.cbSid17.ZSaveValue = Nothing
        Me.cbSid17.ZTableName = Nothing
        '
        'cbSid16
        '
        Me.cbSid16.BackColor = System.Drawing.Color.Transparent
        Me.cbSid16.Location = New System.Drawing.Point(16, 136)
        Me.cbSid16.Name = "cbSid16"
        Me.cbSid16.Size = New System.Drawing.Size(168, 24)
        Me.cbSid16.TabIndex = 15
        Me.cbSid16.Text = "SwCheckBox20"
        Me.cbSid16.UseVisualStyleBackColor = False
        Me.cbSid16.Visible = False
        Me.cbSid16.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
        Me.cbSid16.ZColumnName = Nothing
        Me.cbSid16.ZControlId = 0
        Me.cbSid16.ZDatabaseValue = Nothing
        Me.cbSid16.ZIsKey = False
        Me.cbSid16.ZSaveValue = Nothing
        Me.cbSid16.ZTableName = Nothing
        '
        'cbSid15
        '
        Me.cbSid15.BackColor = System.Drawing.Color.Transparent
        Me.cbSid15.Location = New System.Drawing.Point(720, 96)
        Me.cbSid15.Name = "cbSid15"
        Me.cbSid15.Size = New System.Drawing.Size(168, 24)
        Me.cbSid15.TabIndex = 14
        Me.cbSid15.Text = "SwCheckBox11"
        Me.cbSid15.UseVisualStyleBackColor = False
        Me.cbSid15.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
        Me.cbSid15.ZColumnName = Nothing
        Me.cbSid15.ZControlId = 0
        Me.cbSid15.ZDatabaseValue = Nothing
        Me.cbSid15.ZIsKey = False
        Me.cbSid15.ZSaveValue = Nothing
        Me.cbSid15.ZTableName = Nothing
        '
        'cbSid14
        '
        Me.cbSid14.BackColor = System.Drawing.Color.Transparent
        Me.cbSid14.Location = New System.Drawing.Point(544, 96)
        Me.cbSid14.Name = "cbSid14"
        Me.cbSid14.Size = New System.Drawing.Size(168, 24)
        Me.cbSid14.TabIndex = 13
        Me.cbSid14.Text = "SwCheckBox12"
        Me.cbSid14.UseVisualStyleBackColor = False
        Me.cbSid14.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
        Me.cbSid14.ZColumnName = Nothing
        Me.cbSid14.ZControlId = 0
        Me.cbSid14.ZDatabaseValue = Nothing
        Me.cbSid14.ZIsKey = False
        Me.cbSid14.ZSaveValue = Nothing
        Me.cbSid14.ZTableName = Nothing
        '
        'cbSid13
        '
        Me.cbSid13.BackColor = System.Drawing.Color.Transparent
        Me.cbSid13.Location = New System.Drawing.Point(368, 96)
        Me.cbSid13.Name = "cbSid13"
        Me.cbSid13.Size = New System.Drawing.Size(168, 24)
        Me.cbSid13.TabIndex = 12
        Me.cbSid13.Text = "SwCheckBox13"
        Me.cbSid13.UseVisualStyleBackColor = False
        Me.cbSid13.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
        Me.cbSid13.ZColumnName = Nothing
        Me.cbSid13.ZControlId = 0
        Me.cbSid13.ZDatabaseValue = Nothing
        Me.cbSid13.ZIsKey = False
        Me.cbSid13.ZSaveValue = Nothing
        Me.cbSid13.ZTableName = Nothing
        '
        'cbSid12
        '
        Me.cbSid12.BackColor = System.Drawing.Color.Transparent
        Me.cbSid12.Location = New System.Drawing.Point(192, 96)
        Me.cbSid12.Name = "cbSid12"
        Me.cbSid12.Size = New System.Drawing.Size(168, 24)
        Me.cbSid12.TabIndex = 11
        Me.cbSid12.Text = "SwCheckBox14"
        Me.cbSid12.UseVisualStyleBackColor = False
        Me.cbSid12.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
        Me.cbSid12.ZColumnName = Nothing
        Me.cbSid12.ZControlId = 0
        Me.cbSid12.ZDatabaseValue = Nothing
        Me.cbSid12.ZIsKey = False
        Me.cbSid12.ZSaveValue = Nothing
        Me.cbSid12.ZTableName = Nothing
        '
        'cbSid11
        '
        Me.cbSid11.BackColor = System.Drawing.Color.Transparent
        Me.cbSid11.Location = New System.Drawing.Point(16, 96)
        Me.cbSid11.Name = "cbSid11"
        Me.cbSid11.Size = New System.Drawing.Size(168, 24)
        Me.cbSid11.TabIndex = 10
        Me.cbSid11.Text = "SwCheckBox15"
        Me.cbSid11.UseVisualStyleBackColor = False
        Me.cbSid11.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
        Me.cbSid11.ZColumnName = Nothing
        Me.cbSid11.ZControlId = 0
        Me.cbSid11.ZDatabaseValue = Nothing
        Me.cbSid11.ZIsKey = False
        Me.cbSid11.ZSaveValue = Nothing
        Me.cbSid11.ZTableName = Nothing
        '
        'cbSid10
        '
        Me.cbSid10.BackColor = System.Drawing.Color.Transparent
        Me.cbSid10.Location = New System.Drawing.Point(720, 56)
        Me.cbSid10.Name = "cbSid10"
        Me.cbSid10.Size = New System.Drawing.Size(168, 24)
        Me.cbSid10.TabIndex = 9
        Me.cbSid10.Text = "SwCheckBox6"
        Me.cbSid10.UseVisualStyleBackColor = False
        Me.cbSid10.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
        Me.cbSid10.ZColumnName = Nothing
        Me.cbSid10.ZControlId = 0
        Me.cbSid10.ZDatabaseValue = Nothing
        Me.cbSid10.ZIsKey = False
        Me.cbSid10.ZSaveValue = Nothing
        Me.cbSid10.ZTableName = Nothing
        '
        'cbSid9
        '
        Me.cbSid9.BackColor = System.Drawing.Color.Transparent
        Me.cbSid9.Location = New System.Drawing.Point(544, 56)
        Me.cbSid9.Name = "cbSid9"
        Me.cbSid9.Size = New System.Drawing.Size(168, 24)
        Me.cbSid9.TabIndex = 8
        Me.cbSid9.Text = "SwCheckBox7"
        Me.cbSid9.UseVisualStyleBackColor = False
        Me.cbSid9.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
        Me.cbSid9.ZColumnName = Nothing
        Me.cbSid9.ZControlId = 0
        Me.cbSid9.ZDatabaseValue = Nothing
        Me.cbSid9.ZIsKey = False
        Me.cbSid9.ZSaveValue = Nothing
        Me.cbSid9.ZTableName = Nothing
        '
        'cbSid8
        '
        Me.cbSid8.BackColor = System.Drawing.Color.Transparent
        Me.cbSid8.Location = New System.Drawing.Point(368, 56)
        Me.cbSid8.Name = "cbSid8"
        Me.cbSid8.Size = New System.Drawing.Size(168, 24)
        Me.cbSid8.TabIndex = 7
        Me.cbSid8.Text = "SwCheckBox8"
        Me.cbSid8.UseVisualStyleBackColor = False
        Me.cbSid8.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
        Me.cbSid8.ZColumnName = Nothing
        Me.cbSid8.ZControlId = 0
        Me.cbSid8.ZDatabaseValue = Nothing
        Me.cbSid8.ZIsKey = False
        Me.cbSid8.ZSaveValue = Nothing
        Me.cbSid8.ZTableName = Nothing
        '
        'cbSid7
        '
        Me.cbSid7.BackColor = System.Drawing.Color.Transparent
        Me.cbSid7.Location = New System.Drawing.Point(192, 56)
        Me.cbSid7.Name = "cbSid7"
        Me.cbSid7.Size = New System.Drawing.Size(168, 24)
        Me.cbSid7.TabIndex = 6
        Me.cbSid7.Text = "SwCheckBox9"
        Me.cbSid7.UseVisualStyleBackColor = False
        Me.cbSid7.ZCheckedColor = Melralin.Solutions.swWindowControls.swCheckBox.CheckedColors.Blue
        Me.cbSid7.ZColumnName = Nothing
        Me.cbSid7.ZControlId = 0
        Me.cbSid7.ZDatabaseValue = Nothing
        Me.cbSid7.ZIsKey = False
        Me.cbSid7.ZSaveValue = Nothing
        Me.cbSid7.ZTableName = Nothing
        '
        'cbSid6
        '
        Me.cbSid6.BackColor = System.Drawing.Color.Transparent
        Me.cbSid6.Location = New System.Drawing.Point(16, 56)
        Me.cbSid6.Name = "cbSid6"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
