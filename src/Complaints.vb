' Holds the state of a form built on swfrmStandard: untyped ArrayLists for image areas,
' per-category option details and their identifiers, and the current coordinate and complaint
' selections, plus case, patient and visit numbers and the WithEvents controls the form handles.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Windows.Forms
Imports Melralin.Solutions.swWindowControls
Imports C1.Win.C1FlexGrid

Partial Public Class Complaints
	Inherits Melralin.Solutions.swfrmStandard.swfrmStandard


#Region "Constants & Variables"
#Region "Component Arrays"
	''' <summary>
	''' These lists are declared without New, so each is Nothing until assigned, and calling Add or
	''' indexing one before then throws a NullReferenceException.
	''' </summary>
	Private ImageLocations As ArrayList
	Private ImageSelectedColor As ArrayList
	Private ImageAreaId As ArrayList
	Private ImageAreaDescription As ArrayList
	Private ImageAreaLocations As ArrayList
	Private ImageAreaDefaultLocation As ArrayList
	Private ImageAreaBodySide As ArrayList
	Private ImageShape As ArrayList
	''' <summary>
	''' Each detail category in this group has a matching list of the same name ending in Id,
	''' declared just below.
	''' </summary>
	Private PallativeDetail As ArrayList
	Private ProvocativeDetail As ArrayList
	Private SpecificsDetail As ArrayList
	Private QualityDetail As ArrayList
	Private RadiatingDetail As ArrayList
	Private TimingDetail As ArrayList
	Private SiteDetail As ArrayList
	Private SideEffectsDetail As ArrayList
	Private PallativeDetailId As ArrayList
	Private ProvocativeDetailId As ArrayList
	Private SpecificsDetailId As ArrayList
	Private QualityDetailId As ArrayList
	Private RadiatingDetailId As ArrayList
	Private TimingDetailId As ArrayList
	Private SiteDetailId As ArrayList
	Private SideEffectsDetailId As ArrayList
	''' <summary>
	''' Integer fields start at zero and BalloonSet at False, so zero is what these identifiers read
	''' before any assignment.
	''' </summary>
	Private _caseId As Integer
	Private _patientId As Integer
	Private _visitId As Integer
	Private CurrentImageAreaId As Integer
	Private _ComplaintId As Integer
	Private _VisibleColumns As Integer
	Private _Origin As Integer
	Private BalloonSet As Boolean
	''' <summary>
	''' A Const is fixed at compile time and substituted wherever it is used, so changing 25 takes
	''' effect only after a rebuild.
	''' </summary>
	Private Const MAX_COMPLAINTS As Integer = 25
	''' <summary>
	''' Like the lists above, these start as Nothing.
	''' </summary>
	Private SelectedCoordinatePoints As ArrayList
	Private SelectedCoordinateShapes As ArrayList
	Private SelectedCoordinateColor As ArrayList
	''' <summary>
	''' WithEvents lets methods bind to this button with Handles clauses, and assigning a new
	''' instance moves those bindings to it.
	''' </summary>
	Friend WithEvents pbExpandContract As swButton

	Friend WithEvents btnCopyDetails As swButtonGeneric
#End Region

#Region "Component Arrays"
	''' <summary>
	''' This list is also Nothing until assigned.
	''' </summary>
	Private SelectedComplaintId As ArrayList
#End Region
	''' <summary>
	''' One row per option check box (image_areas_id, option_type, Description, option_type_id,
	''' option_id), filled once by the constructor and filtered by LoadOptionTypes.
	''' </summary>
	Private dsSubjectiveOptions As New DataSet
#End Region

	Private components As System.ComponentModel.IContainer

#Region "Properties"
	''' <summary>
	''' VB resolves names without regard to case, so the lowercase melralin.solutions here names
	''' the same root namespace as the Melralin.Solutions imports above.
	''' </summary>
	Friend WithEvents ImageMap1 As melralin.solutions.ImageMap.Controls.ImageMap
	Friend WithEvents SwLabel1 As swLabel
	Friend WithEvents SwTabControl1 As swTabControl
	Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
	Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
	Friend WithEvents SwPanel1 As swPanel
	Friend WithEvents XpPanelGroup1 As UIComponents.XPPanelGroup
	Friend WithEvents ImageSet1 As UIComponents.ImageSet
	''' <summary>
	''' The radiating boxes run from 1 to 7 and the quality boxes shown here from 20 down to 5, each
	''' open to Handles clauses.
	''' </summary>
	Friend WithEvents cbRad7 As swCheckBox
	Friend WithEvents cbRad6 As swCheckBox
	Friend WithEvents cbRad5 As swCheckBox
	Friend WithEvents cbRad4 As swCheckBox
	Friend WithEvents cbRad3 As swCheckBox
	Friend WithEvents cbRad2 As swCheckBox
	Friend WithEvents cbRad1 As swCheckBox
	Friend WithEvents cbQua20 As swCheckBox
	Friend WithEvents cbQua19 As swCheckBox
	Friend WithEvents cbQua18 As swCheckBox
	Friend WithEvents cbQua17 As swCheckBox
	Friend WithEvents cbQua16 As swCheckBox
	Friend WithEvents cbQua15 As swCheckBox
	Friend WithEvents cbQua14 As swCheckBox
	Friend WithEvents cbQua13 As swCheckBox
	Friend WithEvents cbQua12 As swCheckBox
	Friend WithEvents cbQua11 As swCheckBox
	Friend WithEvents cbQua10 As swCheckBox
	Friend WithEvents cbQua9 As swCheckBox
	Friend WithEvents cbQua8 As swCheckBox
	Friend WithEvents cbQua7 As swCheckBox
	Friend WithEvents cbQua6 As swCheckBox
	Friend WithEvents cbQua5 As swCheckBox
#End Region

End Class
