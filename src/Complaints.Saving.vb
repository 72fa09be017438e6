Imports System.Data.SqlClient
Imports Melralin.Solutions.globals.swglobals
Imports Melralin.Solutions.swdbhelper.dbHelper
Imports Melralin.Solutions.swfrmStandard


Partial Public Class Complaints
    Inherits swfrmStandard

    ''' <summary>
    ''' Writes the complaint on screen to patient_complaints, then rewrites its detail rows in
    ''' patient_complaints_detail. bNew picks insert or update. Either way _ComplaintId names the
    ''' saved row by the time the detail loop runs, so the detail rows always attach to the
    ''' complaint just written.
    ''' </summary>
    Public Sub SaveComplaints()
        Dim strsql As String
        Dim rs As SqlDataReader
        Dim iSeq As Integer
        If bNew Then
            ' A new complaint takes its id from GetKey before anything is written, because the
            ' insert below and every detail row need it.
            _ComplaintId = GetKey("patient_complaints", "complaint_id")

            ' The next sequence number is one past the highest already used for this patient and
            ' case.
            strsql = "select max(sequence_no) from patient_complaints where patient_id = " & _patientId.ToString & " and case_id = " & _caseId.ToString
            ' The visit is added to the filter only when _visitId is above zero. With no visit,
            ' numbering runs across the whole case.
            If _visitId > 0 Then
                strsql &= " and visit_id = " & _visitId.ToString
            End If
            rs = ExecuteReader(gDBConnection1, CommandType.Text, strsql)
            ' If the reader returns no row, iSeq keeps its starting value of 0.
            If rs.Read Then
                iSeq = intNullToEmpty(rs.Item(0))
            End If
            rs.Close()
            ' For example, a stored maximum of 3 gives the new complaint sequence 4. A first
            ' complaint gets 1 when the maximum comes back as 0.
            iSeq += 1

            ' Values are appended in the same order as this column list. A field added, moved or
            ' removed here must change in the same place among the appends below, or values land
            ' in the wrong columns.
            strsql = "insert into patient_complaints " _
                & "(patient_id,case_id,visit_id,image_areas_id,complaint_id,sequence_no,onset,location,severity,pain_level,frequency,new_condition,body_side,onset_at_accident,onset_after_accident,pain_type,overall_comments,pallative_comments,provocative_comments,quality_comments,radiating_comments,site_comments,timing_comments,side_effects_comments,specifics_comments,onset_comments,original_complaint_id,row_version,create_dt) values (" _
                & _patientId.ToString & "," & _caseId.ToString & "," & _visitId.ToString & "," & CurrentImageAreaId.ToString & "," & _ComplaintId.ToString & "," & iSeq.ToString & ","

            ' Each Get function returns a ready SQL literal, either the word null or a quoted
            ' value. That is why no quotes are added around these nine calls.
            strsql = strsql & GetOnset()
            strsql = strsql & ", " & GetLocation()
            strsql = strsql & ", " & GetSeverity()
            strsql = strsql & ", " & GetPainLevel()
            strsql = strsql & ", " & GetFrequency()
            strsql = strsql & ", " & GetNewCondition()
            strsql = strsql & ", " & GetBodySide()
            strsql = strsql & ", " & GetOnsetAtAccident()
            strsql = strsql & ", " & GetOnsetAfterAccident()
            ' Free-text fields are wrapped in quotes here after passing through FixQuotesForSql.
            ' None of them is ever written as null, so empty text is stored as an empty string.
            strsql = strsql & ", '" & FixQuotesForSql(cmbPainType.Text) & "'"
            strsql = strsql & ", '" & FixQuotesForSql(txtOverallComments.Text) & "'"
            strsql = strsql & ", '" & FixQuotesForSql(txtPallativeComments.Text) & "'"
            strsql = strsql & ", '" & FixQuotesForSql(txtProvocativeComments.Text) & "'"
            strsql = strsql & ", '" & FixQuotesForSql(txtQualityComments.Text) & "'"
            strsql = strsql & ", '" & FixQuotesForSql(txtRadiatingComments.Text) & "'"
            strsql = strsql & ", '" & "" & "'" 'txtSiteComments.text is not used anymore, so empty string is put into db
            strsql = strsql & ", '" & FixQuotesForSql(txtTimingComments.Text) & "'"
            strsql = strsql & ", '" & FixQuotesForSql(txtSideEffectsComments2.Text) & "'"
            strsql = strsql & ", '" & FixQuotesForSql(txtSpecificsComments.Text) & "'"
            strsql = strsql & ", '" & FixQuotesForSql(txtOnsetComments.Text) & "'"

            ' The trailing values fill original_complaint_id with null, row_version with 1 and
            ' create_dt from dbo.offsetdate applied to gTimeOffset.
            strsql = strsql & ",null,1,dbo.offsetdate(" & gTimeOffset.ToString() & "))"
        Else
            ' The update rewrites only the clinical fields. Sequence_no, image_areas_id,
            ' row_version and create_dt keep their stored values.
            strsql = "update patient_complaints set "
            strsql = strsql & "onset = " & GetOnset()
            strsql = strsql & ", location = " & GetLocation()
            strsql = strsql & ", severity = " & GetSeverity()
            strsql = strsql & ", pain_level = " & GetPainLevel()
            strsql = strsql & ", frequency = " & GetFrequency()
            strsql = strsql & ", new_condition = " & GetNewCondition()
            strsql = strsql & ", onset_at_accident = " & GetOnsetAtAccident()
            strsql = strsql & ", onset_after_accident = " & GetOnsetAfterAccident()
            strsql = strsql & ", body_side = " & GetBodySide()
            strsql = strsql & ", pain_type = '" & FixQuotesForSql(cmbPainType.Text) & "'"
            strsql = strsql & ", overall_comments = '" & FixQuotesForSql(txtOverallComments.Text) & "'"
            strsql = strsql & ", pallative_comments = '" & FixQuotesForSql(txtPallativeComments.Text) & "'"
            strsql = strsql & ", provocative_comments = '" & FixQuotesForSql(txtProvocativeComments.Text) & "'"
            strsql = strsql & ", quality_comments = '" & FixQuotesForSql(txtQualityComments.Text) & "'"
            strsql = strsql & ", radiating_comments = '" & FixQuotesForSql(txtRadiatingComments.Text) & "'"
            strsql = strsql & ", site_comments = '" & "" & "'" 'txtSiteComments.text is not used anymore, so empty string is put into db
            strsql = strsql & ", timing_comments = '" & FixQuotesForSql(txtTimingComments.Text) & "'"
            strsql = strsql & ", side_effects_comments = '" & FixQuotesForSql(txtSideEffectsComments2.Text) & "'"
            strsql = strsql & ", specifics_comments = '" & FixQuotesForSql(txtSpecificsComments.Text) & "'"
            strsql = strsql & ", onset_comments = '" & FixQuotesForSql(txtOnsetComments.Text) & "'"

            ' Unlike the sequence query above, this filter always includes visit_id, even when
            ' _visitId is zero.
            strsql = strsql & " where patient_id = " & _patientId.ToString & " and case_id = " & _caseId.ToString & " and visit_id = " & _visitId.ToString & " and complaint_id = " & _ComplaintId.ToString

        End If
        ' The single statement built by whichever branch ran is executed here, before any detail
        ' rows are touched.
        ExecuteNonQuery(gDBConnection1, CommandType.Text, strsql)

        'Delete all islands (excluding onset) and individual items related to this complaint, so that only the ones currently on screen will be inserted/updated
        'Remember that each tag is an option_id
        Dim oPanel As UIComponents.XPPanel
        Dim oItem As UIComponents.ItemLayoutPanel
        Dim oCheck As Melralin.Solutions.swWindowControls.swCheckBox
        For Each oPanel In XpPanelGroup1.Controls
            ' Only panels that are visible and carry a Tag take part. Rows for hidden or untagged
            ' panels stay in the database untouched.
            If oPanel.Visible And oPanel.Tag <> Nothing Then
                strsql = "delete from patient_complaints_detail where complaint_id = " & _ComplaintId.ToString & " and option_id = " & oPanel.Tag.ToString
                ExecuteNonQuery(gDBConnection1, CommandType.Text, strsql)
                ' Checkboxes are searched two levels down, inside each item panel within the
                ' option panel. Other control types are skipped.
                For Each oItem In oPanel.Controls
                    Dim cControl As Object
                    For Each cControl In oItem.Controls
                        If (TypeOf cControl Is Melralin.Solutions.swWindowControls.swCheckBox) Then
                            oCheck = cControl
                            ' A box must be both checked and visible to be saved. A checked box
                            ' that is hidden is dropped, because the delete above already removed
                            ' its old row.
                            If oCheck.Checked And oCheck.Visible Then
                                ' Each saved box gives one row, with the panel Tag as option_id
                                ' and the box Tag as option_type_id.
                                strsql = "insert into patient_complaints_detail (complaint_id,option_id, option_type_id, row_version, create_dt) values (" & _ComplaintId.ToString & ", " & oPanel.Tag.ToString & ", " & oCheck.Tag.ToString
                                strsql = strsql & ", 1, dbo.offsetdate(" & gTimeOffset.ToString() & "))"
                                ExecuteNonQuery(gDBConnection1, CommandType.Text, strsql)
                            End If
                        End If
                    Next
                Next
            End If
        Next

    End Sub

    Private Sub pbEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbEdit.Click
        Dim delims(0) As Char
        delims(0) = Convert.ToChar(",")
        ' The selected grid column carries comma-separated UserData: complaint id first, sequence
        ' second, image area id third. For example, "57,3,12" edits complaint 57 in image area 12.
        Dim sUserData As String = fgComplaints.Cols(fgComplaints.Col).UserData
        Dim aUserData() As String = sUserData.Split(delims)
        Dim iComplaintID As String = aUserData(0)
        Dim iImageAreaId As String = aUserData(2)

        ' Both ids must be set before LoadAreaOptions and Populate run below, since those calls
        ' follow the current area and complaint.
        CurrentImageAreaId = iImageAreaId
        _ComplaintId = iComplaintID
        TabPage2.Enabled = True
        TabPage1.Enabled = False
        pbSave.Visible = True
        btnDown.Visible = False
        btnUp.Visible = False
        btnScrollDown.Visible = True
        btnScrollUp.Visible = True
        btnCopyDetails.Visible = True
        SwTabControl1.SelectedTab = TabPage2
        TabPage2.Focus()

        ' The screen is cleared first, then the area's option controls are built, and only then
        ' are they filled from the database. Populating before the options exist would leave
        ' nothing to check.
        ClearScreen()
        LoadAreaOptions() 'load checkboxes and labels for this image area's options
        ' With bNew False, the next SaveComplaints call takes the update branch for this
        ' complaint.
        bNew = False
        Populate(2)
        SendMessage(XpPanelGroup1.Handle.ToInt32(), WM_VSCROLL, 6, 0) 'Bring control to beginning of scrollable area
        XpPanelGroup1.ScrollControlIntoView(XpOnset)

    End Sub

    Private Sub pbRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbRemove.Click
        Dim delims(0) As Char
        delims(0) = Convert.ToChar(",")
        Dim sUserData As String = fgComplaints.Cols(fgComplaints.Col).UserData
        Dim aUserData() As String = sUserData.Split(delims)
        Dim iComplaintID As String = aUserData(0)
        ' The sequence number from UserData drives the renumbering after the delete.
        Dim iSequence As String = aUserData(1)
        ' The audit text is the column caption, a line break, then the grid cell in row 1 of that
        ' column. It is captured before Populate reloads the grid.
        Dim sDescription As String = fgComplaints.Cols(fgComplaints.Col).Caption + vbCrLf + fgComplaints(1, fgComplaints.Col)
        Dim strsql As String

        ' Two Yes answers in a row are needed. A No at either prompt leaves the database and
        ' screen unchanged.
        If MessageBox.Show("Are you sure you wish to remove the selected patient complaint?", "Confirm Remove", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
            If MessageBox.Show("Are you sure you wish to remove complaint """ & fgComplaints.Cols(fgComplaints.Col).Caption & """?  Are you sure you wish to continue?", "Confirm Remove", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
                ' The complaint row is deleted first, then its detail rows by complaint id alone.
                strsql = "delete from patient_complaints where patient_id = " & _patientId.ToString & " and case_id = " & _caseId.ToString & " and visit_id = " & _visitId.ToString & " and complaint_id = " & iComplaintID
                ExecuteNonQuery(gDBConnection1, CommandType.Text, strsql)

                strsql = "delete from patient_complaints_detail where complaint_id = " & iComplaintID
                ExecuteNonQuery(gDBConnection1, CommandType.Text, strsql)

                'renumber those greater than
                strsql = "update patient_complaints set sequence_no = sequence_no - 1 where patient_id = " & _patientId.ToString & " and case_id = " & _caseId.ToString & " and visit_id = " & _visitId.ToString & " and sequence_no > " & iSequence
                ExecuteNonQuery(gDBConnection1, CommandType.Text, strsql)


                ' Every row of column 1 in the other-complaints grid is set back to a white
                ' background before the main grid is reloaded.
                For Each oRow As C1.Win.C1FlexGrid.Row In fgOtherComplaints.Rows
                    Dim oRange As C1.Win.C1FlexGrid.CellRange = fgOtherComplaints.GetCellRange(oRow.Index, 1)
                    oRange.StyleNew.BackColor = Color.White
                Next
                Populate(1)
                ' The removed complaint's block is cleared from the image, and the three calls
                ' after it force the image to repaint at once.
                ClearSelectedFromImage(iComplaintID) 'clear block from image
                ImageMap1.Invalidate()
                ImageMap1.Refresh()
                ImageMap1.Update()
                ' The audit entry is written only after every delete and the renumbering have run.
                AuditInsert(ZScreenId, _patientId, _caseId, _visitId, sDescription, "", "complaints", "Remove Complaint", "D")
            End If
        End If
    End Sub

#Region " Get Functions "
    ''' <summary>
    ''' The onset is written only when the picker is checked and holds a non-default date. Otherwise
    ''' the column gets null.
    ''' </summary>
    Private Function GetOnset() As String
        If dtpOnset.Value = Nothing Or dtpOnset.Checked = False Then
            Return "null"
        Else
            ' The "u" format starts with the date as yyyy-MM-dd, so its first 10 characters keep
            ' the date and drop the time.
            Return "'" & dtpOnset.Value.ToString("u").Substring(0, 10) & "'"
        End If
    End Function

    ''' <summary>
    ''' The button caption itself is stored. SetLocation reselects only "Left", "Right", "Bilateral"
    ''' or "Center", so a renamed caption would save but no longer reload.
    ''' </summary>
    Private Function GetLocation() As String
        Dim sNull As String
        ' If no button is checked, the result is null. Otherwise the first checked button in this
        ' order wins.
        If rbLocLeft.Checked = False And rbLocRight.Checked = False And rbLocBilateral.Checked = False And rbLocCenter.Checked = False Then
            sNull = "null"
        ElseIf rbLocLeft.Checked Then
            sNull = "'" & rbLocLeft.Text & "'"
        ElseIf rbLocRight.Checked Then
            sNull = "'" & rbLocRight.Text & "'"
        ElseIf rbLocBilateral.Checked Then
            sNull = "'" & rbLocBilateral.Text & "'"
        ElseIf rbLocCenter.Checked Then
            sNull = "'" & rbLocCenter.Text & "'"
        End If
        Return sNull
    End Function

    ''' <summary>
    ''' Severity is stored as the caption too. SetSeverity compares without trimming, so captions
    ''' must match its five strings exactly.
    ''' </summary>
    Private Function GetSeverity() As String
        Dim sNull As String
        If rbSevMild.Checked = False And rbSevModerate.Checked = False And rbSevSevere.Checked = False And rbSevMildMod.Checked = False And rbSevModerateSev.Checked = False Then
            sNull = "null"
        ElseIf rbSevMild.Checked Then
            sNull = "'" & rbSevMild.Text & "'"
        ElseIf rbSevModerate.Checked Then
            sNull = "'" & rbSevModerate.Text & "'"
        ElseIf rbSevSevere.Checked Then
            sNull = "'" & rbSevSevere.Text & "'"
        ElseIf rbSevMildMod.Checked Then
            sNull = "'" & rbSevMildMod.Text & "'"
        ElseIf rbSevModerateSev.Checked Then
            sNull = "'" & rbSevModerateSev.Text & "'"
        End If
        Return sNull
    End Function

    ''' <summary>
    ''' Frequency stores each button's ZSaveValue rather than its caption. SetFrequency reloads by
    ''' matching those saved values.
    ''' </summary>
    Private Function GetFrequency() As String
        Dim sNull As String
        If rbConstant.Checked = False And rbFrequent.Checked = False And rbIntermittent.Checked = False And rbOccasional.Checked = False Then
            sNull = "null"
        ElseIf rbConstant.Checked Then
            sNull = "'" & rbConstant.ZSaveValue & "'"
        ElseIf rbFrequent.Checked Then
            sNull = "'" & rbFrequent.ZSaveValue & "'"
        ElseIf rbIntermittent.Checked Then
            sNull = "'" & rbIntermittent.ZSaveValue & "'"
        ElseIf rbOccasional.Checked Then
            sNull = "'" & rbOccasional.ZSaveValue & "'"
        End If
        Return sNull
    End Function

    ''' <summary>
    ''' The condition is stored as 'Y' when checked and as null otherwise. 'N' is never written.
    ''' </summary>
    Private Function GetNewCondition() As String
        If cbNewCondition.Checked = False Then
            Return "null"
        Else
            Return "'Y'"
        End If
    End Function

    ''' <summary>
    ''' When checked, the checkbox caption is stored as the value. GetOnsetAfterAccident below works
    ''' the same way.
    ''' </summary>
    Private Function GetOnsetAtAccident() As String
        If cbTimeOfAccident.Checked = False Then
            Return "null"
        Else
            Return "'" & cbTimeOfAccident.Text & "'"
        End If
    End Function

    Private Function GetOnsetAfterAccident() As String
        If cbAfterAccident.Checked = False Then
            Return "null"
        Else
            Return "'" & cbAfterAccident.Text & "'"
        End If
    End Function

    ''' <summary>
    ''' An empty combo gives null. Any other text, including text typed in rather than picked, is
    ''' stored after FixQuotesForSql.
    ''' </summary>
    Private Function GetBodySide() As String
        If cmbBodySide.Text = "" Then
            Return "null"
        Else
            Return "'" & FixQuotesForSql(cmbBodySide.Text) & "'"
        End If
    End Function

    ''' <summary>
    ''' The scale runs from 0 to 10 and is stored as quoted text. For example, rb7 gives '7', and no
    ''' selection gives null.
    ''' </summary>
    Private Function GetPainLevel() As String
        Dim sNull As String
        If rb0.Checked = False And rb1.Checked = False And rb2.Checked = False And rb3.Checked = False And rb4.Checked = False And rb5.Checked = False And rb6.Checked = False And rb7.Checked = False And rb8.Checked = False And rb9.Checked = False And rb10.Checked = False Then
            sNull = "null"
        ElseIf rb0.Checked Then
            sNull = "'0'"
        ElseIf rb1.Checked Then
            sNull = "'1'"
        ElseIf rb2.Checked Then
            sNull = "'2'"
        ElseIf rb3.Checked Then
            sNull = "'3'"
        ElseIf rb4.Checked Then
            sNull = "'4'"
        ElseIf rb5.Checked Then
            sNull = "'5'"
        ElseIf rb6.Checked Then
            sNull = "'6'"
        ElseIf rb7.Checked Then
            sNull = "'7'"
        ElseIf rb8.Checked Then
            sNull = "'8'"
        ElseIf rb9.Checked Then
            sNull = "'9'"
        ElseIf rb10.Checked Then
            sNull = "'10'"
        End If
        Return sNull
    End Function
#End Region

#Region " Set Functions "
    ''' <summary>
    ''' The value is trimmed before matching, so "7 " selects rb7. Anything outside 0 to 10 leaves
    ''' the buttons as they were.
    ''' </summary>
    Private Sub SetPainLevel(ByVal PainLevel As String)
        If PainLevel.Trim = "0" Then
            rb0.Checked = True
        ElseIf PainLevel.Trim = "1" Then
            rb1.Checked = True
        ElseIf PainLevel.Trim = "2" Then
            rb2.Checked = True
        ElseIf PainLevel.Trim = "3" Then
            rb3.Checked = True
        ElseIf PainLevel.Trim = "4" Then
            rb4.Checked = True
        ElseIf PainLevel.Trim = "5" Then
            rb5.Checked = True
        ElseIf PainLevel.Trim = "6" Then
            rb6.Checked = True
        ElseIf PainLevel.Trim = "7" Then
            rb7.Checked = True
        ElseIf PainLevel.Trim = "8" Then
            rb8.Checked = True
        ElseIf PainLevel.Trim = "9" Then
            rb9.Checked = True
        ElseIf PainLevel.Trim = "10" Then
            rb10.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' A default DateTime leaves the picker exactly as it was, so a null onset does not check it.
    ''' </summary>
    Private Sub SetOnset(ByVal Onset As DateTime)
        If Onset <> Nothing Then
            dtpOnset.Checked = True
            dtpOnset.Value = Onset
        End If
    End Sub

    ''' <summary>
    ''' Location is trimmed before matching, and unknown text selects no button.
    ''' </summary>
    Private Sub SetLocation(ByVal Location As String)
        If Location.Trim = "Left" Then
            rbLocLeft.Checked = True
        ElseIf Location.Trim = "Right" Then
            rbLocRight.Checked = True
        ElseIf Location.Trim = "Bilateral" Then
            rbLocBilateral.Checked = True
        ElseIf Location.Trim = "Center" Then
            rbLocCenter.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Severity is matched exactly, untrimmed, against the five captions.
    ''' </summary>
    Private Sub SetSeverity(ByVal Severity As String)
        If Severity = "Mild" Then
            rbSevMild.Checked = True
        ElseIf Severity = "Moderate" Then
            rbSevModerate.Checked = True
        ElseIf Severity = "Severe" Then
            rbSevSevere.Checked = True
        ElseIf Severity = "Mild to Moderate" Then
            rbSevMildMod.Checked = True
        ElseIf Severity = "Moderate to Severe" Then
            rbSevModerateSev.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Only these four saved values select a button, and any other value leaves all four as they
    ''' are.
    ''' </summary>
    Private Sub SetFrequency(ByVal Frequency As String)
        If Frequency = "Intermittent" Then
            rbIntermittent.Checked = True
        ElseIf Frequency = "Occasional" Then
            rbOccasional.Checked = True
        ElseIf Frequency = "Frequent" Then
            rbFrequent.Checked = True
        ElseIf Frequency = "Constant" Then
            rbConstant.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Both branches set the combo text to the value given, so an empty value simply empties the
    ''' combo.
    ''' </summary>
    Private Sub SetBodySide(ByVal BodySide As String)
        If BodySide = "" Then
            cmbBodySide.Text = ""
        Else
            cmbBodySide.Text = BodySide
        End If
    End Sub
#End Region

End Class
