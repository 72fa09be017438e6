' Test helpers: open the screens as the example host does, answer their dialogs, read the database.
Imports System.Data.SqlClient
Imports System.Reflection
Imports Melralin.Solutions.globals

Public Module Screens

    Private connected As Boolean

    ''' <summary>Opens the host's connections once, then builds and shows the screen the arguments name.</summary>
    Public Function Open(ByVal ParamArray args() As String) As Form
        Connect()
        Dim screen As Form = ExampleHost.Host.CreateScreen(args)
        screen.Show()
        Application.DoEvents()
        Return screen
    End Function

    Private Sub Connect()
        If Not connected Then ExampleHost.Host.OpenConnections() : connected = True
    End Sub

    Public Function Find(Of T As Control)(ByVal screen As Form, ByVal name As String) As T
        Return DirectCast(screen.Controls.Find(name, True)(0), T)
    End Function

    Public Sub Click(ByVal screen As Form, ByVal name As String)
        Find(Of Button)(screen, name).PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Calls a protected event method of a control, e.g. OnMouseClick, as a user action would.</summary>
    Public Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Answers the next dialogs in turn while an action runs: a message box gets the button named
    ''' ("Yes", "No", "OK"), any other dialog is handed to the action given. Returns the message texts.
    ''' </summary>
    Public Function Answering(ByVal action As Action, ByVal ParamArray answers() As Object) As List(Of String)
        Dim texts As New List(Of String)
        Dim pending As New Queue(Of Object)(answers)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If Not dialog.Modal OrElse pending.Count = 0 OrElse Not answered.Add(dialog) Then Continue For
                    Dim answer As Object = pending.Dequeue()
                    If dialog.GetType().Name = "MessageBoxForm" Then
                        texts.Add(CStr(dialog.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dialog)))
                        dialog.DialogResult = [Enum].Parse(GetType(DialogResult), CStr(answer))
                    Else
                        DirectCast(answer, Action(Of Form))(dialog)
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            timer.Stop()
        End Try
        Return texts
    End Function

    ''' <summary>A mouse click at (x, y) of the control, in the order Windows Forms raises its events.</summary>
    Public Sub ClickAt(ByVal target As Control, ByVal x As Integer, ByVal y As Integer)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)
        Raise(target, "OnMouseDown", e)
        Raise(target, "OnClick", e)
        Raise(target, "OnMouseClick", e)
        Raise(target, "OnMouseUp", e)
    End Sub

    Public Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Connect()
        Dim command As New SqlCommand(sql, gDBConnection2)
        For i As Integer = 0 To values.Length - 1
            command.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Dim table As New DataTable
        table.Load(command.ExecuteReader())
        Return table
    End Function

    Public Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Dim table As DataTable = Query(sql, values)
        Return If(table.Rows.Count = 0, Nothing, table.Rows(0)(0))
    End Function

    ''' <summary>Stores a complaint of case 1 with the given options (image_option_types ids) and returns its id.</summary>
    Public Function AddComplaint(ByVal patientId As Integer, ByVal visitId As Integer, ByVal areaId As Integer, ByVal sequenceNo As Integer, ByVal severity As String, ByVal ParamArray optionTypeIds() As Integer) As Integer
        Dim complaintId As Integer = CInt(Scalar("select coalesce(max(complaint_id), 0) + 1 from patient_complaints"))
        Query("insert into patient_complaints (complaint_id, patient_id, case_id, visit_id, image_areas_id, sequence_no, severity, overall_comments) values (@p0, @p1, 1, @p2, @p3, @p4, @p5, @p6)",
              complaintId, patientId, visitId, areaId, sequenceNo, severity, severity & " " & areaId)
        For Each optionTypeId As Integer In optionTypeIds
            Query("insert into patient_complaints_detail (complaint_id, option_id, option_type_id) values (@p0, @p1, @p2)", complaintId, areaId * 10 + optionTypeId \ 10, optionTypeId)
        Next
        Return complaintId
    End Function

    Public Sub AddVisit(ByVal visitId As Integer, ByVal patientId As Integer, ByVal caseId As Integer, ByVal visitDate As Date)
        Query("insert into visits (visit_id, patient_id, case_id, visit_type_id, visit_date) values (@p0, @p1, @p2, 1, @p3)", visitId, patientId, caseId, visitDate)
    End Sub

End Module
