' Builds the complaint entry form. It allocates the empty lists the form works with, runs designer
' setup, and loads image-area option rows into dsSubjectiveOptions from the shared connection. It
' then stores the patient, case, visit, complaint and origin ids, and sets up the tabs in one of
' two ways depending on whether a complaint id above zero was passed. Last, it sets checked
' colours and initialized flags on the radio buttons, check boxes and combo boxes. Dispose
' releases the designer component list before handing off to the base form.
Partial Public Class Complaints
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' pnImageAreaId is used only when pnComplaintId is above zero; the other ids are always stored
    ''' in fields.
    ''' </summary>
    Public Sub New(ByVal pnPatientId As Integer, ByVal pnCaseId As Integer, ByVal pnVisitId As Integer, ByVal pnOrigin As Integer, ByVal pnImageAreaId As Integer, ByVal pnComplaintId As Integer)
        MyBase.New()
        ' Every collection starts empty for each new form, and each detail category gets a pair of
        ' lists: one for text and one with an Id suffix.
        ImageLocations = New ArrayList()
        ImageSelectedColor = New ArrayList()
        ImageAreaId = New ArrayList()
        ImageAreaDescription = New ArrayList()
        ImageAreaLocations = New ArrayList()
        ImageAreaDefaultLocation = New ArrayList()
        ImageAreaBodySide = New ArrayList()
        ImageShape = New ArrayList()
        PallativeDetail = New ArrayList()
        ProvocativeDetail = New ArrayList()
        SpecificsDetail = New ArrayList()
        QualityDetail = New ArrayList()
        RadiatingDetail = New ArrayList()
        TimingDetail = New ArrayList()
        SiteDetail = New ArrayList()
        SideEffectsDetail = New ArrayList()
        PallativeDetailId = New ArrayList()
        ProvocativeDetailId = New ArrayList()
        SpecificsDetailId = New ArrayList()
        QualityDetailId = New ArrayList()
        RadiatingDetailId = New ArrayList()
        TimingDetailId = New ArrayList()
        SiteDetailId = New ArrayList()
        SideEffectsDetailId = New ArrayList()
        BalloonSet = False
        SelectedCoordinatePoints = New ArrayList()
        SelectedCoordinateShapes = New ArrayList()
        SelectedCoordinateColor = New ArrayList()
        SelectedComplaintId = New ArrayList()

        'This call is required by the Windows Form Designer.

        InitializeComponent()
        Me.ShowInTaskbar = False
        ' The three tables are joined on option_id and option_type_id, and rows come back sorted
        ' by sequence_no, so the filled table is in that sequence order.
        Dim sqlOptions As String = "select b.image_areas_id, d.option_type, d.description, b.option_type_id, b.option_id" _
            & " from image_areas_options_types b, image_areas_options c, image_option_types d" _
            & " where b.option_id = c.option_id and b.option_type_id = d.option_type_id order by b.sequence_no"
        Dim daOptions As New SqlClient.SqlDataAdapter(sqlOptions, Melralin.Solutions.globals.swGlobals.gDBConnection1)
        ' SqlDataAdapter.Fill opens the connection if it is closed, restores that state
        ' afterwards, and adds the rows under the table name image_areas_options_types.
        daOptions.Fill(dsSubjectiveOptions, "image_areas_options_types")

        'Add any initialization after the InitializeComponent() call

        _patientId = pnPatientId
        _caseId = pnCaseId
        _visitId = pnVisitId
        _ComplaintId = pnComplaintId
        _Origin = pnOrigin


        ' For an existing complaint the first tab is removed and the form opens on TabPage2 with
        ' save shown and the up/down buttons hidden; InitializeImage and Populate are not called
        ' on this path.
        If pnComplaintId > 0 Then
            SwTabControl1.TabPages.Remove(TabPage1)
            _ComplaintId = pnComplaintId
            CurrentImageAreaId = pnImageAreaId
            TabPage2.Enabled = True
            TabPage1.Enabled = False
            pbSave.Visible = True
            btnDown.Visible = False
            btnUp.Visible = False
            SwTabControl1.SelectedTab = TabPage2
            TabPage2.Focus()
        Else
            'Must initialise image etc as per original load code
            InitializeImage()
            ' For a new complaint (id zero or less), the detail tab starts disabled and save,
            ' scroll and copy buttons are hidden.
            pbSave.Visible = False
            TabPage2.Enabled = False
            btnScrollDown.Visible = False
            btnScrollUp.Visible = False
            btnCopyDetails.Visible = False
            Call Populate(1)

        End If

        ' The severity group uses three values: 1 for mild, 2 for the middle three and 3 for
        ' severe. Location and frequency buttons all use 2.
        ColorCheckedControls = True
        rbLocLeft.ZCheckedColor = 2
        rbLocRight.ZCheckedColor = 2
        rbLocBilateral.ZCheckedColor = 2
        rbLocCenter.ZCheckedColor = 2
        rbLocLeft.bInitialized = True
        rbLocRight.bInitialized = True
        rbLocBilateral.bInitialized = True
        rbLocCenter.bInitialized = True
        rbSevMild.ZCheckedColor = 1
        rbSevMildMod.ZCheckedColor = 2
        rbSevModerate.ZCheckedColor = 2
        rbSevModerateSev.ZCheckedColor = 2
        rbSevSevere.ZCheckedColor = 3
        rbSevMild.bInitialized = True
        rbSevModerate.bInitialized = True
        rbSevSevere.bInitialized = True
        rbSevMildMod.bInitialized = True
        rbSevModerateSev.bInitialized = True
        rbConstant.ZCheckedColor = 2
        rbFrequent.ZCheckedColor = 2
        rbIntermittent.ZCheckedColor = 2
        rbOccasional.ZCheckedColor = 2
        rbConstant.bInitialized = True
        rbFrequent.bInitialized = True
        rbIntermittent.bInitialized = True
        rbOccasional.bInitialized = True

        cmbPainType.LoadComboBox()
        cmbBodySide.LoadComboBox()

        cbAfterAccident.ZCheckedColor = 1
        cbTimeOfAccident.ZCheckedColor = 1


    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True, but the base Dispose runs
        ' in both cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

#End Region

End Class
