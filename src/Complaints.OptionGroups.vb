' Fills the complaint editor's groups of twenty option checkboxes and keeps each group's
' collapsible panel caption in step with what is checked or typed, then handles saving and
' cancelling an edit. LoadOptionTypes filters dsSubjectiveOptions by the current image area and an
' option type, and shows one checkbox per matching row. The per-group CheckedChanged and Leave
' handlers all funnel into UpdatePanelText, which rebuilds a caption from the controls of that
' group's ItemLayoutPanel. pbSave_Click and CloseButtonClick both finish in the same state:
' Tabpage1 enabled and selected, pbSave, btnCopyDetails and the scroll buttons hidden, and btnUp
' and btnDown shown.
Imports Melralin.Solutions.globals.swglobals
Imports C1.Win.C1FlexGrid
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports Melralin.Solutions.swWindowControls
Imports UIComponents


Partial Public Class Complaints
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

    ''' <summary>
    ''' The caller passes one group's panel, comments box and all twenty boxes. The boxes are reset
    ''' first and then filled in the order of the filtered DefaultView, so the group always reflects
    ''' only the current area and type.
    ''' </summary>
    Private Sub LoadOptionTypes(ByVal xpPanel As XPPanel, ByVal OptionType As String, ByVal CommentsBox As Control, ByVal cb1 As swCheckBox, ByVal cb2 As swCheckBox _
                                , ByVal cb3 As swCheckBox, ByVal cb4 As swCheckBox, ByVal cb5 As swCheckBox, ByVal cb6 As swCheckBox, ByVal cb7 As swCheckBox _
                                , ByVal cb8 As swCheckBox, ByVal cb9 As swCheckBox, ByVal cb10 As swCheckBox, ByVal cb11 As swCheckBox, ByVal cb12 As swCheckBox _
                                , ByVal cb13 As swCheckBox, ByVal cb14 As swCheckBox, ByVal cb15 As swCheckBox, ByVal cb16 As swCheckBox, ByVal cb17 As swCheckBox _
                                , ByVal cb18 As swCheckBox, ByVal cb19 As swCheckBox, ByVal cb20 As swCheckBox)

        ' The RowFilter quotes OptionType as a string literal. A CurrentImageAreaId of zero or
        ' less is replaced by -1, so then only rows stored with image_areas_id -1 can match.
        If CurrentImageAreaId > 0 Then
            dsSubjectiveOptions.Tables("image_areas_options_types").DefaultView.RowFilter = "image_areas_id = " + CurrentImageAreaId.ToString + " and option_type = '" + OptionType + "'"
        Else
            dsSubjectiveOptions.Tables("image_areas_options_types").DefaultView.RowFilter = "image_areas_id = -1 and option_type = '" + OptionType + "'"
        End If

        Dim dr As DataRow = Nothing
        Dim i As Integer
        Dim bHasOptions As Boolean = False

        ' Every box is reset before filling so a shorter new list leaves nothing behind; e.g.
        ' after an earlier load of 8 options, a load of 3 leaves cb4 to cb8 hidden and unchecked.
        cb1.Visible = False
        cb2.Visible = False
        cb3.Visible = False
        cb4.Visible = False
        cb5.Visible = False
        cb6.Visible = False
        cb7.Visible = False
        cb8.Visible = False
        cb9.Visible = False
        cb10.Visible = False
        cb11.Visible = False
        cb12.Visible = False
        cb13.Visible = False
        cb14.Visible = False
        cb15.Visible = False
        cb16.Visible = False
        cb17.Visible = False
        cb18.Visible = False
        cb19.Visible = False
        cb20.Visible = False

        cb1.Checked = False
        cb2.Checked = False
        cb3.Checked = False
        cb4.Checked = False
        cb5.Checked = False
        cb6.Checked = False
        cb7.Checked = False
        cb8.Checked = False
        cb9.Checked = False
        cb10.Checked = False
        cb11.Checked = False
        cb12.Checked = False
        cb13.Checked = False
        cb14.Checked = False
        cb15.Checked = False
        cb16.Checked = False
        cb17.Checked = False
        cb18.Checked = False
        cb19.Checked = False
        cb20.Checked = False

        ' Tag holds the option_type_id of a shown box, so clearing it keeps hidden boxes from
        ' carrying an id from the previous load.
        cb1.Tag = Nothing
        cb2.Tag = Nothing
        cb3.Tag = Nothing
        cb4.Tag = Nothing
        cb5.Tag = Nothing
        cb6.Tag = Nothing
        cb7.Tag = Nothing
        cb8.Tag = Nothing
        cb9.Tag = Nothing
        cb10.Tag = Nothing
        cb11.Tag = Nothing
        cb12.Tag = Nothing
        cb13.Tag = Nothing
        cb14.Tag = Nothing
        cb15.Tag = Nothing
        cb16.Tag = Nothing
        cb17.Tag = Nothing
        cb18.Tag = Nothing
        cb19.Tag = Nothing
        cb20.Tag = Nothing
        CommentsBox.Text = ""

        cb1.ZCheckedColor = 1
        cb2.ZCheckedColor = 1
        cb3.ZCheckedColor = 1
        cb4.ZCheckedColor = 1
        cb5.ZCheckedColor = 1
        cb6.ZCheckedColor = 1
        cb7.ZCheckedColor = 1
        cb8.ZCheckedColor = 1
        cb9.ZCheckedColor = 1
        cb10.ZCheckedColor = 1
        cb11.ZCheckedColor = 1
        cb12.ZCheckedColor = 1
        cb13.ZCheckedColor = 1
        cb14.ZCheckedColor = 1
        cb15.ZCheckedColor = 1
        cb16.ZCheckedColor = 1
        cb17.ZCheckedColor = 1
        cb18.ZCheckedColor = 1
        cb19.ZCheckedColor = 1
        cb20.ZCheckedColor = 1

        ' View row i goes to box i+1. Rows after the twentieth match no branch and get no box, but
        ' they still set bHasOptions and become dr.
        For i = 0 To dsSubjectiveOptions.Tables("image_areas_options_types").DefaultView.Count - 1
            dr = dsSubjectiveOptions.Tables("image_areas_options_types").DefaultView(i).Row

            If i = 0 Then
                cb1.Text = dr.Item("Description")
                cb1.Tag = dr.Item("option_type_id")
                cb1.Visible = True
            ElseIf i = 1 Then
                cb2.Text = dr.Item("Description")
                cb2.Tag = dr.Item("option_type_id")
                cb2.Visible = True
            ElseIf i = 2 Then
                cb3.Text = dr.Item("Description")
                cb3.Tag = dr.Item("option_type_id")
                cb3.Visible = True
            ElseIf i = 3 Then
                cb4.Text = dr.Item("Description")
                cb4.Tag = dr.Item("option_type_id")
                cb4.Visible = True
            ElseIf i = 4 Then
                cb5.Text = dr.Item("Description")
                cb5.Tag = dr.Item("option_type_id")
                cb5.Visible = True
            ElseIf i = 5 Then
                cb6.Text = dr.Item("Description")
                cb6.Tag = dr.Item("option_type_id")
                cb6.Visible = True
            ElseIf i = 6 Then
                cb7.Text = dr.Item("Description")
                cb7.Tag = dr.Item("option_type_id")
                cb7.Visible = True
            ElseIf i = 7 Then
                cb8.Text = dr.Item("Description")
                cb8.Tag = dr.Item("option_type_id")
                cb8.Visible = True
            ElseIf i = 8 Then
                cb9.Text = dr.Item("Description")
                cb9.Tag = dr.Item("option_type_id")
                cb9.Visible = True
            ElseIf i = 9 Then
                cb10.Text = dr.Item("Description")
                cb10.Tag = dr.Item("option_type_id")
                cb10.Visible = True
            ElseIf i = 10 Then
                cb11.Text = dr.Item("Description")
                cb11.Tag = dr.Item("option_type_id")
                cb11.Visible = True
            ElseIf i = 11 Then
                cb12.Text = dr.Item("Description")
                cb12.Tag = dr.Item("option_type_id")
                cb12.Visible = True
            ElseIf i = 12 Then
                cb13.Text = dr.Item("Description")
                cb13.Tag = dr.Item("option_type_id")
                cb13.Visible = True
            ElseIf i = 13 Then
                cb14.Text = dr.Item("Description")
                cb14.Tag = dr.Item("option_type_id")
                cb14.Visible = True
            ElseIf i = 14 Then
                cb15.Text = dr.Item("Description")
                cb15.Tag = dr.Item("option_type_id")
                cb15.Visible = True
            ElseIf i = 15 Then
                cb16.Text = dr.Item("Description")
                cb16.Tag = dr.Item("option_type_id")
                cb16.Visible = True
            ElseIf i = 16 Then
                cb17.Text = dr.Item("Description")
                cb17.Tag = dr.Item("option_type_id")
                cb17.Visible = True
            ElseIf i = 17 Then
                cb18.Text = dr.Item("Description")
                cb18.Tag = dr.Item("option_type_id")
                cb18.Visible = True
            ElseIf i = 18 Then
                cb19.Text = dr.Item("Description")
                cb19.Tag = dr.Item("option_type_id")
                cb19.Visible = True
            ElseIf i = 19 Then
                cb20.Text = dr.Item("Description")
                cb20.Tag = dr.Item("option_type_id")
                cb20.Visible = True
            End If

            bHasOptions = True

        Next

        ' With options, the panel Tag takes option_id from dr, which after the loop is the last
        ' row in the view; if rows differ in option_id, the last one wins.
        If Not bHasOptions Then
            xpPanel.Visible = False
        Else
            xpPanel.Tag = dr.Item("option_id")
        End If
        ' cb1, cb6, cb11 and cb16 are treated as the first box of successive groups of five, and
        ' the comments box goes 40 pixels below the last group in use; e.g. 7 rows make cb6
        ' visible but not cb11, so it lands at cb6.Y + 40.
        If bHasOptions Then
            If Not cb6.Visible Then
                CommentsBox.Location = New Point(CommentsBox.Location.X, cb1.Location.Y + 40)
            ElseIf Not cb11.Visible Then
                CommentsBox.Location = New Point(CommentsBox.Location.X, cb6.Location.Y + 40)
            ElseIf Not cb16.Visible Then
                CommentsBox.Location = New Point(CommentsBox.Location.X, cb11.Location.Y + 40)
            Else
                CommentsBox.Location = New Point(CommentsBox.Location.X, cb16.Location.Y + 40)
            End If
        Else
            ' With no rows, the comments box moves up to cb1's position, since no boxes are shown
            ' above it.
            If OptionType <> "Specifics" Then
                CommentsBox.Location = New Point(CommentsBox.Location.X, cb1.Location.Y)
            Else
                CommentsBox.Location = New Point(CommentsBox.Location.X, cb1.Location.Y)
                xpPanel.Visible = False
            End If
        End If
        ' The filter lives on the table's shared DefaultView, so it is cleared here; otherwise
        ' later reads of that view would see only this group's rows.
        dsSubjectiveOptions.Tables("image_areas_options_types").DefaultView.RowFilter = ""
    End Sub

    ''' <summary>
    ''' Each group's twenty boxes and its comments box's Leave share one handler, so any tick,
    ''' untick or finished edit rebuilds that group's caption in full.
    ''' </summary>
    Private Sub cbSpe1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSpe1.CheckedChanged, cbSpe2.CheckedChanged, cbSpe3.CheckedChanged, cbSpe4.CheckedChanged, cbSpe5.CheckedChanged, cbSpe6.CheckedChanged, cbSpe7.CheckedChanged, cbSpe8.CheckedChanged, cbSpe9.CheckedChanged, cbSpe10.CheckedChanged, cbSpe11.CheckedChanged, cbSpe12.CheckedChanged, cbSpe13.CheckedChanged, cbSpe14.CheckedChanged, cbSpe15.CheckedChanged, cbSpe16.CheckedChanged, cbSpe17.CheckedChanged, cbSpe18.CheckedChanged, cbSpe19.CheckedChanged, cbSpe20.CheckedChanged, txtSpecificsComments.Leave
        UpdatePanelText("Specifics", xpSpecifics, ilpSpecifics)
    End Sub

    Private Sub cbPal1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbPal1.CheckedChanged, cbPal2.CheckedChanged, cbPal3.CheckedChanged, cbPal4.CheckedChanged, cbPal5.CheckedChanged, cbPal6.CheckedChanged, cbPal7.CheckedChanged, cbPal8.CheckedChanged, cbPal9.CheckedChanged, cbPal10.CheckedChanged, cbPal11.CheckedChanged, cbPal12.CheckedChanged, cbPal13.CheckedChanged, cbPal14.CheckedChanged, cbPal15.CheckedChanged, cbPal16.CheckedChanged, cbPal17.CheckedChanged, cbPal18.CheckedChanged, cbPal19.CheckedChanged, cbPal20.CheckedChanged, txtPallativeComments.Leave
        ' The Pallative group is captioned "Better When" and the Provocative group below is
        ' captioned "Worse When".
        UpdatePanelText("Better When", XpPallative, ilpPallative)
    End Sub

    Private Sub cbPro1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbPro1.CheckedChanged, cbPro2.CheckedChanged, cbPro3.CheckedChanged, cbPro4.CheckedChanged, cbPro5.CheckedChanged, cbPro6.CheckedChanged, cbPro7.CheckedChanged, cbPro8.CheckedChanged, cbPro9.CheckedChanged, cbPro10.CheckedChanged, cbPro11.CheckedChanged, cbPro12.CheckedChanged, cbPro13.CheckedChanged, cbPro14.CheckedChanged, cbPro15.CheckedChanged, cbPro16.CheckedChanged, cbPro17.CheckedChanged, cbPro18.CheckedChanged, cbPro19.CheckedChanged, cbPro20.CheckedChanged, txtProvocativeComments.Leave
        UpdatePanelText("Worse When", XpProvocative, ilpProvocative)
    End Sub

    Private Sub cbQua1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbQua1.CheckedChanged, cbQua2.CheckedChanged, cbQua3.CheckedChanged, cbQua4.CheckedChanged, cbQua5.CheckedChanged, cbQua6.CheckedChanged, cbQua7.CheckedChanged, cbQua8.CheckedChanged, cbQua9.CheckedChanged, cbQua10.CheckedChanged, cbQua11.CheckedChanged, cbQua12.CheckedChanged, cbQua13.CheckedChanged, cbQua14.CheckedChanged, cbQua15.CheckedChanged, cbQua16.CheckedChanged, cbQua17.CheckedChanged, cbQua18.CheckedChanged, cbQua19.CheckedChanged, cbQua20.CheckedChanged, txtQualityComments.Leave
        UpdatePanelText("Quality", XpQuality, ilpQuality)
    End Sub

    Private Sub cbRad1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbRad1.CheckedChanged, cbRad2.CheckedChanged, cbRad3.CheckedChanged, cbRad4.CheckedChanged, cbRad5.CheckedChanged, cbRad6.CheckedChanged, cbRad7.CheckedChanged, cbRad8.CheckedChanged, cbRad9.CheckedChanged, cbRad10.CheckedChanged, cbRad11.CheckedChanged, cbRad12.CheckedChanged, cbRad13.CheckedChanged, cbRad14.CheckedChanged, cbRad15.CheckedChanged, cbRad16.CheckedChanged, cbRad17.CheckedChanged, cbRad18.CheckedChanged, cbRad19.CheckedChanged, cbRad20.CheckedChanged, txtRadiatingComments.Leave
        UpdatePanelText("Radiating", XpRadiating, ilpRadiating)
    End Sub

    Private Sub cbTim1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTim1.CheckedChanged, cbTim2.CheckedChanged, cbTim3.CheckedChanged, cbTim4.CheckedChanged, cbTim5.CheckedChanged, cbTim6.CheckedChanged, cbTim7.CheckedChanged, cbTim8.CheckedChanged, cbTim9.CheckedChanged, cbTim10.CheckedChanged, cbTim11.CheckedChanged, cbTim12.CheckedChanged, cbTim13.CheckedChanged, cbTim14.CheckedChanged, cbTim15.CheckedChanged, cbTim16.CheckedChanged, cbTim17.CheckedChanged, cbTim18.CheckedChanged, cbTim19.CheckedChanged, cbTim20.CheckedChanged, txtTimingComments.Leave
        UpdatePanelText("Timing", XpTiming, ilpTiming)
    End Sub

    Private Sub cbSid1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSid1.CheckedChanged, cbSid2.CheckedChanged, cbSid3.CheckedChanged, cbSid4.CheckedChanged, cbSid5.CheckedChanged, cbSid6.CheckedChanged, cbSid7.CheckedChanged, cbSid8.CheckedChanged, cbSid9.CheckedChanged, cbSid10.CheckedChanged, cbSid11.CheckedChanged, cbSid12.CheckedChanged, cbSid13.CheckedChanged, cbSid14.CheckedChanged, cbSid15.CheckedChanged, cbSid16.CheckedChanged, cbSid17.CheckedChanged, cbSid18.CheckedChanged, cbSid19.CheckedChanged, cbSid20.CheckedChanged, txtSideEffectsComments2.Leave
        UpdatePanelText("Side Effects", XpSideEffects, ilpSideEffects)
    End Sub

    ''' <summary>
    ''' Onset has no checkbox list; its caption is built from the date picker, the comments box and
    ''' the two accident checkboxes.
    ''' </summary>
    Private Sub dtpOnset_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpOnset.ValueChanged, txtOnsetComments.Leave, cbTimeOfAccident.CheckedChanged, cbAfterAccident.CheckedChanged
        UpdatePanelText("Onset", XpOnset, ilpOnset)
    End Sub

    ''' <summary>
    ''' Rebuilds the caption from scratch on each call by walking ItemLayoutPanel.Controls in
    ''' collection order. Each control yields a piece of text or nothing, and the non-empty pieces
    ''' are joined into the caption.
    ''' </summary>
    Private Sub UpdatePanelText(ByVal OpeningText As String, ByVal xpPanel As XPPanel, ByVal ItemLayoutPanel As ItemLayoutPanel)
        Dim ctrlControl As Control

        xpPanel.Caption = OpeningText
        Dim sbArray As String = ""
        For Each ctrlControl In ItemLayoutPanel.Controls
            Dim sbText As String = ""
            ' A box counts only when it is both checked and visible, so boxes hidden by
            ' LoadOptionTypes never reach the caption.
            If TypeOf ctrlControl Is swCheckBox Then
                Dim cbCurBox As swCheckBox = CType(ctrlControl, swCheckBox)
                If cbCurBox.Checked And cbCurBox.Visible Then
                    sbText = cbCurBox.Text
                End If
            ElseIf TypeOf ctrlControl Is swDateTimePicker Then
                Dim dtCurrentPicker As swDateTimePicker = CType(ctrlControl, swDateTimePicker)
                ' A picker counts only when its value is not Nothing and its short date string is
                ' not "1/1/1800"; either case is treated as no date.
                If dtCurrentPicker.Value <> Nothing And dtCurrentPicker.Value.ToShortDateString <> "1/1/1800" Then
                    sbText = dtCurrentPicker.Value.ToShortDateString
                End If
            ElseIf TypeOf ctrlControl Is swDateTimePicker Then
                'Do Nothing
                sbText = ""
            ElseIf TypeOf ctrlControl Is Label Then
                'Do Nothing
                sbText = ""
            Else
                ' Labels give nothing, but any other control, such as the comments text box, adds
                ' its Text whenever that Text is non-empty.
                sbText = ctrlControl.Text
            End If
            ' Each new piece is put in front of the earlier ones, so the list runs in reverse
            ' control order; e.g. checked "Sharp", then "Dull", then comment "at night" give "at
            ' night, Dull, Sharp".
            If sbText <> "" Then
                If sbArray = "" Then
                    sbArray = sbText
                Else
                    sbArray = sbText + ", " + sbArray
                End If
                ' The caption equals OpeningText alone only before the first piece is added. After
                ' that the full list is used, so the example ends as "Quality: at night, Dull,
                ' Sharp".
                If xpPanel.Caption = OpeningText Then
                    xpPanel.Caption = OpeningText + ": " + sbText
                Else
                    xpPanel.Caption = OpeningText + ": " + sbArray
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Saves the edit, refreshes the grid, audits a new complaint and returns the form to the list
    ''' tab.
    ''' </summary>
    Private Sub pbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbSave.Click
        Dim strAddTo As String = ""

        ' In system read-only mode nothing is saved and the editing controls stay as they are.
        If gSystemReadOnly Then
            Exit Sub
        End If
        Call SaveComplaints()
        ' An existing complaint opened from encounters closes the form right after saving.
        If _Origin = UIComponents.clsVariables.enumComplaintsCallOrigin.po_Encounters And _ComplaintId > 0 Then
            Me.Close()
        End If
        pbSave.Visible = False

        ' Populate(1) must run before the audit so that fgComplaints already holds the saved data
        ' the audit text reads.
        Populate(1)
        If bNew Then
            ' The audit text is the caption of the last visible column, a line break, and that
            ' column's cell at row 1 as Populate leaves it.
            strAddTo = fgComplaints.Cols(_VisibleColumns - 1).Caption + vbCrLf + fgComplaints(1, _VisibleColumns - 1)
            AuditInsert(Me.ZScreenId, _patientId, _caseId, _visitId, strAddTo, "", "complaints", "Add Complaint", "C")
        End If

        ' This restores the list-tab state that CloseButtonClick also sets when an edit is
        ' cancelled.
        btnDown.Visible = True
        btnUp.Visible = True
        btnScrollDown.Visible = False
        btnScrollUp.Visible = False
        btnCopyDetails.Visible = False

        Tabpage1.Enabled = True
        SwTabControl1.SelectedTab = Tabpage1
        Tabpage1.Focus()

    End Sub

    ''' <summary>
    ''' On TabPage1 this returns True without asking. On any other tab it asks for confirmation and
    ''' returns False, except when the user confirms and the form was opened from encounters for an
    ''' existing complaint.
    ''' </summary>
    Public Overrides Function CloseButtonClick() As Boolean
        Dim strAction As String

        If bNew Then
            strAction = "adding"
        Else
            strAction = "editing"
        End If

        'If we are on the other tabs, ask if user wants to close
        If Me.SwTabControl1.SelectedTab Is Me.TabPage1 Then
            Return True
        Else
            ' strAction makes the prompt say "adding" or "editing" according to bNew.
            If MessageBox.Show("Are you sure you wish cancel " + strAction + " this patient complaint?", "Confirm Cancel", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                ' For a list opened from complaints, or an encounter with no complaint yet, a
                ' confirmed cancel does not close the form; it puts back the list-tab state that
                ' pbSave_Click leaves after a save.
                If _Origin = UIComponents.clsVariables.enumComplaintsCallOrigin.po_Complaints Or (_Origin = UIComponents.clsVariables.enumComplaintsCallOrigin.po_Encounters And _ComplaintId = 0) Then
                    TabPage1.Enabled = True
                    pbSave.Visible = False
                    btnDown.Visible = True
                    btnUp.Visible = True
                    btnScrollDown.Visible = False
                    btnScrollUp.Visible = False
                    btnCopyDetails.Visible = False
                    SwTabControl1.SelectedTab = TabPage1
                    TabPage1.Focus()
                ElseIf _Origin = UIComponents.clsVariables.enumComplaintsCallOrigin.po_Encounters And _ComplaintId > 0 Then
                    ' An existing complaint opened from encounters returns True on a confirmed
                    ' cancel, the same case in which pbSave_Click closes the form.
                    Return True
                End If

            End If

            ' Reached when the user answers No or after the reset branch above, so in those cases
            ' the form stays open.
            Return False

        End If
    End Function

End Class
