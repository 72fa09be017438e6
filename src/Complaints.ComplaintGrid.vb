' Handles the complaint grid, the list of other conditions and the body-image drawing on the
' Complaints form. Each fgComplaints column holds one complaint, with comma-separated UserData
' whose first three fields are read as complaint id, sequence number and image area id. The up and
' down buttons swap two complaints' sequence numbers in patient_complaints, then reload through
' Populate(1). Clicking a row in fgOtherComplaints either opens a new complaint on TabPage2 or
' hands off to pbEdit when a column already uses that image area. The image is painted from four
' parallel lists indexed together: SelectedCoordinatePoints, SelectedCoordinateShapes,
' SelectedCoordinateColor and SelectedComplaintId.
Imports melralin.solutions.swdbhelper.dbHelper
Imports melralin.solutions.globals.swglobals
Imports System.Data.SqlClient
Imports Melralin.Solutions.swfrmStandard
Imports System.Drawing.Drawing2D
Imports C1.Win.C1FlexGrid

Partial Public Class Complaints
    Inherits Melralin.Solutions.swfrmStandard.swfrmStandard

    ''' <summary>
    ''' Shows the row 1 text of the column under the mouse as the grid's tooltip. MouseCol is -1
    ''' when the pointer is not over a column. Any exception is swallowed, so a bad cell never
    ''' interrupts mouse movement.
    ''' </summary>
    Private Sub fgComplaints_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fgComplaints.MouseMove
        If fgComplaints.MouseCol = -1 Then Exit Sub
        Try
            Dim strToolTip As String
            ' An empty cell leaves strToolTip as Nothing, which VB compares equal to an empty
            ' string, so the tooltip is cleared when the current one has text.
            If fgComplaints.Item(1, fgComplaints.MouseCol) <> Nothing Then
                strToolTip = fgComplaints.Item(1, fgComplaints.MouseCol)
            End If
            ' The tooltip is set only when the text changes, so it is not reset on every mouse
            ' move within the same column.
            If Not strToolTip = ToolTip1.GetToolTip(fgComplaints) Then ToolTip1.SetToolTip(fgComplaints, strToolTip)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub HideColumns()
        For Each Column As Column In fgComplaints.Cols
            Column.Visible = False
        Next

    End Sub

    ''' <summary>
    ''' Moves the selected complaint one column left by swapping its sequence number with its left
    ''' neighbour's. For example, if the current column holds "17,4" and the left one holds "12,3",
    ''' complaint 17 gets sequence 3 and complaint 12 gets 4.
    ''' </summary>
    Private Sub btnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUp.Click

        Dim delim As Char() = {Convert.ToChar(",")}
        Dim tmpSplit As String()
        Dim strLeftBoxComplaintId As String
        Dim strLeftBoxSequenceNo As String
        Dim strRightBoxComplaintId As String
        Dim strRightBoxSequenceNo As String
        Dim InnerText As String
        Dim tmpString As String
        Dim intCol As Int32 = fgComplaints.Col

        ' UserData is split before the column-0 test, so the selected column must carry UserData
        ' with at least two fields even when nothing moves.
        InnerText = CType(fgComplaints.Cols.Item(fgComplaints.Col).UserData, String)
        tmpSplit = InnerText.Split(delim)
        strLeftBoxComplaintId = tmpSplit(0)
        strLeftBoxSequenceNo = tmpSplit(1)
        If fgComplaints.Col = 0 Then
            'no can do
        Else
            InnerText = CType(fgComplaints.Cols.Item(fgComplaints.Col - 1).UserData, String)
            tmpSplit = InnerText.Split(delim)
            strRightBoxComplaintId = tmpSplit(0)
            strRightBoxSequenceNo = tmpSplit(1)
            Try
                ' Each update is keyed on patient, case, visit and complaint id. The two
                ' statements exchange the two sequence numbers. A failure in either one goes to
                ' GlobalErrorHandler.
                tmpString = "update patient_complaints set sequence_no = " & strRightBoxSequenceNo & " where patient_id = " & _patientId.ToString & " and case_id = " & _caseId.ToString & " and visit_id = " & _visitId.ToString & " and complaint_id = " & strLeftBoxComplaintId
                ExecuteNonQuery(gDBConnection1, CommandType.Text, tmpString)

                tmpString = "update patient_complaints set sequence_no = " & strLeftBoxSequenceNo & " where patient_id = " & _patientId.ToString & " and case_id = " & _caseId.ToString & " and visit_id = " & _visitId.ToString & " and complaint_id = " & strRightBoxComplaintId
                ExecuteNonQuery(gDBConnection1, CommandType.Text, tmpString)

            Catch ex As Exception
                GlobalErrorHandler(ex)
            End Try
            ' The grid is reloaded even if an update failed. The selection then moves one column
            ' left, following the swap.
            Populate(1)
            fgComplaints.Select(1, intCol - 1)
        End If
    End Sub

    ''' <summary>
    ''' Mirror of btnUp_Click: swaps the selected complaint's sequence number with the column to its
    ''' right.
    ''' </summary>
    Private Sub btnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDown.Click

        Dim delim As Char() = {Convert.ToChar(",")}
        Dim tmpSplit As String()
        Dim strLeftBoxComplaintId As String
        Dim strLeftBoxSequenceNo As String
        Dim strRightBoxComplaintId As String
        Dim strRightBoxSequenceNo As String
        Dim InnerText As String
        Dim tmpString As String
        Dim intCol As Int32 = fgComplaints.Col


        InnerText = CType(fgComplaints.Cols.Item(fgComplaints.Col).UserData, String)
        tmpSplit = InnerText.Split(delim)
        strLeftBoxComplaintId = tmpSplit(0)
        strLeftBoxSequenceNo = tmpSplit(1)
        ' _VisibleColumns - 1 is the last complaint column, so there is no right neighbour to swap
        ' with.
        If fgComplaints.Col = _VisibleColumns - 1 Then
            'no can do
        Else
            InnerText = CType(fgComplaints.Cols.Item(fgComplaints.Col + 1).UserData, String)
            tmpSplit = InnerText.Split(delim)
            strRightBoxComplaintId = tmpSplit(0)
            strRightBoxSequenceNo = tmpSplit(1)
            Try
                tmpString = "update patient_complaints set sequence_no = " & strRightBoxSequenceNo & " where patient_id = " & _patientId.ToString & " and case_id = " & _caseId.ToString & " and visit_id = " & _visitId.ToString & " and complaint_id = " & strLeftBoxComplaintId
                ExecuteNonQuery(gDBConnection1, CommandType.Text, tmpString)

                tmpString = "update patient_complaints set sequence_no = " & strLeftBoxSequenceNo & " where patient_id = " & _patientId.ToString & " and case_id = " & _caseId.ToString & " and visit_id = " & _visitId.ToString & " and complaint_id = " & strRightBoxComplaintId
                ExecuteNonQuery(gDBConnection1, CommandType.Text, tmpString)

            Catch ex As Exception
                GlobalErrorHandler(ex)
            End Try
            ' The reload happens whatever the updates did, and the selection moves one column
            ' right.
            Populate(1)
            fgComplaints.Select(1, intCol + 1)
        End If
    End Sub

    Protected Overloads Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)

        ' The balloon tooltip style is applied only when the form opens without an existing
        ' complaint id.
        If _ComplaintId <= 0 Then
            SetBalloonStyle(ToolTip1)
        End If
        ' When opened from encounters for an existing complaint, the area options are loaded and
        ' the form is marked not new. The onset picker is unchecked before Populate(2) fills the
        ' data.
        If _Origin = UIComponents.clsVariables.enumComplaintsCallOrigin.po_Encounters And _ComplaintId > 0 Then
            LoadAreaOptions()
            bNew = False
            dtpOnset.Checked = False
            Populate(2)
        End If
    End Sub

    ''' <summary>
    ''' Fills every selected image area with its own colour. "Poly" coordinates go through
    ''' BuildPoints into a Point array. "Rect" reads x1,y1,x2,y2, so "10,20,40,60" gives a 30 by 40
    ''' rectangle at (10,20). Any other shape is read as a circle cx,cy,r, so "50,60,10" gives a 20
    ''' by 20 ellipse at (40,50).
    ''' </summary>
    Private Sub ImageMap1_TestPaint(ByVal e As System.Windows.Forms.PaintEventArgs) Handles ImageMap1.TestPaint
        Dim Coord As System.Drawing.Point()
        Dim NonpolyCoord() As String
        Dim cnt As Integer
        Dim delim As Char() = ","
        Dim tmpcoll As System.Collections.ArrayList = New System.Collections.ArrayList
        Dim myPath As GraphicsPath = New GraphicsPath
        Dim myBrush As Brush = New SolidBrush(Color.CornflowerBlue)
        ' The shape, points and colour lists are read at the same index cnt, so they must stay the
        ' same length.
        Do While cnt < SelectedCoordinatePoints.Count
            If SelectedCoordinateShapes(cnt).ToString = "Poly" Then
                tmpcoll = BuildPoints(SelectedCoordinatePoints(cnt).ToString)

                ReDim Coord(tmpcoll.Count - 1)
                tmpcoll.CopyTo(Coord)
            Else
                NonpolyCoord = SelectedCoordinatePoints(cnt).ToString.Split(delim)
            End If

            ' The path and brush are disposed and recreated on each pass. The initial
            ' CornflowerBlue brush is disposed before any fill, so each area is drawn in its
            ' SelectedCoordinateColor entry.
            myPath.Dispose()
            myPath = New GraphicsPath

            If SelectedCoordinateShapes(cnt).ToString = "Poly" Then
                myPath.AddPolygon(Coord)
            ElseIf SelectedCoordinateShapes(cnt).ToString = "Rect" Then
                myPath.AddRectangle(New System.Drawing.Rectangle(CInt(NonpolyCoord(0)), CInt(NonpolyCoord(1)), CInt(NonpolyCoord(2)) - CInt(NonpolyCoord(0)), CInt(NonpolyCoord(3)) - CInt(NonpolyCoord(1))))
            Else
                myPath.AddEllipse(CInt(NonpolyCoord(0)) - CInt(NonpolyCoord(2)), CInt(NonpolyCoord(1)) - CInt(NonpolyCoord(2)), CInt(NonpolyCoord(2)) * 2, CInt(NonpolyCoord(2)) * 2)
            End If
            myBrush.Dispose()
            myBrush = New SolidBrush(SelectedCoordinateColor(cnt))
            e.Graphics.FillPath(myBrush, myPath)
            cnt += 1
        Loop
        ' Disposes the path and brush left over from the last pass, or the initial ones when no
        ' area is selected.
        myPath.Dispose()
        myBrush.Dispose()

    End Sub

    ''' <summary>
    ''' Resets the detail tab for a fresh entry: radio buttons, comment boxes, check boxes,
    ''' highlight colours, pain type, tooltips, onset date and panel captions.
    ''' </summary>
    Private Sub ClearScreen()
        rb0.Checked = False
        rb1.Checked = False
        rb10.Checked = False
        rb2.Checked = False
        rb3.Checked = False
        rb4.Checked = False
        rb5.Checked = False
        rb6.Checked = False
        rb7.Checked = False
        rb8.Checked = False
        rb9.Checked = False
        rbLocBilateral.Checked = False
        rbLocCenter.Checked = False
        rbLocLeft.Checked = False
        rbLocRight.Checked = False
        rbSevMild.Checked = False
        rbSevModerate.Checked = False
        rbSevSevere.Checked = False
        rbSevMildMod.Checked = False
        rbSevModerateSev.Checked = False

        rbOccasional.Checked = False
        rbConstant.Checked = False
        rbFrequent.Checked = False
        rbIntermittent.Checked = False

        txtOnsetComments.Text = ""
        txtOverallComments.Text = ""
        txtPallativeComments.Text = ""
        txtProvocativeComments.Text = ""
        txtQualityComments.Text = ""
        txtRadiatingComments.Text = ""
        txtSideEffectsComments2.Text = ""
        txtSpecificsComments.Text = ""
        txtTimingComments.Text = ""

        cbAfterAccident.Checked = False
        cbTimeOfAccident.Checked = False
        cbNewCondition.Checked = False

        rbLocBilateral.BackColor = Color.Transparent
        rbLocCenter.BackColor = Color.Transparent
        rbLocLeft.BackColor = Color.Transparent
        rbLocRight.BackColor = Color.Transparent
        rbSevMild.BackColor = Color.Transparent
        rbSevModerate.BackColor = Color.Transparent
        rbSevSevere.BackColor = Color.Transparent
        rbSevMildMod.BackColor = Color.Transparent
        rbSevModerateSev.BackColor = Color.Transparent

        rbOccasional.BackColor = Color.Transparent
        rbConstant.BackColor = Color.Transparent
        rbFrequent.BackColor = Color.Transparent
        rbIntermittent.BackColor = Color.Transparent


        cmbPainType.SelectedIndex = 0
        ToolTip1.RemoveAll()
        ' The picker is checked and then unchecked. Its value is assigned while bStayFalse is
        ' raised, and it is unchecked again before bStayFalse is lowered. This order should be
        ' kept when changing the reset.
        dtpOnset.Checked = True
        dtpOnset.Checked = False
        dtpOnset.bStayFalse = True
        dtpOnset.Value = CType("1/1/1800", Date)
        dtpOnset.Checked = False
        dtpOnset.bStayFalse = False

        UpdatePanelText("Specifics", xpSpecifics, ilpSpecifics)
        UpdatePanelText("Better When", xpPallative, ilpPallative)
        UpdatePanelText("Worse When", xpProvocative, ilpProvocative)
        UpdatePanelText("Quality", xpQuality, ilpQuality)
        UpdatePanelText("Radiating", xpRadiating, ilpRadiating)
        UpdatePanelText("Timing", xpTiming, ilpTiming)
        UpdatePanelText("Side Effects", xpSideEffects, ilpSideEffects)
        UpdatePanelText("Onset", xpOnset, ilpOnset)

        ' Layout is suspended while each panel is toggled twice with AnimationRate 0. This returns
        ' each panel to its prior state without animation, and the rate is then restored to 20.
        ' xpSpecifics is toggled only when it is visible.
        XpPanelGroup1.SuspendLayout()
        If xpSpecifics.Visible Then
            xpSpecifics.AnimationRate = 0
            xpSpecifics.TogglePanelState()
            xpSpecifics.TogglePanelState()
            xpSpecifics.AnimationRate = 20
        End If
        xpPallative.AnimationRate = 0
        xpPallative.TogglePanelState()
        xpPallative.TogglePanelState()
        xpPallative.AnimationRate = 20

        xpProvocative.AnimationRate = 0
        xpProvocative.TogglePanelState()
        xpProvocative.TogglePanelState()
        xpProvocative.AnimationRate = 20

        xpQuality.AnimationRate = 0
        xpQuality.TogglePanelState()
        xpQuality.TogglePanelState()
        xpQuality.AnimationRate = 20

        xpRadiating.AnimationRate = 0
        xpRadiating.TogglePanelState()
        xpRadiating.TogglePanelState()
        xpRadiating.AnimationRate = 20

        xpTiming.AnimationRate = 0
        xpTiming.TogglePanelState()
        xpTiming.TogglePanelState()
        xpTiming.AnimationRate = 20

        xpSideEffects.AnimationRate = 0
        xpSideEffects.TogglePanelState()
        xpSideEffects.TogglePanelState()
        xpSideEffects.AnimationRate = 20

        xpOnset.AnimationRate = 0
        xpOnset.TogglePanelState()
        xpOnset.TogglePanelState()
        xpOnset.AnimationRate = 20

        XpPanelGroup1.ResumeLayout()

    End Sub

    ''' <summary>
    ''' Removes the image selection of one complaint from all four parallel lists at the same index,
    ''' keeping them aligned.
    ''' </summary>
    Private Sub ClearSelectedFromImage(ByVal ComplaintId As Integer)
        Dim intIndex As Integer = 0
        Do While intIndex < SelectedComplaintId.Count
            If ComplaintId = SelectedComplaintId(intIndex) Then
                SelectedCoordinatePoints.RemoveAt(intIndex)
                SelectedCoordinateShapes.RemoveAt(intIndex)
                SelectedCoordinateColor.RemoveAt(intIndex)
                SelectedComplaintId.RemoveAt(intIndex)
                ' Adding the remaining count ends the loop after the first match, so only one
                ' entry per call is removed. With three entries and a match at 0, the count drops
                ' to 2 and intIndex becomes 3, which exits the loop.
                intIndex += SelectedComplaintId.Count
            End If
            intIndex += 1
        Loop

    End Sub

    ''' <summary>
    ''' Looks for a complaint column whose third UserData field equals the image area id. Columns
    ''' without UserData are skipped. On a match, fgComplaints.Col is moved to that column as a side
    ''' effect and True is returned. Otherwise it returns False.
    ''' </summary>
    Private Function ShouldBeEditNotAdd(ByVal SelectedImageAreaId As Integer) As Boolean
        Dim delim As Char() = {Convert.ToChar(",")}
        Dim tmpSplit As String()
        Dim InnerText As String
        Dim tmpString As String
        Dim intCol As Int32
        intCol = 0
        Do While intCol < fgComplaints.Cols.Count
            InnerText = CType(fgComplaints.Cols.Item(intCol).UserData, String)
            If Not InnerText = Nothing Then
                tmpSplit = InnerText.Split(delim)
                tmpString = tmpSplit(2)
                If CDbl(tmpString) = SelectedImageAreaId Then
                    fgComplaints.Col = intCol
                    Return True
                End If
            End If
            intCol += 1
        Loop
        Return False
    End Function

    ''' <summary>
    ''' Adds a typed condition as a new image area and opens it for entry. An empty text box does
    ''' nothing, and errors are shown in a message box.
    ''' </summary>
    Private Sub pbAddOtherConditions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbAddOtherConditions.Click
        Dim intCurrentId As Integer
        Dim strSQL As String
        Dim dataReader As SqlDataReader
        Try
            If Not txtOtherConditions.Text = "" Then

                ' The new id is one below the current minimum for image 1; a minimum of -5 yields
                ' -6. This keeps added conditions below all existing ids.
                strSQL = "select min(image_areas_id) from image_areas where image_id = 1"
                dataReader = ExecuteReader(gDBConnection1, CommandType.Text, strSQL)
                If dataReader.Read Then
                    intCurrentId = intNullToEmpty(dataReader.Item(0))
                End If
                dataReader.Close()
                intCurrentId -= 1
                ' Single quotes are doubled so the text can sit inside the SQL string literals.
                ' The same text is stored as both description and tooltip.
                strSQL = "insert into image_areas (image_id, image_areas_id, description, coordinates, selected_color, tooltip_text, row_version) values " & _
                         "(1," & intCurrentId.ToString & ", '" & txtOtherConditions.Text.Replace("'", "''") & "', 1, -1, '" & txtOtherConditions.Text.Replace("'", "''") & "', 1 )"
                ExecuteNonQuery(gDBConnection1, CommandType.Text, strSQL)
                ' All other rows are deselected, so only the new row is selected when the click
                ' handler reads fgOtherComplaints.Row.
                For Each tmpRow As Row In fgOtherComplaints.Rows
                    tmpRow.Selected = False
                Next
                Dim NewRow As Row = fgOtherComplaints.Rows.Add

                fgOtherComplaints.Item(NewRow.Index, 0) = intCurrentId
                fgOtherComplaints.Item(NewRow.Index, 1) = txtOtherConditions.Text
                txtOtherConditions.Text = ""
                NewRow.Selected = True
                fgOtherComplaints.Focus()
                fgOtherComplaints.Select(NewRow.Index, 1)
                ' Calls the click handler directly, so the new condition goes through the same
                ' limit check and new-complaint setup as a user click.
                fgOtherComplaints_Click(sender, e)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

    End Sub

    Private Sub fgOtherComplaints_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fgOtherComplaints.Click
        ' The limit is checked before any state changes, so nothing changes once the cap is reached,
        ' except that an entry that already holds a complaint still opens for editing.
        If _VisibleColumns >= MAX_COMPLAINTS AndAlso Not ShouldBeEditNotAdd(fgOtherComplaints.Item(fgOtherComplaints.Row, 0)) Then
            MessageBox.Show("You may only only have " & MAX_COMPLAINTS.ToString & " complaints for a patient at this time.")
            Exit Sub
        End If

        ' Column 0 of the clicked row holds the image area id, and column 1 holds its display
        ' text.
        CurrentImageAreaId = fgOtherComplaints.Item(fgOtherComplaints.Row, 0)
        ' ShouldBeEditNotAdd also leaves fgComplaints.Col on the matching complaint before
        ' pbEdit.PerformClick runs.
        If Not ShouldBeEditNotAdd(CurrentImageAreaId) Then
            'there is no complaint with the clicked image area yet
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
            lblAreaClicked.Text = fgOtherComplaints.Item(fgOtherComplaints.Row, 1)
            'load the buttons and symptoms
            LoadAreaOptions()
            ' ClearScreen sets cmbPainType to index 0, so it is reset to -1 here before the type
            ' text is chosen.
            ClearScreen()

            dtpOnset.Checked = False
            cmbBodySide.SelectedIndex = -1
            cmbPainType.SelectedIndex = -1

            ' An even id gives "Symptom" and an odd one gives "Condition". Since VB Mod keeps the
            ' sign, -6 gives 0 (Symptom) and -7 gives -1 (Condition).
            If CurrentImageAreaId Mod 2 = 0 Then
                cmbPainType.Text = "Symptom"
            Else
                cmbPainType.Text = "Condition"
            End If
            bNew = True

            ' Scrolls the panel group by message and then brings XpOnset into view, so entry
            ' starts at the onset panel.
            SendMessage(XpPanelGroup1.Handle.ToInt32, WM_VSCROLL, 6, 0)
            XpPanelGroup1.ScrollControlIntoView(XpOnset)
            cmbBodySide.SelectedIndex = -1
        Else
            pbEdit.PerformClick()
        End If

    End Sub

    ''' <summary>
    ''' AutoScrollPosition reads back negative offsets but is set with positive ones. A read of Y =
    ''' -300 sets 200, scrolling up by 100.
    ''' </summary>
    Private Sub btnScrollUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnScrollUp.Click
        Dim newPoint As Point = XpPanelGroup1.AutoScrollPosition
        newPoint.Y = (newPoint.Y + 100) * -1
        XpPanelGroup1.AutoScrollPosition = newPoint
    End Sub

    ''' <summary>
    ''' From a read of Y = -300 this sets 400. At Y = 0 it sets 100, scrolling down by 100.
    ''' </summary>
    Private Sub btnScrollDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnScrollDown.Click
        Dim newPoint As Point = XpPanelGroup1.AutoScrollPosition
        If newPoint.Y = 0 Then
            newPoint.Y = newPoint.Y + 100
        Else
            newPoint.Y = (newPoint.Y * -1) + 100
        End If
        XpPanelGroup1.AutoScrollPosition = newPoint
    End Sub

    ''' <summary>
    ''' Toggles the other-conditions grid between 152 and 450 pixels wide. The button caption is the
    ''' state test, so it must stay "Expand" or "Contract".
    ''' </summary>
    Private Sub pbExpandContract_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbExpandContract.Click
        If pbExpandContract.Text = "Expand" Then
            fgOtherComplaints.Width = 450
            pbExpandContract.Text = "Contract"
        Else
            fgOtherComplaints.Width = 152
            pbExpandContract.Text = "Expand"
        End If
    End Sub
End Class
