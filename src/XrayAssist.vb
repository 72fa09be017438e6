' Sets up the form for a single visit by writing the visit id into a text box, filling the
' cervical, thoracic and lumbar combo boxes, and colouring checked controls; Dispose frees
' designer components before the base form.
Option Strict Off
Imports melralin.solutions.globals.swglobals

Partial Public Class XrayAssist
    Inherits melralin.solutions.swfrmStandardSave.swfrmStandardSave

#Region " Windows Form Designer generated code "

    Public Sub New(ByVal VisitId As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.

        Me.txtVisitId.Text = VisitId.ToString

        ' These loads must follow InitializeComponent, because the combo boxes do not exist before
        ' it runs.
        Me.cmbCervCurvIntensity.LoadComboBox()
        Me.cmbCervListIntensity.LoadComboBox()
        Me.cmbCervScolApex.LoadComboBox()
        Me.cmbCervScolIntensity.LoadComboBox()
        Me.cmbLumbCurvIntensity.LoadComboBox()
        Me.cmbLumbListIntensity.LoadComboBox()
        Me.cmbLumbScolApex.LoadComboBox()
        Me.cmbLumbScolIntensity.LoadComboBox()
        Me.cmbThorCurvIntensity.LoadComboBox()
        Me.cmbThorListIntensity.LoadComboBox()
        Me.cmbThorScolApex.LoadComboBox()
        Me.cmbThorScolIntensity.LoadComboBox()
        Me.cmbLumbRoundIntensity.LoadComboBox()
        Me.cmbCervAltalgiaLoc.LoadComboBox()
        Me.cmbThorAltalgiaLoc.LoadComboBox()
        Me.cmbLumbAltalgiaLoc.LoadComboBox()

        Me.ColorCheckedControls = True

        ' The erase button stays visible unless the global flag turns it off.
        if not gEraseScreenAllowed then Me.pbEraseScreen.visible = false
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' The components container can be Nothing, so it is checked before disposal.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form is disposed on every call, whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub

#End Region

End Class
