' Shows one patient's visits for one case, newest first, and lets the user pick one, whose visit
' id is written to gLastCopyVisitId before the form closes. The list is filled when the form is
' built and again whenever LoadComplete runs, and a double-click acts like pressing Select.
Option Strict On
Option Explicit On 

Imports System.Data.SqlClient
Imports melralin.solutions.swdbhelper.dbHelper
Imports melralin.solutions.globals
Imports melralin.solutions.swfrmStandard

Public Class SelectVisit
    Inherits swfrmStandard

    Private _CaseId As Integer
    Private _PatientId As Integer

    Public Sub New(ByVal PatientId As Integer, ByVal CaseId As Integer)
        MyBase.New()

        _CaseId = CaseId
        _PatientId = PatientId

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' This must follow InitializeComponent, since it fills lvVisits.
        PopulateVisit()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Overrides Function LoadComplete(ByVal bnew As Boolean) As Boolean

        PopulateVisit()
        Return True

    End Function

    Public Sub PopulateVisit()

        Dim lvi As ListViewItem
        Dim dr As SqlDataReader

        ' Clearing first stops repeated calls from LoadComplete from duplicating rows.
        lvVisits.Items.Clear()

        Dim sSql As String = "select a.visit_id, a.visit_date, b.description, note_completed" _
            & " from visits a, visit_type b" _
            & " where a.visit_type_id = b.visit_type_id" _
            & " and a.patient_id = " & _PatientId.ToString & " and a.case_id = " & _CaseId.ToString
        ' Latest date comes first, and same-day visits are ordered by higher visit_id first.
        sSql = sSql & " order by 2 desc, 1 desc"
        dr = ExecuteReader(gDBConnection1, CommandType.Text, sSql)

        Try
            Do While dr.Read
                lvi = New ListViewItem(CStr(dr("visit_id")))
                lvi.SubItems.Add(CDate(dr("visit_date")).ToShortDateString)
                lvi.SubItems.Add(CStr(dr("Description")))

                lvVisits.AddRow(lvi)
            Loop
        Finally
            ' Closing in Finally frees the reader even if a cast fails mid-read.
            dr.Close()
        End Try

    End Sub

    Private Sub pbSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbSelect.Click
        ' With nothing selected, gLastCopyVisitId keeps its previous value and the form stays
        ' open.
        If lvVisits.SelectedIndices.Count = 0 Then Exit Sub
        ' Only the first selected row counts, and its first column holds the visit_id text set in
        ' PopulateVisit.
        gLastCopyVisitId = CInt(lvVisits.Items(lvVisits.SelectedIndices(0)).SubItems(0).Text)
        Me.Close()
    End Sub

    Private Sub lvVisits_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvVisits.DoubleClick
        pbSelect.PerformClick()
    End Sub

End Class
