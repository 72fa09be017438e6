' Stand-in for the maker's framework: the globals module (Melralin.Solutions.globals.swGlobals).
Imports System.Data.SqlClient

Namespace Melralin.Solutions.globals
    Public Module swGlobals
        Public gDBConnection1 As SqlConnection
        Public gDBConnection2 As SqlConnection
        Public gPMPVersion As Boolean
        Public gSortCustomComplaints As Boolean
        Public gCheckedColor1 As Color
        Public gCheckedColor2 As Color
        Public gCheckedColor3 As Color
        Public gSystemReadOnly As Boolean
        Public gTimeOffset As Integer
        Public gLastCopyVisitId As Integer
        Public gEraseScreenAllowed As Boolean
        Public gExpandNotesText As Boolean
        Public Const WM_VSCROLL As Integer = &H115
        Private Const SB_TOP As Integer = 6

        Public Function sNullToEmpty(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return CStr(value)
        End Function

        Public Function dtNullToEmpty(ByVal value As Object) As Date
            If value Is Nothing OrElse IsDBNull(value) Then Return Date.MinValue
            Return CDate(value)
        End Function

        Public Function intNullToEmpty(ByVal value As Object) As Integer
            If value Is Nothing OrElse IsDBNull(value) Then Return 0
            Return CInt(value)
        End Function

        Public Function FixQuotesForSql(ByVal text As String) As String
            Return If(text, "").Replace("'", "''")
        End Function

        Public Sub GlobalErrorHandler(ByVal ex As Exception)
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub

        ''' <summary>
        ''' In this stub, only WM_VSCROLL with SB_TOP sent to a scrollable control does anything: it
        ''' moves the control's scroll position to the top and keeps the horizontal offset by
        ''' negating the negative X that AutoScrollPosition reports. Every call returns 0. The
        ''' Windows SendMessage API instead hands every message to the window's procedure and
        ''' returns that procedure's result.
        ''' </summary>
        Public Function SendMessage(ByVal hWnd As Integer, ByVal msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
            Dim target As ScrollableControl = TryCast(Control.FromHandle(New IntPtr(hWnd)), ScrollableControl)
            If msg = WM_VSCROLL AndAlso wParam = SB_TOP AndAlso target IsNot Nothing Then
                target.AutoScrollPosition = New Point(-target.AutoScrollPosition.X, 0)
            End If
            Return 0
        End Function

        Public Sub AuditInsert(ByVal screenId As Integer, ByVal patientId As Integer, ByVal caseId As Integer, ByVal visitId As Integer, ByVal auditText As String, ByVal oldText As String, ByVal tableName As String, ByVal action As String, ByVal typeCode As String)
            NewCommand("insert into audit_log (screen_id, patient_id, case_id, visit_id, audit_text, old_text, table_name, action, type_code)" _
                & " values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8)", screenId, patientId, caseId, visitId, auditText, oldText, tableName, action, typeCode).ExecuteNonQuery()
        End Sub

        Public Function GetKey(ByVal tableName As String, ByVal columnName As String) As Integer
            Return CInt(NewCommand("select coalesce(max(" & columnName & "), 0) + 1 from " & tableName).ExecuteScalar())
        End Function

        Public Sub SetBalloonStyle(ByVal tip As ToolTip)
            tip.IsBalloon = True
        End Sub

        ' A command on gDBConnection1 (opened when closed) with the values as parameters @p0, @p1, ...
        Friend Function NewCommand(ByVal sql As String, ByVal ParamArray values() As Object) As SqlCommand
            If gDBConnection1.State = ConnectionState.Closed Then gDBConnection1.Open()
            Dim cmd As New SqlCommand(sql, gDBConnection1)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            Return cmd
        End Function
    End Module
End Namespace
