' Stand-in for the maker's framework: the standard form that loads, saves and erases one row of ZTableName (Melralin.Solutions.swfrmStandardSave.swfrmStandardSave).
Imports System.Data.SqlClient
Imports Melralin.Solutions.globals
Imports Melralin.Solutions.swWindowControls

Namespace Melralin.Solutions.swfrmStandardSave
    Public Class swfrmStandardSave
        Inherits Global.Melralin.Solutions.swfrmStandard.swfrmStandard

        Protected WithEvents swButtonSave As Global.Melralin.Solutions.swWindowControls.swButtonSave

        Public Sub New()
            swButtonSave = New Global.Melralin.Solutions.swWindowControls.swButtonSave With {.Name = "swButtonSave", .Text = "&Save", .Location = New Point(8, 88), .Size = New Size(64, 72)}
            pnlStandard.Controls.Add(swButtonSave)
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            Dim dataControls As List(Of Control) = DataControlList()
            Using dr As SqlDataReader = KeyCommand("select * from " & ZTableName, dataControls, New List(Of Object)).ExecuteReader()
                bNew = Not dr.Read()
                If Not bNew Then
                    For Each c As Control In dataControls
                        Dim v As Object = dr(ColumnOf(c))
                        If TypeOf c Is CheckBox OrElse TypeOf c Is RadioButton Then
                            CObj(c).Checked = Not IsDBNull(v) AndAlso sNullToEmpty(v) = SaveValue(c)
                        ElseIf TypeOf c Is DateTimePicker Then
                            CType(c, DateTimePicker).Checked = Not IsDBNull(v)
                            If Not IsDBNull(v) Then CType(c, swDateTimePicker).Value = CDate(v)
                        ElseIf Not CObj(c).ZIsKey Then
                            c.Text = sNullToEmpty(v)
                        End If
                    Next
                End If
            End Using
            MyBase.OnLoad(e)
        End Sub

        Private Sub swButtonSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles swButtonSave.Click
            If Not ValidateForm() Then Return
            Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For Each c As Control In DataControlList()
                Dim column As String = ColumnOf(c)
                If TypeOf c Is RadioButton Then
                    If Not values.ContainsKey(column) Then values(column) = DBNull.Value
                    If CType(c, RadioButton).Checked Then values(column) = SaveValue(c)
                ElseIf TypeOf c Is CheckBox Then
                    values(column) = If(CType(c, CheckBox).Checked, CObj(SaveValue(c)), DBNull.Value)
                ElseIf TypeOf c Is DateTimePicker Then
                    values(column) = If(CType(c, DateTimePicker).Checked, CObj(CType(c, DateTimePicker).Value), DBNull.Value)
                Else
                    values(column) = If(c.Text = "", DBNull.Value, CObj(c.Text))
                End If
            Next
            Dim params As New List(Of Object), columns As New List(Of String), marks As New List(Of String)
            For Each column As String In values.Keys
                params.Add(values(column))
                columns.Add(column)
                marks.Add("@p" & (params.Count - 1))
            Next
            If bNew Then
                NewCommand("insert into " & ZTableName & " (" & String.Join(", ", columns) & ") values (" & String.Join(", ", marks) & ")", params.ToArray()).ExecuteNonQuery()
            Else
                Dim sets As New List(Of String)
                For i As Integer = 0 To columns.Count - 1
                    sets.Add(columns(i) & " = " & marks(i))
                Next
                KeyCommand("update " & ZTableName & " set " & String.Join(", ", sets), DataControlList(), params).ExecuteNonQuery()
            End If
            bNew = False
        End Sub

        Public Function FormDataErase() As Boolean
            Dim dataControls As List(Of Control) = DataControlList()
            KeyCommand("delete from " & ZTableName, dataControls, New List(Of Object)).ExecuteNonQuery()
            For Each c As Control In dataControls
                If CObj(c).ZIsKey Then Continue For
                If TypeOf c Is CheckBox OrElse TypeOf c Is RadioButton OrElse TypeOf c Is DateTimePicker Then
                    CObj(c).Checked = False
                Else
                    If TypeOf c Is ComboBox Then CType(c, ComboBox).SelectedIndex = -1
                    c.Text = ""
                End If
            Next
            bNew = True
            Return EraseFormData()
        End Function

        Public Sub PassOverTabPages()
            PassOver(Me)
        End Sub

        Private Sub PassOver(ByVal parent As Control)
            For Each c As Control In parent.Controls
                Dim tabs As TabControl = TryCast(c, TabControl)
                If tabs Is Nothing Then
                    PassOver(c)
                Else
                    For i As Integer = 0 To tabs.TabPages.Count - 1
                        tabs.SelectedIndex = i
                        PassOver(tabs.TabPages(i))
                    Next
                    tabs.SelectedIndex = 0
                End If
            Next
        End Sub

        ' The command text followed by "where key = @pN and ..." for the controls with ZIsKey; params already holds @p0.. .
        Private Function KeyCommand(ByVal sql As String, ByVal dataControls As List(Of Control), ByVal params As List(Of Object)) As SqlCommand
            Dim conditions As New List(Of String)
            For Each c As Control In dataControls
                If CObj(c).ZIsKey Then
                    conditions.Add(ColumnOf(c) & " = @p" & params.Count)
                    params.Add(c.Text)
                End If
            Next
            Return NewCommand(sql & " where " & String.Join(" and ", conditions), params.ToArray())
        End Function

        Private Function DataControlList() As List(Of Control)
            Return AllControls(Me).FindAll(Function(c) ColumnOf(c) <> "")
        End Function

        Private Shared Function ColumnOf(ByVal c As Control) As String
            If TypeOf c Is swTextBox OrElse TypeOf c Is swComboBox OrElse TypeOf c Is swCheckBox OrElse TypeOf c Is swRadioButton OrElse TypeOf c Is swDateTimePicker Then
                Return CStr(CObj(c).ZColumnName) & ""
            End If
            Return ""
        End Function

        Private Shared Function SaveValue(ByVal c As Control) As String
            Dim v As String = CStr(CObj(c).ZSaveValue) & ""
            Return If(v = "", c.Text, v)
        End Function
    End Class
End Namespace
