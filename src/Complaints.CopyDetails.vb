Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports Melralin.Solutions
Imports Melralin.Solutions.globals.swGlobals
Imports Melralin.Solutions.swdbhelper
Imports UIComponents

Partial Public Class Complaints
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

    Private Sub btnCopyDetails_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCopyDetails.Click
        'Copy a prior complaint
        'Want to display a dataset of all complaints for the given case for all prior visits plus the current visit
        'When selecting a complaint from the dataset, want to populate the screen with all the data on that complaint
        Dim lngComplaintId As Integer

        Dim rdrComplaints, rdrComplaintDetail As SqlClient.SqlDataReader
        Dim MyCommand As String

        ' Reset before the dialog so a visit chosen on an earlier copy is not taken as this one's
        ' choice. A value of -1 after the dialog closes means no visit was chosen.
        gLastCopyVisitId = -1
        'bring up the visit selector form
        Dim objSelectVisit As SelectVisit = New SelectVisit(Me._patientId, Me._caseId)
        ' ShowDialog is modal, so the check below runs only after the visit selector is closed.
        objSelectVisit.ShowDialog()

        If gLastCopyVisitId = -1 Then
            'Well, we don't really have to do anything then, do we?  Or, at least we don't have a visit to grab stuff from 
        Else
            'The areas that we will need to address are 1) Was this area clicked?
            'Have to do a select for the complaint_id that matches the visit_id, if it's null, then no, the clicked area was not clicked then
            'if was clicked, then know the complaint_id, get the data to display
            MyCommand = "select complaint_id from patient_complaints where patient_id = " & Me._patientId.ToString & " and case_id = " & Me._caseId.ToString _
                        & " and visit_id = " & gLastCopyVisitId.ToString & " and image_areas_id = " & Me.CurrentImageAreaId.ToString
            rdrComplaints = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, MyCommand)
            ' If several rows match, the last one read wins. If none match, lngComplaintId keeps
            ' its initial 0.
            While rdrComplaints.Read()
                lngComplaintId = intNullToEmpty(rdrComplaints.Item(0))
            End While
            ' Closed before the second query, which reuses rdrComplaints on the same
            ' gDBConnection1 and could not open while this reader is still open.
            rdrComplaints.Close()
            'Now, if we have a complaint_id, we go get the data to display
            If lngComplaintId = 0 Then
                ' Nothing is copied, so the method returns and the user's entries are left as they
                ' were.
                MessageBox.Show("The visit selected does not contain this area of complaint.")
                Exit Sub
            End If
            'At this point now, we have a complaint_id
            'Just need to set the buttons back to True False state
            ClearOptionsSelected(xpSpecifics, "Specifics", txtSpecificsComments, cbSpe1, cbSpe2, cbSpe3, cbSpe4, cbSpe5, cbSpe6, cbSpe7, cbSpe8, cbSpe9, cbSpe10, _
                                                              cbSpe11, cbSpe12, cbSpe13, cbSpe14, cbSpe15, cbSpe16, cbSpe17, cbSpe18, cbSpe19, cbSpe20)
            ' Same reset as for Specifics above, done for every remaining group. The comment boxes
            ' are emptied too, so if no complaint row is read below, every group is left unchecked
            ' and without comments.
            ClearOptionsSelected(XpPallative, "Pallative", txtPallativeComments, cbPal1, cbPal2, cbPal3, cbPal4, cbPal5, cbPal6, cbPal7, cbPal8, cbPal9, cbPal10, _
                                                              cbPal11, cbPal12, cbPal13, cbPal14, cbPal15, cbPal16, cbPal17, cbPal18, cbPal19, cbPal20)
            ClearOptionsSelected(XpProvocative, "Provocative", txtProvocativeComments, cbPro1, cbPro2, cbPro3, cbPro4, cbPro5, cbPro6, cbPro7, cbPro8, cbPro9, cbPro10, _
                                                              cbPro11, cbPro12, cbPro13, cbPro14, cbPro15, cbPro16, cbPro17, cbPro18, cbPro19, cbPro20)
            ClearOptionsSelected(XpQuality, "Quality", txtQualityComments, cbQua1, cbQua2, cbQua3, cbQua4, cbQua5, cbQua6, cbQua7, cbQua8, cbQua9, cbQua10, _
                                                              cbQua11, cbQua12, cbQua13, cbQua14, cbQua15, cbQua16, cbQua17, cbQua18, cbQua19, cbQua20)
            ClearOptionsSelected(XpRadiating, "Radiating", txtRadiatingComments, cbRad1, cbRad2, cbRad3, cbRad4, cbRad5, cbRad6, cbRad7, cbRad8, cbRad9, cbRad10, _
                                                              cbRad11, cbRad12, cbRad13, cbRad14, cbRad15, cbRad16, cbRad17, cbRad18, cbRad19, cbRad20)
            ClearOptionsSelected(XpTiming, "Timing", txtTimingComments, cbTim1, cbTim2, cbTim3, cbTim4, cbTim5, cbTim6, cbTim7, cbTim8, cbTim9, cbTim10, _
                                                              cbTim11, cbTim12, cbTim13, cbTim14, cbTim15, cbTim16, cbTim17, cbTim18, cbTim19, cbTim20)
            ClearOptionsSelected(XpSideEffects, "Side Effects", txtSideEffectsComments2, cbSid1, cbSid2, cbSid3, cbSid4, cbSid5, cbSid6, cbSid7, cbSid8, cbSid9, cbSid10, _
                                                              cbSid11, cbSid12, cbSid13, cbSid14, cbSid15, cbSid16, cbSid17, cbSid18, cbSid19, cbSid20)

            ' Fields below are read by ordinal, so the column order of this select must not
            ' change. For example, 6 is a.overall_comments, 7 is b.description, 8 to 15 are the
            ' per-group comment columns and 17 is onset_comments.
            MyCommand = "select a.image_areas_id, complaint_id, onset,location,severity,pain_level,a.overall_comments, b.description, pallative_comments," & _
                        "provocative_comments,quality_comments,radiating_comments,site_comments,timing_comments,side_effects_comments,specifics_comments, " & _
                        "a.sequence_no, onset_comments, b.coordinates, b.shape, pain_type, frequency, new_condition, a.body_side, onset_at_accident, onset_after_accident from patient_complaints a, image_areas b where a.patient_id = " & Me._patientId.ToString & " and case_id = " & Me._caseId.ToString _
                        & " and visit_id = " & gLastCopyVisitId.ToString & " and a.image_areas_id = b.image_areas_id "
            ' Limits the copy to the one complaint found for the current image area.
            MyCommand = MyCommand & " and complaint_id = " & lngComplaintId.ToString
            rdrComplaints = dbHelper.ExecuteReader(gDBConnection1, CommandType.Text, MyCommand)
            ' The lists are cleared at the top of every row, so if more than one row comes back,
            ' only the last row's details reach the screen.
            While rdrComplaints.Read()
                'First, clear all the lists (screen elements)
                PallativeDetail.Clear()
                ProvocativeDetail.Clear()
                SpecificsDetail.Clear()
                QualityDetail.Clear()
                RadiatingDetail.Clear()
                TimingDetail.Clear()
                SiteDetail.Clear()
                SideEffectsDetail.Clear()
                PallativeDetailId.Clear()
                ProvocativeDetailId.Clear()
                SpecificsDetailId.Clear()
                QualityDetailId.Clear()
                RadiatingDetailId.Clear()
                TimingDetailId.Clear()
                SiteDetailId.Clear()
                SideEffectsDetailId.Clear()

                'We need to load up these vars
                Dim MyOnset As DateTime = dtNullToEmpty(rdrComplaints(2))
                Dim MyLocation As String = sNullToEmpty(rdrComplaints(3))
                Dim MySeverity As String = sNullToEmpty(rdrComplaints(4))
                Dim MyPainLevel As String = sNullToEmpty(rdrComplaints(5))
                Dim MyOverallComments As String = sNullToEmpty(rdrComplaints(6))

                'Need to set the area clicked to display the right one
                lngComplaintId = CInt(rdrComplaints(1).ToString)
                'Additions 8-31-2015
                Dim MyFrequency As String = sNullToEmpty(rdrComplaints(21))
                Dim MyOnsetAtAccident As String = sNullToEmpty(rdrComplaints(24))
                Dim MyOnsetAfterAccident As String = sNullToEmpty(rdrComplaints(25))
                'End additions
                MyCommand = "select c.description, d.option_type, d.description, b.sequence_no, a.option_type_id "
                MyCommand = MyCommand & " from patient_complaints_detail a, image_areas_options_types b, image_areas_options c, image_option_types d "
                MyCommand = MyCommand & " where a.complaint_id = " & lngComplaintId.ToString & " and a.option_id = b.option_id and a.option_type_id = b.option_type_id and b.option_id = c.option_id and b.option_type_id = d.option_type_id "
                ' Orders by the first and fourth select columns, c.description then b.sequence_no,
                ' so each group's list is filled in that order.
                MyCommand = MyCommand & "order by 1,4"
                ' This reader needs a second connection because rdrComplaints is still open on
                ' gDBConnection1, and a SqlConnection without MARS allows only one open reader at
                ' a time.
                rdrComplaintDetail = dbHelper.ExecuteReader(gDBConnection2, CommandType.Text, MyCommand)
                While rdrComplaintDetail.Read()
                    'Load up arrays depending on the type of detail
                    Dim DetailType As String = rdrComplaintDetail.GetString(1).Trim
                    If DetailType = "Pallative" Then
                        PallativeDetail.Add(rdrComplaintDetail.GetString(2))
                        ' Each text list and its Id list are added to together, so index n in one
                        ' belongs to index n in the other. The Id is column 4, a.option_type_id.
                        PallativeDetailId.Add(rdrComplaintDetail.GetInt32(4))
                    ElseIf DetailType = "Provocative" Then
                        ProvocativeDetail.Add(rdrComplaintDetail.GetString(2))
                        ProvocativeDetailId.Add(rdrComplaintDetail.GetInt32(4))
                    ElseIf DetailType = "Quality" Then
                        QualityDetail.Add(rdrComplaintDetail.GetString(2))
                        QualityDetailId.Add(rdrComplaintDetail.GetInt32(4))
                    ElseIf DetailType = "Radiating" Then
                        RadiatingDetail.Add(rdrComplaintDetail.GetString(2))
                        RadiatingDetailId.Add(rdrComplaintDetail.GetInt32(4))
                    ElseIf DetailType = "Site" Then
                        SiteDetail.Add(rdrComplaintDetail.GetString(2))
                        SiteDetailId.Add(rdrComplaintDetail.GetInt32(4))
                    ElseIf DetailType = "Timing" Then
                        TimingDetail.Add(rdrComplaintDetail.GetString(2))
                        TimingDetailId.Add(rdrComplaintDetail.GetInt32(4))
                    ElseIf DetailType = "Side Effects" Then
                        SideEffectsDetail.Add(rdrComplaintDetail.GetString(2))
                        SideEffectsDetailId.Add(rdrComplaintDetail.GetInt32(4))
                    ElseIf DetailType = "Specifics" Then
                        SpecificsDetail.Add(rdrComplaintDetail.GetString(2))
                        SpecificsDetailId.Add(rdrComplaintDetail.GetInt32(4))
                    End If
                End While
                ' Closed inside the loop so gDBConnection2 is free again when the next complaint
                ' row opens its own detail reader.
                rdrComplaintDetail.Close()
                'Load top part of screen with values
                lblAreaClicked.Text = rdrComplaints.GetString(7)
                'Merge in new changes
                'Additions 8-31-2015
                LoadEditScreen(CDate(MyOnset.ToShortDateString), MyLocation, MySeverity, MyPainLevel, MyFrequency, "", "XXX", MyOnsetAtAccident, MyOnsetAfterAccident, MyOverallComments, PallativeDetail, ProvocativeDetail, _
                                QualityDetail, RadiatingDetail, SiteDetail, TimingDetail, SideEffectsDetail, SpecificsDetail)
                'End of additions
                'End of merge
                'Put the overall comments in
                txtOverallComments.Text = sNullToEmpty(rdrComplaints(6))
                txtOnsetComments.Text = sNullToEmpty(rdrComplaints(17))
                'Put the comments in the comments boxs
                txtPallativeComments.Text = sNullToEmpty(rdrComplaints(8))
                txtProvocativeComments.Text = sNullToEmpty(rdrComplaints(9))
                txtQualityComments.Text = sNullToEmpty(rdrComplaints(10))
                txtRadiatingComments.Text = sNullToEmpty(rdrComplaints(11))
                'Merge in new changes
                txtSideEffectsComments2.Text = sNullToEmpty(rdrComplaints(14))
                txtSpecificsComments.Text = sNullToEmpty(rdrComplaints(15))
                txtTimingComments.Text = sNullToEmpty(rdrComplaints(13))
                ' The panel is only ever shown here, never hidden, so it stays visible if it
                ' already was, even when the copied specifics comments are empty.
                If txtSpecificsComments.Text <> "" Then
                    'Have specifics comments so make the specifics panel show up
                    xpSpecifics.Visible = True
                End If
            End While
            rdrComplaints.Close()
        End If
    End Sub

    ''' <summary>
    ''' Resets one option group. All twenty checkboxes are unchecked, ZCheckedColor is set to 1 on
    ''' each, and the group's comment box is emptied. Callers must pass exactly twenty boxes per
    ''' group.
    ''' </summary>
    Private Sub ClearOptionsSelected(ByVal xpPanel As UIComponents.XPPanel, ByVal OptionType As String, ByVal CommentsBox As Control, ByVal cb1 As swWindowControls.swCheckBox, ByVal cb2 As swWindowControls.swCheckBox, _
                                    ByVal cb3 As swWindowControls.swCheckBox, ByVal cb4 As swWindowControls.swCheckBox, ByVal cb5 As swWindowControls.swCheckBox, _
                                    ByVal cb6 As swWindowControls.swCheckBox, ByVal cb7 As swWindowControls.swCheckBox, ByVal cb8 As swWindowControls.swCheckBox, _
                                    ByVal cb9 As swWindowControls.swCheckBox, ByVal cb10 As swWindowControls.swCheckBox, ByVal cb11 As swWindowControls.swCheckBox, _
                                    ByVal cb12 As swWindowControls.swCheckBox, ByVal cb13 As swWindowControls.swCheckBox, ByVal cb14 As swWindowControls.swCheckBox, _
                                    ByVal cb15 As swWindowControls.swCheckBox, ByVal cb16 As swWindowControls.swCheckBox, ByVal cb17 As swWindowControls.swCheckBox, _
                                    ByVal cb18 As swWindowControls.swCheckBox, ByVal cb19 As swWindowControls.swCheckBox, ByVal cb20 As swWindowControls.swCheckBox)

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

    End Sub
    ''' <summary>
    ''' Grows the box 100 pixels upward. The top moves up by the same amount the height gains, so
    ''' the bottom edge stays put. For example, top 300 and height 60 become top 200 and height 160,
    ''' with the bottom at 360 both times. The Height &lt; 100 guard stops a second focus from
    ''' growing it again.
    ''' </summary>
    Private Sub txtOverallCommentsGotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOverallComments.GotFocus
        If gExpandNotesText Then    'Only do this if the option has been selected to expand notes text
            If txtOverallComments.Height < 100 Then
                txtOverallComments.Location += New Point(0, -100)
                txtOverallComments.Height += 100
            End If
        End If
    End Sub
    ''' <summary>
    ''' Undoes the growth only while the box is taller than 100. Together with the guard in the
    ''' GotFocus handler, this assumes the box rests under 100 pixels high, so it is over 100 when
    ''' grown and under 100 when shrunk.
    ''' </summary>
    Private Sub txtOverallComments_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOverallComments.LostFocus
        If gExpandNotesText Then    'Only do this if the option has been selected to expand notes text
            If txtOverallComments.Height > 100 Then
                txtOverallComments.Location += New Point(0, 100)
                txtOverallComments.Height -= 100
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clicks on the form background and on the listed panels, tab pages and labels all go through
    ''' ClickOutside. Clicks on controls not in this list do not collapse the notes box.
    ''' </summary>
    Private Sub Complaints_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick, TabPage1.MouseClick, TabPage2.MouseClick, SwPanel1.MouseClick, XpPanelGroup1.MouseClick, lblHeadache.MouseClick, _
                     SwLabel3.MouseClick, SwLabel4.MouseClick, xpSpecifics.MouseClick, SwLabel5.MouseClick, txtSpecificsComments.MouseClick, ilpSpecifics.MouseClick, lblAreaClicked.MouseClick, SwLabel6.MouseClick
        ClickOutside(sender, e)
    End Sub
    Private Sub ClickOutside(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If gExpandNotesText Then    'Only do this if the option has been selected to expand notes text
            If e.X < txtOverallComments.Left Or e.X > txtOverallComments.Right Or e.Y < txtOverallComments.Top Or e.Y > txtOverallComments.Bottom Then
                'Clicked outside of overall notes area - need to shrink it
                txtOverallComments_LostFocus(txtOverallComments, EventArgs.Empty)
            End If
            ' Focus moves to SwLabel5 on every click while the option is on, even for clicks
            ' inside the box's bounds. If txtOverallComments had focus, that raises its LostFocus,
            ' and the Height > 100 guard there keeps it from shrinking a second time after the
            ' explicit call above.
            Me.ActiveControl = SwLabel5  'Was xpSpecifics, but doesn't give select focus then
        End If
    End Sub
End Class
